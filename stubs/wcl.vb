' Stand-in for the wcl Bluetooth library and the radio and hands-free devices it drives.
' The devices in range are read, at each call, from the text file named by the environment
' variable WCL_DEVICES, one "address,name" a line. With no variable or no file the machine has
' no Bluetooth radio.
Namespace wcl

    Public Class wclBluetoothRadio
        Friend Present As Boolean

        Public Sub Assign(ByVal Radio As wclBluetoothRadio)
            Present = Radio.Present
        End Sub

        ' The devices in range now, or Nothing when the radio is gone.
        Friend Shared Function DevicesInRange() As wclBluetoothDevice()
            Dim Path As String = Environment.GetEnvironmentVariable("WCL_DEVICES")
            If String.IsNullOrEmpty(Path) OrElse Not File.Exists(Path) Then Return Nothing
            Return (From Line In File.ReadAllLines(Path)
                    Where Line.Contains(",")
                    Select New wclBluetoothDevice(Line.Substring(0, Line.IndexOf(",")).Trim(),
                                                  Line.Substring(Line.IndexOf(",") + 1).Trim())).ToArray()
        End Function

        Friend Function InRange(ByVal Address As String) As Boolean
            Dim Devices As wclBluetoothDevice() = DevicesInRange()
            Return Present AndAlso Devices IsNot Nothing AndAlso
                Devices.Any(Function(D) String.Equals(D.Address, Address, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class wclBluetoothRadios
        Inherits List(Of wclBluetoothRadio)
    End Class

    Public Class wclBluetoothDevice
        Public ReadOnly Address As String
        Public ReadOnly Name As String

        Public Sub New(ByVal Address As String, ByVal Name As String)
            Me.Address = Address
            Me.Name = Name
        End Sub
    End Class

    Public Class wclBluetoothDiscovery
        Public Event OnDiscoveryCompleted(ByVal Sender As Object, ByVal Devices As wclBluetoothDevice())

        Public Function EnumRadios(ByVal Radios As wclBluetoothRadios) As Integer
            Radios.Clear()
            If wclBluetoothRadio.DevicesInRange() IsNot Nothing Then
                Radios.Add(New wclBluetoothRadio With {.Present = True})
            End If
            Return wclErrors.WCL_E_SUCCESS
        End Function

        ' Raises OnDiscoveryCompleted with the devices in range before it returns.
        Public Function Discovery(ByVal Radio As wclBluetoothRadio) As Integer
            Dim Devices As wclBluetoothDevice() = wclBluetoothRadio.DevicesInRange()
            If Not Radio.Present OrElse Devices Is Nothing Then Return wclErrors.WCL_E_RADIO_UNAVAILABLE
            RaiseEvent OnDiscoveryCompleted(Me, Devices)
            Return wclErrors.WCL_E_SUCCESS
        End Function
    End Class

    Public Class wclHandsFreeClient
        Public Radio As wclBluetoothRadio
        Public Address As String
        Public Service As Guid
        Private Connected As Boolean

        ' Succeeds while the address is in range of the radio.
        Public Function Connect() As Integer
            If Radio Is Nothing OrElse Service <> wclUUIDs.HandsfreeServiceClass_UUID OrElse Not Radio.InRange(Address) Then
                Return wclErrors.WCL_E_CONNECTION_FAILED
            End If
            Connected = True
            Return wclErrors.WCL_E_SUCCESS
        End Function

        Public Function Disconnect() As Integer
            Connected = False
            Return wclErrors.WCL_E_SUCCESS
        End Function

        Public Function ConnectAudio() As Integer
            If Not Connected Then Return wclErrors.WCL_E_NOT_CONNECTED
            Return wclErrors.WCL_E_SUCCESS
        End Function
    End Class

    Public NotInheritable Class wclUUIDs
        ' The Bluetooth assigned number of the Hands-Free service class.
        Public Shared ReadOnly HandsfreeServiceClass_UUID As New Guid("0000111E-0000-1000-8000-00805F9B34FB")
    End Class

    Public NotInheritable Class wclErrors
        Friend Const WCL_E_SUCCESS As Integer = 0
        Friend Const WCL_E_RADIO_UNAVAILABLE As Integer = &H10001
        Friend Const WCL_E_CONNECTION_FAILED As Integer = &H10002
        Friend Const WCL_E_NOT_CONNECTED As Integer = &H10003

        ' Shows the error and returns True for a non-zero code.
        Public Shared Function wclShowError(ByVal Code As Integer) As Boolean
            If Code = WCL_E_SUCCESS Then Return False
            Dim Text As String
            Select Case Code
                Case WCL_E_RADIO_UNAVAILABLE : Text = "The Bluetooth radio is not available."
                Case WCL_E_CONNECTION_FAILED : Text = "The device could not be connected."
                Case WCL_E_NOT_CONNECTED : Text = "The device is not connected."
                Case Else : Text = "Unknown error."
            End Select
            MessageBox.Show(Text, "Error 0x" & Hex(Code))
            Return True
        End Function
    End Class

End Namespace
