Imports System.IO

Public Class SettingsTests
    ''' <summary>
    ''' Every test uses the one default MainForm. Values set through one Settings dialog stay on it,
    ''' which lets a later dialog be checked for showing them again.
    ''' </summary>
    Private ReadOnly Main As MainForm = MyProject.Forms.MainForm

    Private Sub InSettings(ByVal Act As Action(Of SettingsForm))
        InDialog(Main.ButtonSettings, Act)
    End Sub

    <Test>
    Public Sub OutputChosenIsWhereThePlayerPlays()
        ' Two outputs are named, so SetUp shows OutputForm with both names.
        Environment.SetEnvironmentVariable("AUDIO_OUTPUTS", "Speakers;Headphones")
        Dim Said As New List(Of String)
        Answer(Sub() Main.SetUp(),
               Sub(F)
                   Dim Output As OutputForm = CType(F, OutputForm)
                   CollectionAssert.AreEqual({"Speakers", "Headphones"}, Output.ComboBoxOutPutDevice.Items)
                   ' OK with nothing chosen must show one message box and leave the form open.
                   Answer(Sub() Output.ButtonOK.PerformClick(), Reply(Said))
                   Assert.IsTrue(Output.Visible)
                   Output.ComboBoxOutPutDevice.SelectedIndex = 1
                   ' Choosing index 1 and OK closes the form. SetUp then copies
                   ' SelectedOutputDevice, 1, into player.OutputDevice.
                   Output.ButtonOK.PerformClick()
               End Sub)
        CollectionAssert.AreEqual({"Nothing was chosen, please try again."}, Said)
        Assert.AreEqual(1, Main.SelectedOutputDevice)
        Assert.AreEqual(1, Main.player.OutputDevice)
    End Sub

    <Test>
    Public Sub RefreshRateSetsTheMasterTimer()
        InSettings(
            Sub(Settings)
                ' The slide is expected to snap 333 to 325. The label, the master timer interval
                ' and the sample-rate label all follow the snapped value, not 333.
                Settings.SlideRefresh.Value = 333
                Assert.AreEqual("325", Settings.LabelRefresh.Text)
                Assert.AreEqual(325, Main.Timer_Master.Interval)
                Assert.AreEqual("325ms", Main.LabelSampleRate.Text)
                Settings.ButtonRefreshReset.PerformClick()
                ' Reset brings the sample rate back to 100ms, the value a freshly shown MainForm
                ' has.
                Assert.AreEqual("100ms", Main.LabelSampleRate.Text)
            End Sub)
    End Sub

    <Test>
    Public Sub OffsetGoesToBothChannelsAndIsShownAgain()
        InSettings(
            Sub(Settings)
                ' -47 is expected to snap to -45, and the offset goes to both the left and the
                ' right volume.
                Settings.SlideOffset.Value = -47
                Assert.AreEqual("-45", Settings.LabelOffset.Text)
                Assert.AreEqual({-45, -45}, {Main.LeftVolume, Main.RightVolume})
            End Sub)
        InSettings(
            Sub(Settings)
                ' The second dialog shows the offset kept from the first one.
                Assert.AreEqual("-45", Settings.LabelOffset.Text)
                Settings.ButtonOffsetReset.PerformClick()
                Assert.AreEqual({0, 0}, {Main.LeftVolume, Main.RightVolume})
            End Sub)
    End Sub

    <Test>
    Public Sub VolumeReachesThePlayerAndIsShownAgain()
        Dim Left, Right As Integer
        InSettings(Sub(Settings) Settings.SlideVolume.Value = 73)
        Main.player.GetPlayerVolume(Left, Right)
        ' One slide sets both channels of the player.
        Assert.AreEqual({73, 73}, {Left, Right})
        InSettings(
            Sub(Settings)
                Assert.AreEqual("73", Settings.LabelVolume.Text)
                Settings.ButtonVolumeReset.PerformClick()
            End Sub)
        Main.player.GetPlayerVolume(Left, Right)
        ' Reset restores 50 on both channels, the player's starting volume.
        Assert.AreEqual({50, 50}, {Left, Right})
    End Sub

    <Test>
    Public Sub InformationAndHelpAskTheOpenerForTheirFiles()
        Dim Bin As String = Path.Combine(Path.GetTempPath(), "zaltanix-opener")
        Dim Opened As String = Path.Combine(Bin, "opened")
        Directory.CreateDirectory(Bin)
        File.Delete(Opened)
        ' A script named xdg-open, put first on PATH, appends each argument it gets to Opened
        ' instead of opening anything. chmod makes it runnable.
        File.WriteAllText(Path.Combine(Bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & Opened & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(Bin, "xdg-open")).WaitForExit()
        Dim OldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Bin & ":" & OldPath)
        Try
            InSettings(
                Sub(Settings)
                    Settings.ButtonInfo.PerformClick()
                    Settings.ButtonHelp.PerformClick()
                End Sub)
            Dim Waited As Integer = 0
            ' The script runs in its own process, so the test polls up to 50 times, 100 ms apart
            ' (5 s), until two lines are there.
            While Waited < 50 AndAlso (Not File.Exists(Opened) OrElse File.ReadAllLines(Opened).Length < 2)
                Threading.Thread.Sleep(100)
                Waited += 1
            End While
            ' AreEquivalent is used because the two launches may append in either order. Only file
            ' names are compared, since the paths passed may be absolute.
            CollectionAssert.AreEquivalent({"info.html", "help.mht"}, File.ReadAllLines(Opened).Select(Function(F) Path.GetFileName(F)))
            Assert.IsTrue(File.Exists("info.html") AndAlso File.Exists("help.mht"))
        Finally
            ' PATH is restored even when an assert fails.
            Environment.SetEnvironmentVariable("PATH", OldPath)
        End Try
    End Sub
End Class
