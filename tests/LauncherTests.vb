' The launcher's jobs, run as the program runs them; the buttons' links go through
' xdg-open to the stand-ins in stubs/, with PATH and XDG_DATA_DIRS set as the README says.
Public Class LauncherTests

    <Fact>
    Public Sub StartCreatesTheMainFormWithItsTitlePictureAndIcon()
        ' The application class is not public, so it is looked up by name in the form's assembly
        ' and built through its non-public constructor.
        Dim appType = GetType(Global.RenvoRix.RenvoRix).Assembly.GetType("RenvoRix.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm sets MainForm as program start would, without running a message loop.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)

        Assert.IsType(Of Global.RenvoRix.RenvoRix)(form)
        Assert.Equal("Sytavel RolePlay Sunucusu", form.Text)
        Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
        Assert.NotNull(form.Icon)
    End Sub

    <Theory>
    <InlineData("Button1", "FIVEM_STUB_LOG", "fivem://connect/203.0.113.10:30125")>
    <InlineData("Button2", "BROWSER_STUB_LOG", "https://discord.io/exampleserver")>
    <InlineData("Button3", "BROWSER_STUB_LOG", "https://twitch.tv/examplechannel")>
    Public Sub ButtonHandsItsLinkToTheHostProgram(button As String, logVariable As String, link As String)
        ' The temporary file is deleted so that the log exists afterwards only if the click wrote
        ' the link.
        Dim log = Path.GetTempFileName()
        File.Delete(log)
        ' This is set before the click so the launched process inherits it.
        Environment.SetEnvironmentVariable(logVariable, log)
        Using form As New Global.RenvoRix.RenvoRix()
            ' Showing the form is needed because PerformClick does nothing on a button that cannot
            ' be selected.
            form.Show()
            CType(form.Controls(button), Button).PerformClick()

            ' Trim drops surrounding whitespace such as a trailing newline.
            Assert.Equal(link, File.ReadAllText(log).Trim())
            Assert.True(form.Visible)
        End Using
        File.Delete(log)
    End Sub
End Class
