Imports System.Reflection
Imports System.Runtime.ExceptionServices

' Answers the modal windows a click opens, since each one blocks until it is closed.
Friend Module Dialogs
    ' Runs Action; each modal window it opens is handed, in turn, to the next of Handlers. One more
    ' is closed and fails the test.
    Public Sub Answer(ByVal Action As Action, ByVal ParamArray Handlers As Action(Of Form)())
        Dim Waiting As New Queue(Of Action(Of Form))(Handlers)
        Dim Seen As New HashSet(Of Form)
        Dim Failure As Exception = Nothing
        Dim Busy As Boolean
        Dim Timer As New Timer With {.Interval = 100}
        AddHandler Timer.Tick,
            Sub()
                Dim Top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(F) F.Modal AndAlso F.Visible AndAlso Not Seen.Contains(F))
                If Top Is Nothing OrElse Busy Then Return
                Seen.Add(Top)
                Busy = True
                Try
                    If Waiting.Count = 0 Then Throw New AssertionException("a dialog not expected was shown: " & Top.Text)
                    Waiting.Dequeue()(Top)
                Catch Ex As Exception
                    Failure = Ex
                    Top.Close()
                Finally
                    Busy = False
                End Try
            End Sub
        Timer.Start()
        Try
            Action()
        Finally
            Timer.Dispose()
        End Try
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
        Assert.AreEqual(0, Waiting.Count, "a dialog expected was not shown")
    End Sub

    ' Opens a dialog with a button of the main window, runs Act in it, then closes it.
    Public Sub InDialog(Of T As Form)(ByVal Opener As Button, ByVal Act As Action(Of T))
        MyProject.Forms.MainForm.Show()
        Answer(Sub() Opener.PerformClick(),
               Sub(F)
                   Act(CType(F, T))
                   F.Close()
               End Sub)
    End Sub

    ' A handler that keeps a message box's text in Said and answers it with Result.
    Public Function Reply(ByVal Said As List(Of String), Optional ByVal Result As DialogResult = DialogResult.OK) As Action(Of Form)
        Return Sub(Box)
                   Said.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                   Box.DialogResult = Result
               End Sub
    End Function
End Module
