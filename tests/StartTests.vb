Imports System.Reflection

Public Class StartTests
    <Test>
    Public Sub StartupFormOpensBluetoothSetupAndSettings()
        Dim App As New MyApplication()
        Dim Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm and the MainForm property are non-public. Calling them through
        ' reflection runs the startup-form choice without starting a message loop. The form it
        ' picks must be the default instance the other tests use.
        GetType(MyApplication).GetMethod("OnCreateMainForm", Flags).Invoke(App, Nothing)
        Dim Main As MainForm = CType(GetType(MyApplication).GetProperty("MainForm", Flags).GetValue(App), MainForm)
        Assert.AreSame(MyProject.Forms.MainForm, Main)
        Main.Show()
        Assert.AreEqual("100ms", Main.LabelSampleRate.Text)

        Dim Opened As New List(Of String)
        ' Keep records each dialog's title and closes it, so that PerformClick can return.
        Dim Keep As Action(Of Form) = Sub(F)
                                          Opened.Add(F.Text)
                                          F.Close()
                                      End Sub
        Answer(Sub() Main.ButtonBluetooth.PerformClick(), Keep)
        Answer(Sub() Main.ButtonSettings.PerformClick(), Keep)
        CollectionAssert.AreEqual({"Bluetooth Setup", "Settings"}, Opened)
    End Sub
End Class
