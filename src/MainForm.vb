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

    ' Fills Bluetooth Setup's list with the devices found when its Discover button asked for them.
    Private Sub Discovery_OnDiscoveryCompleted(ByVal Sender As Object, ByVal Devices As wclBluetoothDevice()) Handles Discovery.OnDiscoveryCompleted
        If (BluetoothForm.ButtonPushed <> 1) Then Return
        BluetoothForm.ListViewDevices.Items.Clear()
        For Each Device As wclBluetoothDevice In Devices
            BluetoothForm.ListViewDevices.Items.Add(New ListViewItem({Device.Address, Device.Name, "Select Channel"}))
        Next
        BluetoothForm.ButtonConnect.Enabled = True
        BluetoothForm.ButtonDiscover.BackColor = System.Drawing.SystemColors.Control
        BluetoothForm.LabelInfo.Text = ""
    End Sub

    ' Colours the LED of the channel; a text that names no channel lights none.
    Private Sub SetLED(ByVal Channel As String, ByVal State As Color)
        For Each LED As Label In {LEDCH1, LEDCH2, LEDCH3, LEDCH4, LEDCH5, LEDCH6, LEDMIC}
            If (0 = String.Compare(LED.Text, Channel, True)) Then LED.BackColor = State
        Next
    End Sub

    Public Sub LED_SetPair(ByVal Channel As String)
        SetLED(Channel, Color.Blue)
    End Sub

    Public Sub LED_ConnectAudio(ByVal Channel As String)
        SetLED(Channel, Color.Lime)
    End Sub

    ' Asks where the audio plays, then plays there. OutputForm has no close box, so it is shown only
    ' when there is an output to choose.
    Public Sub SetUp()
        Dim Outputs As String() = player.Outputs
        If (Outputs.Length = 0) Then Return
        OutputForm.ComboBoxOutPutDevice.Items.Clear()
        OutputForm.ComboBoxOutPutDevice.Items.AddRange(Outputs)
        OutputForm.ShowDialog(Me)
        player.OutputDevice = SelectedOutputDevice
    End Sub
End Class
