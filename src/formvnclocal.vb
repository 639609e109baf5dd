''' <summary>
''' Launches an external viewer program for the address typed or picked in comboip, but only after
''' the host answers a ping. The btnfull/btnview pair chooses between a full-control session and a
''' view-only session. Load checks btnfull, so a mode is always preselected, and each CheckedChanged
''' handler clears the other box. After a launch, the address joins the combo list unless it is
''' already there. Escape closes the form.
''' </summary>
Public Class formvnclocal
  
    Private Sub btnvnclocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvnclocal.Click
        Dim ipvnclocal As String = comboip.Text
        lbnerrorlocal.Text = ""
        If comboip.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerrorlocal.Text = ""
        Else
            'check if ip address is online
            Try
                ' Ping blocks the form until the host replies or times out. An unresolvable or
                ' malformed address throws into the Catch below, while a silent host returns False
                ' and only sets the error label.
                If My.Computer.Network.Ping(ipvnclocal) = True Then

                    If btnfull.Checked Then

                        Dim p As New Process()
                        ' The address comes first, then the viewer switches. Disposing p
                        ' afterwards only releases this form's process handle; the started viewer
                        ' keeps running.
                        Dim ps As ProcessStartInfo = New ProcessStartInfo("c:\program files\LordeLio\vncviewer.exe", ipvnclocal & " /user uvnc /password PASSWORD_PLACEHOLDER /autoreconnect 10")
                        ps.UseShellExecute = False
                        ps.RedirectStandardOutput = True
                        p.StartInfo = ps
                        p.Start()
                        p.Dispose()

                        Dim dupe As Boolean
                        dupe = False
                        ' This scan ignores case, so typing SERVER1 while server1 is listed sets
                        ' dupe and skips the Add.
                        For i = 0 To comboip.Items.Count - 1
                            If UCase(ipvnclocal) = UCase(comboip.Items.Item(i)) Then
                                dupe = True
                            End If
                        Next
                        If dupe = False Then
                            comboip.Items.Add(ipvnclocal)
                        End If

                    Else
                        Dim p As New Process()
                        Dim ps As ProcessStartInfo = New ProcessStartInfo("c:\program files\LordeLio\vncviewer.exe", ipvnclocal & " /viewonly /user uvnc /password PASSWORD_PLACEHOLDER /autoreconnect 10")
                        ps.UseShellExecute = False
                        ps.RedirectStandardOutput = True
                        p.StartInfo = ps
                        p.Start()
                        p.Dispose()

                        Dim dupe As Boolean
                        dupe = False
                        For i = 0 To comboip.Items.Count - 1
                            If UCase(ipvnclocal) = UCase(comboip.Items.Item(i)) Then
                                dupe = True
                            End If
                        Next
                        If dupe = False Then
                            comboip.Items.Add(ipvnclocal)
                        End If

                        ' Only the view-only branch closes the form; after a full-control launch
                        ' the form stays open for another address.
                        Me.Close()

                    End If
                Else
                    lbnerrorlocal.Text = "IP Addres is shutdown or Incorrect"
                    Exit Sub
                End If
            Catch ex As Exception
                ' Err.Description holds the caught exception's message, whether it came from Ping
                ' or from starting the viewer.
                MsgBox("c:\program files\LordeLio\vncviewer.exe  |  " & Err.Description)
            End Try
        End If

    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub textipvnclocal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub formvnclocal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub formvnclocal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnfull.Checked = True

    End Sub

    Private Sub btnfull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfull.CheckedChanged
        ' Clearing btnview raises its handler, which sees Checked as False and does nothing, so
        ' the pair never loops.
        If btnfull.Checked = True Then btnview.Checked = False
    End Sub

    Private Sub btnview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnview.CheckedChanged
        If btnview.Checked = True Then btnfull.Checked = False
    End Sub

End Class
