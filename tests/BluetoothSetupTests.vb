Imports System.IO
Imports System.Reflection

Public Class BluetoothSetupTests
    Private ReadOnly DevicesFile As String = Path.Combine(Path.GetTempPath(), "zaltanix-devices.txt")

    ''' <summary>
    ''' Runs before each test. It puts two devices in range, Alpha and Beta, by writing them to the
    ''' file that WCL_DEVICES names. It also clears AUDIO_OUTPUTS, so MainForm.SetUp finds no
    ''' outputs and returns without showing OutputForm.
    ''' </summary>
    <SetUp>
    Public Sub TwoDevicesInRange()
        File.WriteAllLines(DevicesFile, {"00:00:00:00:00:0A,Alpha", "00:00:00:00:00:0B,Beta"})
        Environment.SetEnvironmentVariable("WCL_DEVICES", DevicesFile)
        Environment.SetEnvironmentVariable("AUDIO_OUTPUTS", Nothing)
    End Sub

    ''' <summary>
    ''' InDialog opens Bluetooth Setup with the main window's button and runs Act inside the modal
    ''' dialog. It closes the dialog afterwards.
    ''' </summary>
    Private Sub InBluetoothSetup(ByVal Act As Action(Of BluetoothForm))
        InDialog(MyProject.Forms.MainForm.ButtonBluetooth, Act)
    End Sub

    ' Clicks the row as a user does, then picks the channel in the list that shows.
    Private Sub PickChannel(ByVal Setup As BluetoothForm, ByVal Row As Integer, ByVal Channel As String)
        Dim Cell As Rectangle = Setup.ListViewDevices.Items(Row).Bounds
        ' OnMouseClick is protected, so it is invoked through reflection. The point 5 pixels
        ' inside the row's bounds falls in its first cell.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            Setup.ListViewDevices, {New MouseEventArgs(MouseButtons.Left, 1, Cell.X + 5, Cell.Y + 5, 0)})
        Assert.IsTrue(Setup.ComboBoxCH.Visible)
        ' The channel list is expected at x 363, level with the clicked row. Its y is the list's
        ' top plus the row's top.
        Assert.AreEqual(New Point(363, Setup.ListViewDevices.Top + Cell.Top), Setup.ComboBoxCH.Location)
        ' Choosing an item is expected to write the channel into the row's third column and hide
        ' the list again, as ChannelPickedIsWrittenIntoTheRow checks.
        Setup.ComboBoxCH.SelectedItem = Channel
    End Sub

    <Test>
    Public Sub DiscoverListsTheDevicesInRange()
        Dim Said As New List(Of String)
        InBluetoothSetup(
            Sub(Setup)
                Setup.ButtonDiscover.PerformClick()
                ' Each row is joined as "address|name|channel" so that the whole list is compared
                ' in one assert.
                Dim Rows = Setup.ListViewDevices.Items.Cast(Of ListViewItem).Select(Function(R) String.Join("|", R.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(S) S.Text)))
                CollectionAssert.AreEqual({"00:00:00:00:00:0A|Alpha|Select Channel", "00:00:00:00:00:0B|Beta|Select Channel"}, Rows)
                Assert.IsTrue(Setup.ButtonConnect.Enabled)

                ' With no WCL_DEVICES, no radio is enumerated. The second Discover must then show
                ' one message box, whose text Reply keeps in Said.
                Environment.SetEnvironmentVariable("WCL_DEVICES", Nothing)
                Answer(Sub() Setup.ButtonDiscover.PerformClick(), Reply(Said))
            End Sub)
        CollectionAssert.AreEqual({"No Bluetooth Radio Found"}, Said)
    End Sub

    <Test>
    Public Sub ChannelPickedIsWrittenIntoTheRow()
        InBluetoothSetup(
            Sub(Setup)
                Setup.ButtonDiscover.PerformClick()
                PickChannel(Setup, 1, "CH 4")
                Assert.AreEqual("CH 4", Setup.ListViewDevices.Items(1).SubItems(2).Text)
                ' Only the clicked row takes the channel. Row 0 keeps its placeholder.
                Assert.AreEqual("Select Channel", Setup.ListViewDevices.Items(0).SubItems(2).Text)
                Assert.IsFalse(Setup.ComboBoxCH.Visible)
            End Sub)
    End Sub

    <Test>
    Public Sub ConnectPairsEachDeviceAndSavesThem()
        Dim Main As MainForm = MyProject.Forms.MainForm
        InBluetoothSetup(
            Sub(F)
                F.ButtonDiscover.PerformClick()
                PickChannel(F, 0, "CH 2")
                PickChannel(F, 1, "CH 1")
                F.ButtonConnect.PerformClick()
                Assert.IsFalse(F.Visible)
            End Sub)
        ' bluetooth_data in the working directory holds three lines per device (address, name,
        ' channel), in list order.
        CollectionAssert.AreEqual({"00:00:00:00:00:0A", "Alpha", "CH 2", "00:00:00:00:00:0B", "Beta", "CH 1"}, File.ReadAllLines("bluetooth_data"))
        Assert.AreEqual(Color.Blue, Main.LEDCH2.BackColor)
        Assert.AreEqual(Color.Lime, Main.LEDCH1.BackColor)
        Assert.IsTrue(Main.RadioButtonCH1.Checked)
        ' myDevicesInfo is indexed by channel number, so index 2 is CH 2.
        Assert.AreEqual(MainForm.deviceStatus.Connected, Main.myDevicesInfo(2).Status)
    End Sub

    <Test>
    Public Sub ConnectRefusesUntilEveryDeviceHasAChannelOfItsOwn()
        Dim Said As New List(Of String)
        ' One saved device is seeded here. The last assert can then show that no refused Connect
        ' rewrote the file.
        File.WriteAllLines("bluetooth_data", {"00:00:00:00:00:0A", "Alpha", "CH 2"})
        InBluetoothSetup(
            Sub(Setup)
                Setup.ButtonDiscover.PerformClick()
                ' Connect with no channel picked gives the first message.
                Answer(Sub() Setup.ButtonConnect.PerformClick(), Reply(Said))
                PickChannel(Setup, 0, "CH 3")
                PickChannel(Setup, 1, "CH 3")
                ' Two rows on the same channel give the second message, and the dialog stays open.
                Answer(Sub() Setup.ButtonConnect.PerformClick(), Reply(Said))
                Assert.IsTrue(Setup.Visible)

                ' An empty devices file makes the next Discover list nothing. Connect then gives
                ' the third message, and the dialog is hidden.
                File.WriteAllText(DevicesFile, "")
                Setup.ButtonDiscover.PerformClick()
                Answer(Sub() Setup.ButtonConnect.PerformClick(), Reply(Said))
                Assert.IsFalse(Setup.Visible)
            End Sub)
        InBluetoothSetup(
            Sub(Setup)
                Setup.ButtonDiscover.PerformClick()
                ' Clearing WCL_DEVICES after Discover leaves no radio at Connect, which gives the
                ' fourth message.
                Environment.SetEnvironmentVariable("WCL_DEVICES", Nothing)
                Answer(Sub() Setup.ButtonConnect.PerformClick(), Reply(Said))
            End Sub)
        CollectionAssert.AreEqual({"You must select a channel for each device", "You have multiple devices with the same channel selected",
                                   "No devicees to connect", "No Bluetooth Radio Found"}, Said)
        CollectionAssert.AreEqual({"00:00:00:00:00:0A", "Alpha", "CH 2"}, File.ReadAllLines("bluetooth_data"))
    End Sub

    <Test>
    Public Sub FailedConnectAsksToTryAgain()
        Dim Said As New List(Of String)
        File.WriteAllLines(DevicesFile, {"00:00:00:00:00:0C,Gamma"})
        InBluetoothSetup(
            Sub(Setup)
                Setup.ButtonDiscover.PerformClick()
                PickChannel(Setup, 0, "CH 5")
                ' The hands-free Connect checks the range at each call. Gamma was listed by
                ' Discover but is gone when Connect runs, so connecting fails.
                File.WriteAllText(DevicesFile, "")
                ' The first answer, Yes, retries, and the retry fails too. The second answer, No,
                ' gives up, so the question is asked exactly twice.
                Answer(Sub() Setup.ButtonConnect.PerformClick(), Reply(Said, DialogResult.Yes), Reply(Said, DialogResult.No))
            End Sub)
        Dim Ask As String = "Could not connect Channel 5. Would you like to try again?"
        CollectionAssert.AreEqual({Ask, Ask}, Said)
        Assert.AreEqual(Color.DimGray, MyProject.Forms.MainForm.LEDCH5.BackColor)
        ' After the failed connect, bluetooth_data is expected to be empty.
        Assert.AreEqual(0, File.ReadAllLines("bluetooth_data").Length)
    End Sub
End Class
