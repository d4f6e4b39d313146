Public Class Form1Tests

    ' Runs the program's start as My.MyApplication.Main does, up to the main window it names.
    Private Shared Function MainForm() As Form
        Dim appType = GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form)
    End Function

    <Fact>
    Public Sub StartOpensForm1FromItsResources()
        Dim form = MainForm()

        Assert.IsType(Of WindowsApplication1.Form1)(form)
        Assert.Equal("SYTAVEL RolePlay Server", form.Text)
        Assert.Equal(14, form.Controls.OfType(Of Button)().Count())
        Assert.Equal(9, form.Controls.OfType(Of Button)().Count(Function(b) b.BackgroundImage IsNot Nothing))
        Assert.All(form.Controls.OfType(Of PictureBox)(), Sub(p) Assert.NotNull(p.Image))
        Assert.IsType(Of Drawing.Icon)(New ComponentModel.ComponentResourceManager(GetType(WindowsApplication1.Form1)).GetObject("$this.Icon"))
    End Sub

End Class
