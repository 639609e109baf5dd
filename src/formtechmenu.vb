''' <summary>
''' The main menu, opened by globalvar after a good login. Each button opens one tool as a dialog
''' through its default instance, so the tool's address history lasts for the run.
''' </summary>
Public Class formtechmenu

    Private Sub btnvncfull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvncfull.Click
        formvnfull.ShowDialog()
    End Sub

    Private Sub btnvncview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvncview.Click
        formvncview.ShowDialog()
    End Sub

    Private Sub btnvnclocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvnclocal.Click
        formvnclocal.ShowDialog()
    End Sub

    Private Sub btnrdp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrdp.Click
        rdp.ShowDialog()
    End Sub

    Private Sub btnpsexec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpsexec.Click
        formpsexec.ShowDialog()
    End Sub

    Private Sub btnservices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnservices.Click
        formservices.ShowDialog()
    End Sub

    Private Sub btnpcmanager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpcmanager.Click
        formpcmanager.ShowDialog()
    End Sub

    Private Sub btnipkill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnipkill.Click
        formipkill.ShowDialog()
    End Sub

    Private Sub btnipregedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnipregedit.Click
        formipregedit.ShowDialog()
    End Sub

    Private Sub btncstring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncstring.Click
        formcstring.ShowDialog()
    End Sub

    Private Sub btncopydir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncopydir.Click
        formcopydir.ShowDialog()
    End Sub

    Private Sub btnpingtools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpingtools.Click
        formpingtools.ShowDialog()
    End Sub

    Private Sub formtechmenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A tool closed from its dialog is only hidden and still counts as an open form, so
        ' closing the menu ends the program itself.
        Application.Exit()
    End Sub

End Class
