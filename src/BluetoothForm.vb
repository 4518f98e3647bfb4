Imports wcl
Imports wcl.wclErrors

Public Class BluetoothForm
    Dim MyItem As ListViewItem
    'Global variable to know which button was pressed form MAIN FORM
    Public ButtonPushed As Integer '0 NO Button was pushed, 1 Discover Button was pushed, 2 Connect button was pushed

    Private Sub ButtonDiscover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDiscover.Click
        Cursor = Cursors.WaitCursor
        LabelInfo.Text = "Discovering Bluetooth Devices..."
        ButtonDiscover.BackColor = System.Drawing.SystemColors.HotTrack
        ButtonPushed = 1
        Dim Radios As New wclBluetoothRadios

        ' The steps below run only when wclShowError reports no error for the radio list.
        If (Not wclShowError(MainForm.Discovery.EnumRadios(Radios))) Then
            If (Radios.Count = 0) Then 'We don't have any bluetooth adapters
                MessageBox.Show("No Bluetooth Radio Found")
            Else
                ' Only the first radio is used, even when more than one is present.
                MainForm.Radio.Assign(Radios(0))
                wclShowError(MainForm.Discovery.Discovery(MainForm.Radio))
            End If
        End If

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Returns the sum of the widths of the columns before COL. With widths 164, 199 and 134, COL 2
    ''' gives 363, the same X as ComboBoxCH.
    ''' </summary>
    Private Function GetColumnStartXposition(ByVal COL As Integer)
        Dim I As Integer
        Dim CurrentX As Integer

        I = 0
        While (I <= ListViewDevices.Columns.Count)
            If (COL = I) Then
                Return CurrentX
            End If
            CurrentX = CurrentX + ListViewDevices.Columns.Item(I).Width
            I = I + 1
        End While
        Return CurrentX

    End Function


    Private Sub ButtonConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConnect.Click

        Dim Radios As New wclBluetoothRadios

        ' The saved file is emptied only once the checks pass and connecting starts, so a failed
        ' check or an empty list keeps it. The relative path resolves against the current
        ' working directory.
        Dim file As New IO.FileStream(".\bluetooth_data", IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        Dim write As New IO.StreamWriter(file)


        Cursor = Cursors.WaitCursor
        ButtonPushed = 2
        Dim ListCount As Integer

        ListCount = ListViewDevices.Items.Count
        If (Not wclShowError(MainForm.Discovery.EnumRadios(Radios))) Then
            If (Radios.Count = 0) Then 'We don't have any bluetooth adapters
                MessageBox.Show("No Bluetooth Radio Found")
            Else
                If (ListCount = 0) Then
                    MessageBox.Show("No devicees to connect")
                Else
                    Dim DeviceCH As String

                    'First check if Select Channel was selected in all devices
                    For I As Integer = 0 To ListCount - 1
                        ' In each row, SubItems 0 is the address, 1 the name and 2 the channel.
                        DeviceCH = ListViewDevices.Items(I).SubItems(2).Text

                        If (Not String.Compare(DeviceCH, "Select Channel", True)) Then
                            MessageBox.Show("You must select a channel for each device")
                            write.Close()
                            Cursor = Cursors.Default
                            Return
                        End If
                    Next

                    Dim CH1 As String
                    Dim CH2 As String
                    ' Check if there is are multiple device with the same channel
                    For I As Integer = 0 To ListCount - 1
                        CH1 = ListViewDevices.Items(I).SubItems(2).Text

                        For K As Integer = I + 1 To ListCount - 1
                            CH2 = ListViewDevices.Items(K).SubItems(2).Text
                            If (0 = String.Compare(CH1, CH2, True)) Then
                                MessageBox.Show("You have multiple devices with the same channel selected")
                                write.Close()
                                Cursor = Cursors.Default
                                Return
                            End If

                        Next
                    Next

                    file.SetLength(0)
                    ButtonConnect.BackColor = System.Drawing.SystemColors.HotTrack
                    LabelInfo.Text = "Connecting Bluetooth Devices..."

                    For I As Integer = 0 To ListCount - 1
' GoTo re-enters the loop body without changing I, so a retry reads the same row again until it
' connects or the user answers No.
TryConnect:
                        DeviceCH = ListViewDevices.Items(I).SubItems(2).Text

                        ' These checks map the channel text to an index from 1 to 7. A row that
                        ' matches none of them keeps the index from the previous row, or 0 on the
                        ' first row.
                        If (0 = String.Compare(DeviceCH, "CH 1", True)) Then
                            MainForm.DeviceInUse = 1
                        End If

                        If (0 = String.Compare(DeviceCH, "CH 2", True)) Then
                            MainForm.DeviceInUse = 2
                        End If

                        If (0 = String.Compare(DeviceCH, "CH 3", True)) Then
                            MainForm.DeviceInUse = 3
                        End If

                        If (0 = String.Compare(DeviceCH, "CH 4", True)) Then
                            MainForm.DeviceInUse = 4
                        End If

                        If (0 = String.Compare(DeviceCH, "CH 5", True)) Then
                            MainForm.DeviceInUse = 5
                        End If

                        If (0 = String.Compare(DeviceCH, "CH 6", True)) Then
                            MainForm.DeviceInUse = 6
                        End If

                        If (0 = String.Compare(DeviceCH, "MIC", True)) Then
                            MainForm.DeviceInUse = 7
                        End If

                        ' Radio, address and service must be set before Connect, and they are set
                        ' again on every retry.
                        MainForm.HFP(MainForm.DeviceInUse).Radio = MainForm.Radio
                        MainForm.HFP(MainForm.DeviceInUse).Address = ListViewDevices.Items(I).SubItems(0).Text
                        MainForm.HFP(MainForm.DeviceInUse).Service = wclUUIDs.HandsfreeServiceClass_UUID

                        Dim myResult As Integer

                        myResult = MainForm.HFP(MainForm.DeviceInUse).Connect()

                        If (myResult = 0) Then
                            'PAIR SUCCESS

                            MainForm.LED_SetPair(DeviceCH)
                            MainForm.myDevicesInfo(MainForm.DeviceInUse).address = ListViewDevices.Items(I).SubItems(0).Text 'We are going to place the address into the array
                            MainForm.myDevicesInfo(MainForm.DeviceInUse).name = ListViewDevices.Items(I).SubItems(1).Text 'We are going to place the name into the array
                            MainForm.myDevicesInfo(MainForm.DeviceInUse).channel = ListViewDevices.Items(I).SubItems(2).Text 'We are going to place the channel into the array
                            MainForm.myDevicesInfo(MainForm.DeviceInUse).Status = MainForm.deviceStatus.Connected

                            ' Each connected device adds three lines in this order: address, name,
                            ' channel. A device that fails to connect adds none.
                            write.WriteLine(MainForm.myDevicesInfo(MainForm.DeviceInUse).address)
                            write.WriteLine(MainForm.myDevicesInfo(MainForm.DeviceInUse).name)
                            write.WriteLine(MainForm.myDevicesInfo(MainForm.DeviceInUse).channel)

                        Else
                            Dim myText As String = "Could not connect Channel "
                            Cursor = Cursors.Default

                            myText = myText & MainForm.DeviceInUse.ToString & ". Would you like to try again?"
                            Dim response = MessageBox.Show(myText, "User Information", MessageBoxButtons.YesNo)

                            If response = DialogResult.Yes Then
                                Cursor = Cursors.WaitCursor
                                MainForm.HFP(MainForm.DeviceInUse).Disconnect()
                                Threading.Thread.Sleep(3000)

                                'Try again
                                GoTo TryConnect
                            Else
                                Cursor = Cursors.WaitCursor
                                MainForm.myDevicesInfo(MainForm.DeviceInUse).Status = MainForm.deviceStatus.Disconnected
                            End If
                        End If
                        ' This 3000 ms pause runs after every row on the UI thread, so six devices
                        ' block the form for at least 18 seconds.
                        System.Threading.Thread.Sleep(3000)
                    Next

                    ' DeviceInUse holds the index of the last row processed, so audio is connected
                    ' only for that device, and only when it connected. It is 0 only when no row set
                    ' a channel after Load.
                    If (MainForm.DeviceInUse = 0) Then
                        MessageBox.Show("No Device found")
                    ElseIf (MainForm.myDevicesInfo(MainForm.DeviceInUse).Status = MainForm.deviceStatus.Connected) Then
                        wclShowError(MainForm.HFP(MainForm.DeviceInUse).ConnectAudio())
                        If (MainForm.DeviceInUse = 1) Then
                            MainForm.RadioButtonCH1.Checked = True
                        End If

                        MainForm.LED_ConnectAudio(MainForm.myDevicesInfo(MainForm.DeviceInUse).channel)

                    End If


                End If ' End of If Devices count = 0
            End If ' End of if radios count = 0 (No radios found)
        End If 'End of show errors on EMNUM function
        ' This line is also reached when there is no radio or no rows, so SetUp and Close run in
        ' those cases too.
        write.Close()

        ButtonConnect.BackColor = System.Drawing.SystemColors.Control
        ButtonConnect.Enabled = False ' since we already did a connection 'DISABLED CONNECT BUTTON

        MainForm.SetUp()
        Cursor = Cursors.Default
        Close() 'CLOSE BLUETOOTH FORM

        LabelInfo.Text = ""

    End Sub

    ' A click on a row shows the channel list over that row's Channel cell.
    Private Sub ListViewDevices_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListViewDevices.MouseClick
        MyItem = ListViewDevices.GetItemAt(e.X, e.Y)
        If (MyItem Is Nothing) Then Return
        ComboBoxCH.SelectedIndex = -1
        ComboBoxCH.Location = New System.Drawing.Point(GetColumnStartXposition(2), ListViewDevices.Top + MyItem.Bounds.Top)
        ComboBoxCH.Visible = True
        ComboBoxCH.BringToFront()
    End Sub

    Private Sub ComboBoxCH_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCH.SelectedIndexChanged
        If (ComboBoxCH.SelectedIndex = -1 OrElse MyItem Is Nothing) Then Return
        MyItem.SubItems(2).Text = ComboBoxCH.Text
        ComboBoxCH.Visible = False
    End Sub

    Private Sub BluetoothForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset here so the check after the connect loop starts from 0.
        MainForm.DeviceInUse = 0
        LabelInfo.Text = ""
    End Sub
End Class
