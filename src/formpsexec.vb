' Opens an interactive remote cmd.exe session by running PsExec against the host typed into
' textippsexec. The click handler checks the input in order: empty text gets a message box, then
' Uri.CheckHostName must recognise a host name or IP, then pingip must return True. Each failure
' exits early, and the last two set lbnerror. Escape closes the form.
Imports System.DirectoryServices
Public Class formpsexec

    
    Private Sub btnpsexec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpsexec.Click

        Dim machineadmin As String
        Dim remotecmd As String
        Dim app As String
        Dim admin As String

        machineadmin = textippsexec.Text
        app = "c:\windows\psexec.exe"
        ' No -p: PsExec asks for the password in its own window, which keeps it off the command line
        ' that any process listing shows.
        admin = "-u " & globalvar.serverdomain & "\" & globalvar.userdomain

        remotecmd = "cmd.exe"

        If textippsexec.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerror.Text = ""
            Exit Sub
        End If
        If Uri.CheckHostName(machineadmin) = UriHostNameType.Unknown Then
            lbnerror.Text = "IP Address is shutdown or Incorrect"
            Exit Sub
        End If
        If pingip(machineadmin) Then

            ' Wait is False, so Shell returns at once, the -1 timeout is ignored, and this form
            ' stays open.
            Shell(app & " " & admin & " \\" & machineadmin & " " & remotecmd, AppWinStyle.NormalFocus, False, -1)
          
        Else
            lbnerror.Text = "IP Address is shutdown or Incorrect"
            Exit Sub

        End If

    End Sub


    Private Sub formpsexec_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub formpsexec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
