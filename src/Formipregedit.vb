''' <summary>
''' Checks that a host typed or picked in the combo box answers a ping, then starts an external
''' remote_regedit.exe with that host as its only argument. After a successful launch, the host is
''' added to the combo box's list unless it is already there, and the form closes. An empty entry or
''' a failed ping keeps the form open with a message. Pressing Escape closes the form.
''' </summary>
Public Class formipregedit

    Private Sub btnipregedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnipregedit.Click
        ' The path is wrapped in literal quote characters so its space stays inside one argument
        ' once the host is appended for Shell.
        Dim Regedit = """C:\Program Files\LordeLio\remote_regedit.exe"""
        Dim ipregedit As String = textipregedit.Text
        lbnerror.Text = ""
        Try
            If textipregedit.Text = "" Then
                MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
                lbnerror.Text = ""
                Exit Sub
            Else
                If My.Computer.Network.Ping(ipregedit) = True Then
                    ' Launch Connection
                    Shell(Regedit & " " & ipregedit, AppWinStyle.NormalFocus)
                Else
                    lbnerror.Text = "Incorrect IP Address or machine is off"
                    Exit Sub
                End If
            End If
            Dim duplicate As Boolean = False
            For i As Integer = 0 To textipregedit.Items.Count - 1
                ' UCase on both sides makes the match case-insensitive, so "pc1" and "PC1" count
                ' as the same entry.
                If UCase(ipregedit) = UCase(textipregedit.Items(i)) Then
                    duplicate = True
                End If
            Next
            If duplicate = False Then
                textipregedit.Items.Add(ipregedit)
            End If
            Me.Close()
        Catch ex As Exception
            ' Inside a Catch block, Err.Description holds the message of the caught exception.
            MsgBox("remote_regedit.exe:" & "    |    " & Err.Description)
        End Try
    End Sub

    Private Sub formipregedit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
