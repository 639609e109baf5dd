''' <summary>
''' Opens Computer Management for a remote machine through a hidden cmd.exe window, but only after
''' pingip reports the typed address as reachable. An empty entry shows a warning, and a failed
''' check shows an inline error; either way the form stays open so the user can correct the address.
''' A successful launch closes the form, and so does pressing Escape. The remaining handlers have
''' empty bodies.
''' </summary>
Public Class formpcmanager
    Private Sub btnmgmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmgmt.Click
        Dim remoteip As String = textipmgmt.Text
        Dim runcmd As String = "c:\windows\system32\cmd.exe"
        Dim mgremote As String = "/c compmgmt.msc /computer:"
        Dim mglocal As String = "/c compmgmt.msc"

        If textipmgmt.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerror.Text = ""
        Else
            If pingip(remoteip) = True Then
                ' Hide keeps the cmd console out of sight, and /c makes it exit once the command
                ' has run.
                Shell(runcmd & " " & mgremote & remoteip, AppWinStyle.Hide)
            Else
                lbnerror.Text = "IP Address is shutdown or Incorrect"
                ' Leaving here skips Me.Close, so the form stays open after a failed check.
                Exit Sub
            End If
            Me.Close()
        End If


    End Sub

    Private Sub formpcmanager_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub formpcmanager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub checkmglocal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub checkmgremote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub textipmgmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textipmgmt.TextChanged

    End Sub

    Private Sub btnmgmt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnmgmt.KeyDown

    End Sub
End Class
