Imports wcl

Public Class MainForm
    Public Enum deviceStatus
        Disconnected
        Connected
    End Enum

    Public Structure DeviceInfo
        Public address As String
        Public name As String
        Public channel As String
        Public Status As deviceStatus
    End Structure

    Public WithEvents Discovery As New wclBluetoothDiscovery
    Public Radio As New wclBluetoothRadio
    ' The hands-free clients and what is known of their devices: index 1 to 6 for CH 1 to CH 6, 7 for MIC.
    Public HFP() As wclHandsFreeClient = (From I In Enumerable.Range(0, 8) Select New wclHandsFreeClient).ToArray()
    Public myDevicesInfo(7) As DeviceInfo
    Public DeviceInUse As Integer
    Public SelectedOutputDevice As Integer = -1
    Public LeftVolume As Integer
    Public RightVolume As Integer
    Public player As New Audio.Player

    Private Sub ButtonBluetooth_Click(sender As Object, e As EventArgs) Handles ButtonBluetooth.Click
        BluetoothForm.ShowDialog(Me)
    End Sub

    Private Sub ButtonSettings_Click(sender As Object, e As EventArgs) Handles ButtonSettings.Click
        SettingsForm.ShowDialog(Me)
    End Sub

    Private Function LED(ByVal Channel As String) As Label
        Return {LEDCH1, LEDCH2, LEDCH3, LEDCH4, LEDCH5, LEDCH6, LEDMIC}.First(Function(L) 0 = String.Compare(L.Text, Channel, True))
    End Function

    Public Sub LED_SetPair(ByVal Channel As String)
        LED(Channel).BackColor = Color.Blue
    End Sub

    Public Sub LED_ConnectAudio(ByVal Channel As String)
        LED(Channel).BackColor = Color.Lime
    End Sub

    Public Sub SetUp()
    End Sub
End Class
