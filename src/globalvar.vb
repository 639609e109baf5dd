' Collects a domain user, password and server name into shared fields that other code can read
' without a form instance, and opens the tech menu only once the user and password are both
' non-empty.
Imports System.Data.SqlClient
Imports System.Security.Principal
Imports System.DirectoryServices
Public Class globalvar
Public Shared userdomain As String
Public Shared passdomain As String
Public Shared serverdomain As String

    Public Sub globalvar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Public Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

   Public Sub btnglobalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnglobalvar.Click
        ' These are stored before validation, so a rejected attempt still overwrites the shared
        ' values, and the server box is never checked.
        userdomain = textuserdomain.Text
        passdomain = textpassdomain.Text
        serverdomain = boxdomain.Text
       
        If textuserdomain.Text = "" Then
            MsgBox("Please Insert Domain user", MsgBoxStyle.Exclamation)
        ElseIf textpassdomain.Text = "" Then
            MsgBox("Please Insert domain password", MsgBoxStyle.Exclamation)
        Else
            ' Clearing the boxes leaves the shared fields intact, because they already hold the
            ' entered strings.
            Call textpassdomain.Clear()
            Call textuserdomain.Clear()
            My.Forms.formtechmenu.Show()
            Me.Close()
        End If

    End Sub
    Private Sub textpassdomain_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textpassdomain.TextChanged

    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        ' This ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

End Class
