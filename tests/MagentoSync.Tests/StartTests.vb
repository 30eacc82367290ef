Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests

    <Fact>
    Public Sub StartRunsMyApplicationWithFormSettingsAsMainForm()
        Dim Program = GetType(FormSettings).Assembly
        ' The assembly's entry point must be declared on My.MyApplication, so the program starts
        ' through the application framework.
        Assert.Equal(GetType(MagentoSync.My.MyApplication), Program.EntryPoint.DeclaringType)

        Dim Application As New MagentoSync.My.MyApplication
        Dim Flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        ' OnCreateMainForm is not public, so it is called through reflection with NonPublic flags.
        ' It sets MainForm without starting a message loop.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Flags).Invoke(Application, Nothing)
        ' MainForm is read through reflection with the same flags.
        Dim MainForm = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Flags).GetValue(Application), Form)
        Assert.IsType(Of FormSettings)(MainForm)
        Assert.Equal("Settings", MainForm.Text)
    End Sub
End Class
