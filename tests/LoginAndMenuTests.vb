<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoginAndMenuTests

    ''' <summary>
    ''' Login builds a new login form, shows it and fills its three fields without submitting, so
    ''' each test chooses how the submit and any message box it raises are handled.
    ''' </summary>
    Private Function Login(ByVal domain As String, ByVal user As String, ByVal password As String) As globalvar
        Dim form = New globalvar()
        form.Show()
        form.boxdomain.Text = domain
        form.textuserdomain.Text = user
        form.textpassdomain.Text = password
        Return form
    End Function

    <Fact>
    Public Sub GoodLoginStoresCredentialsAndOpensMenu()
        Dim window = Login("corp", "tech", "secret")
        ' The menu is read from its default instance because that is the one the test expects the
        ' login to show.
        Dim menu = Global.LordeLio.My.MyProject.Forms.formtechmenu
        ' An empty list means the good login raised no modal window, such as a message box, during
        ' the click.
        Assert.Empty(UI.Modal(Sub() window.btnglobalvar.PerformClick(), Sub(f) f.Close()))
        Assert.Equal("corp", globalvar.serverdomain)
        Assert.Equal("tech", globalvar.userdomain)
        Assert.Equal("secret", globalvar.passdomain)
        Assert.True(menu.Visible)
        Assert.False(window.Visible)
        menu.Hide()
    End Sub

    <Theory>
    <InlineData("", "secret")>
    <InlineData("tech", "")>
    Public Sub MissingUserOrPasswordKeepsLoginOpen(ByVal user As String, ByVal password As String)
        Dim window = Login("corp", user, password)
        ' A missing user or password must raise exactly one modal window, which the handler
        ' closes.
        Dim boxes = UI.Modal(Sub() window.btnglobalvar.PerformClick(), Sub(f) f.Close())
        Assert.Single(boxes)
        Assert.True(window.Visible)
        Assert.False(Global.LordeLio.My.MyProject.Forms.formtechmenu.Visible)
        ' The failed submit leaves the login open, so the test closes it itself.
        window.Close()
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsTool()
        Dim menu = New formtechmenu()
        menu.Show()
        Dim expected As New Dictionary(Of Button, Type) From {
            {menu.btnvncfull, GetType(formvnfull)}, {menu.btnvncview, GetType(formvncview)},
            {menu.btnvnclocal, GetType(formvnclocal)}, {menu.btnrdp, GetType(rdp)},
            {menu.btnpsexec, GetType(formpsexec)}, {menu.btnservices, GetType(formservices)},
            {menu.btnpcmanager, GetType(formpcmanager)}, {menu.btnipkill, GetType(formipkill)},
            {menu.btnipregedit, GetType(formipregedit)}, {menu.btncstring, GetType(formcstring)},
            {menu.btncopydir, GetType(formcopydir)}, {menu.btnpingtools, GetType(formpingtools)}}
        For Each pair In expected
            Dim shown = UI.Modal(Sub() pair.Key.PerformClick(), Sub(f) f.Close())
            Assert.Equal(pair.Value, Assert.Single(shown).GetType())
            ' Each dialog's caption must equal its button's text, so renaming either one breaks
            ' this check.
            Assert.Equal(pair.Key.Text, shown(0).Text)
        Next
        ' Hide rather than Close, because closing the menu runs Application.Exit in its FormClosed
        ' handler.
        menu.Hide()
    End Sub

End Class
