' Opens the Services console for a remote machine by passing the host from textipservices to
' services.msc's /computer: switch through cmd.exe. The input checks mirror the PsExec form: blank
' text shows a prompt and clears lbnerror, while an unrecognised host name or a False result from
' pingip sets the error label and leaves the form open. After a launch the form closes itself, and
' Escape also closes it.
Imports System.DirectoryServices
Public Class formservices

    Private Sub btnservices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnservices.Click


        Dim machineadmin As String
        Dim cmd As String
        Dim app As String

        machineadmin = textipservices.Text
        app = "c:\windows\system32\cmd.exe"
        cmd = "/c services.msc /computer:"

        If textipservices.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerror.Text = ""
            Exit Sub
        End If
        If Uri.CheckHostName(machineadmin) = UriHostNameType.Unknown Then
            lbnerror.Text = "IP Address is shutdown or Incorrect"
            Exit Sub
        End If
        If pingip(machineadmin) Then

            Shell(app + " " + cmd + machineadmin, AppWinStyle.Hide, False, -1)
        Else
            lbnerror.Text = "IP Address is shutdown or Incorrect"
            Exit Sub
        End If
        ' Reached only after a launch, because both failure branches exit first.
        Me.Close()
    End Sub


    Private Sub lbnipservices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnipservices.Click

    End Sub

    Private Sub textipservices_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textipservices.TextChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub formservices_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub formservices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
