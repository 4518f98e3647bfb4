''' <summary>
''' Three sliders write their values straight into MainForm: a refresh interval for its master timer
''' and sample-rate label, an offset written to both LeftVolume and RightVolume, and the player
''' volume. On load, the form reads those same values back from MainForm, so its controls start from
''' the current state. The refresh value is parsed from the sample-rate label's text, so that label
''' must keep its number-plus-"ms" format. Help and info buttons open local documents through the
''' shell.
''' </summary>
Public Class SettingsForm

    Private Sub ButtonRefreshReset_Click(sender As Object, e As EventArgs) Handles ButtonRefreshReset.Click
        ' Only the slider is set; SlideRefresh_ValueChanged is what pushes the 100 ms default on
        ' to the timer and label.
        SlideRefresh.Value = 100
    End Sub

    Private Sub ButtonOffsetReset_Click(sender As Object, e As EventArgs) Handles ButtonOffsetReset.Click
        SlideOffset.Value = 0
    End Sub

    Private Sub ButtonVolumeReset_Click(sender As Object, e As EventArgs) Handles ButtonVolumeReset.Click
        SlideVolume.Value = 50
    End Sub

    Private Sub SlideRefresh_ValueChanged(sender As Object, e As EventArgs) Handles SlideRefresh.ValueChanged
        LabelRefresh.Text = CStr(SlideRefresh.Value)
        ' CInt rounds any fractional slider value, so 100 gives a 100 ms tick.
        MainForm.Timer_Master.Interval = CInt(SlideRefresh.Value)
        ' This label doubles as the stored interval, because SettingsForm_Load parses it back, so
        ' 100 must come out as "100ms".
        MainForm.LabelSampleRate.Text = SlideRefresh.Value.ToString() & "ms"
    End Sub

    Private Sub ButtonHelp_MouseHover(sender As Object, e As EventArgs) Handles ButtonHelp.MouseHover
        ToolTipSettings.Show("Help", ButtonHelp)
    End Sub

    Private Sub ButtonInfo_MouseHover(sender As Object, e As EventArgs) Handles ButtonInfo.MouseHover
        ToolTipSettings.Show("Information", ButtonInfo)
    End Sub

    Private Sub ButtonOffsetReset_MouseHover(sender As Object, e As EventArgs) Handles ButtonOffsetReset.MouseHover
        ToolTipSettings.Show("Reset Offset", ButtonOffsetReset)
    End Sub

    Private Sub ButtonRefreshReset_MouseHover(sender As Object, e As EventArgs) Handles ButtonRefreshReset.MouseHover
        ToolTipSettings.Show("Reset Refresh Rate", ButtonRefreshReset)
    End Sub

    Private Sub ButtonVolumeReset_MouseHover(sender As Object, e As EventArgs) Handles ButtonVolumeReset.MouseHover
        ToolTipSettings.Show("Reset Volume", ButtonVolumeReset)
    End Sub

    Private Sub SlideOffset_ValueChanged(sender As Object, e As EventArgs) Handles SlideOffset.ValueChanged
        LabelOffset.Text = CStr(SlideOffset.Value)
        ' One offset feeds both channels, so 5 sets LeftVolume and RightVolume to 5; only
        ' LeftVolume is read back on load.
        MainForm.LeftVolume = CInt(SlideOffset.Value)
        MainForm.RightVolume = CInt(SlideOffset.Value)
    End Sub

    Private Sub SlideVolume_ValueChanged(sender As Object, e As EventArgs) Handles SlideVolume.ValueChanged
        LabelVolume.Text = CStr(SlideVolume.Value)
        ' The same value goes to both channels, so balance is not kept here.
        MainForm.player.SetPlayerVolume(CInt(SlideVolume.Value), CInt(SlideVolume.Value))
    End Sub

    Private Sub SettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim volume As Integer
        Dim rightVolume As Integer
        ' The two ByRef arguments are filled by the player; only the first sets the slider.
        MainForm.player.GetPlayerVolume(volume, rightVolume)
        SlideVolume.Value = volume
        ' Trim removes any leading or trailing 'm' and 's' characters, so "100ms" becomes "100"
        ' and CDbl gives 100.
        SlideRefresh.Value = CDbl(MainForm.LabelSampleRate.Text.Trim("m"c, "s"c))
        SlideOffset.Value = MainForm.LeftVolume
    End Sub

    ' Mono's shell execute on Linux stops before it hands a document to the desktop's opener, so
    ' there the opener itself is started with the file.
    Private Shared Sub StartWithOpener(ByVal process As Process)
        If (Environment.OSVersion.Platform = PlatformID.Unix) Then
            ' The document name becomes the argument to xdg-open; on other platforms StartInfo is
            ' left unchanged.
            process.StartInfo.Arguments = process.StartInfo.FileName
            process.StartInfo.FileName = "xdg-open"
        End If
        process.Start()
    End Sub

    Private Sub ButtonInfo_Click(sender As Object, e As EventArgs) Handles ButtonInfo.Click
        Dim process As New Process()
        ' The relative name is resolved against the process's working directory.
        process.StartInfo.FileName = "info.html"
        process.StartInfo.UseShellExecute = True
        process.StartInfo.RedirectStandardOutput = False
        StartWithOpener(process)
        ' Dispose frees only this Process component; the viewer is not waited on.
        process.Dispose()
    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        Dim process As New Process()
        process.StartInfo.FileName = "help.mht"
        process.StartInfo.UseShellExecute = True
        process.StartInfo.RedirectStandardOutput = False
        StartWithOpener(process)
        process.Dispose()
    End Sub
End Class
