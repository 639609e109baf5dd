' Takes an address typed into the combo box and, if pingip accepts it, launches an external menu
' program with that address as its argument. It then adds the address to the box's list unless a
' case-insensitive match is already there, and closes the form; Escape or the close button just
' closes.
Imports System
Imports System.DirectoryServices
Public Class formcstring

    Private Sub btncstring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncstring.Click
        ' Literal quotes around the path let Shell treat the space-containing path as one program
        ' name.
        Dim wrapper As String = """C:\Program Files\LordeLio\cstring_menu.exe"""
        Dim cstring As String = textipcstring.Text

        lbn2.Text = ""

        If textipcstring.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation, vbNullString)
            lbn2.Text = ""
        Else
            If pingip(cstring) Then
                Shell(wrapper & " " & cstring, AppWinStyle.NormalFocus)
            Else
                ' The early exit means a rejected address is neither launched nor added to the
                ' list.
                lbn2.Text = "Incorrect IP Address or machine is off"
                Exit Sub
            End If

            Dim duplicate As Boolean = False

            For x As Integer = 0 To textipcstring.Items.Count - 1
                ' Upper-casing both sides makes "pc1" match "PC1".
                If UCase(cstring) = UCase(textipcstring.Items(x)) Then
                    duplicate = True
                End If
            Next
            If duplicate = False Then
                textipcstring.Items.Add(cstring)
            End If
            Close()
        End If
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Close()
    End Sub

    Private Sub formcstring_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub formcstring_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
