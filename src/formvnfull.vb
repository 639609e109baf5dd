' Starts an external viewer program for the address typed into the combo box, but only after that
' address answers a ping, and adds addresses not yet in the combo's list to it. The domain user
' and password come from shared fields on globalvar and are passed on the viewer's command line.
' After a successful launch the form closes, and Escape closes it too.
Option Explicit On
Option Infer Off
Public Class formvnfull

    Private Sub btnvncfull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvncfull.Click

        Dim value As String
        value = comboip.Text
        lbnerror.Text = ""

        Dim ipflag As Boolean
        Try


            If comboip.Text = "" Then
                MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                ' A host that does not answer returns False and leaves the form open with the
                ' label message, while a name that cannot be resolved throws and lands in the
                ' Catch below.
                If My.Computer.Network.Ping(value) = True Then
                    Dim tvnc As New Process
                    Dim startInfo As New ProcessStartInfo("c:\program files\LordeLio\vncviewer.exe", value & " /user " & globalvar.userdomain & " /password " & globalvar.passdomain & " /autoreconnect 5")

                    startInfo.UseShellExecute = False
                    startInfo.RedirectStandardOutput = True

                    tvnc.StartInfo = startInfo
                    tvnc.Start()
                    ' Dispose releases only this Process object, so the started viewer keeps
                    ' running.
                    tvnc.Dispose()


                    Dim i As Integer
                    ipflag = False
                    ' The comparison ignores case, so "PC01" matches a stored "pc01" and no second
                    ' entry is added.
                    For i = 0 To comboip.Items.Count - 1
                        If UCase(value) = UCase(comboip.Items(i)) Then
                            ipflag = True
                        End If
                    Next i

                    If ipflag = False Then
                        comboip.Items.Add(value)
                    End If


                Else
                    lbnerror.Text = "IP Address is Shutdown or Incorrect "

                    Exit Sub
                End If
            End If
            Me.Close()
        Catch ex As Exception
            ' Err.Description holds the message of the caught exception, which covers a missing
            ' viewer executable as well as a failed ping.
            MsgBox("c:\program files\LordeLio\vncviewer.exe  |  " & Err.Description())

        End Try


    End Sub

    Private Sub textipvncfull_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup


    End Sub

    Private Sub formvnfull_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub formvnfull_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Escape closes the form without launching anything.
        If e.KeyCode = Keys.Escape Then

            Me.Close()
        End If
    End Sub


    Private Sub formvnfull_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


    End Sub


    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

End Class
