''' <summary>
''' Stores the combo box's selected index as MainForm's output device and closes only once a device
''' is chosen.
''' </summary>
Public Class OutputForm

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click

        Dim Result As Integer = Me.ComboBoxOutPutDevice.SelectedIndex
        ' Assigned even when it is -1, so MainForm holds -1 until a real choice is made.
        MainForm.SelectedOutputDevice = Result

        ' SelectedIndex is -1 when nothing is selected, so the form stays open for another try.
        If Result = -1 Then
            System.Windows.Forms.MessageBox.Show("Nothing was chosen, please try again.", "", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
        Else
            Me.Close()
        End If
    End Sub

End Class
