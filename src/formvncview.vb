''' <summary>
''' Starts the external viewer in view-only mode for the address in comboip once the host answers a
''' ping, passing the user and password held in globalvar.userdomain and globalvar.passdomain. A
''' successful launch adds the address to the combo list if no match ignoring case exists, then
''' closes the form. A failed ping leaves the form open with an error label, and Escape closes it at
''' any time.
''' </summary>
Public Class formvncview

    Private Sub formvncview_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

   
    Private Sub formvncview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnvncview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvncview.Click
     
        Dim ipvncview As String = comboip.Text
        lbnerrorview.Text = ""

        If comboip.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerrorview.Text = ""
        Else
            Try
                ' Me.Close is reached only when the ping succeeds and the launch does not throw.
                ' The Else branch exits before it, and any exception jumps past it to the message
                ' box.
                If My.Computer.Network.Ping(ipvncview) = True Then
                    Dim p As New Process()
                    Dim ps As ProcessStartInfo = New ProcessStartInfo("c:\Program Files\LordeLio\vncviewer.exe", ipvncview & " /viewonly /user " & globalvar.userdomain & " /password " & globalvar.passdomain & " /autoreconnect 5")

                    ps.UseShellExecute = False
                    ps.RedirectStandardOutput = True
                    p.StartInfo = ps
                    p.Start()
                    p.Dispose()

                    Dim dupe As Boolean
                    dupe = False
                    For i = 0 To comboip.Items.Count - 1
                        If UCase(ipvncview) = UCase(comboip.Items.Item(i)) Then
                            dupe = True
                        End If
                    Next
                    If dupe = False Then
                        comboip.Items.Add(ipvncview)
                    End If

                Else
                    lbnerrorview.Text = "IP Adress is shutdown or incorrect"
                    Exit Sub
                End If
                Me.Close()
            Catch ex As Exception
                MsgBox("c:\program files\LordeLio\vncviewer.exe  |  " & Err.Description)
            End Try

        End If

    End Sub

    Private Sub lbnipvncview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnipvncview.Click

    End Sub

    Private Sub textipvncview_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub comboip_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboip.SelectedIndexChanged

    End Sub

End Class
