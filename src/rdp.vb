''' <summary>
''' Form that starts the Remote Desktop client for an IP address typed by the user. The OK handler
''' rejects an empty address, then calls pingip and stops with an error label if it returns false.
''' Otherwise it shells mstsc.exe with /v, the address and the switches for the checked size button,
''' then closes. Exit and Escape close without connecting, and load and both button handlers clear
''' the status labels.
''' </summary>
Public Class rdp

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Dim pf, ip, short1, short2, full As String
        ' Rooted without a drive letter, so the system drive goes in front: alone it would resolve
        ' against the current drive, which need not hold Windows.
        pf = Environ("SystemDrive") & "\Windows\System32\mstsc.exe"
        ' Full-screen switches, while the two short sets fix the window at 1024x768 or 800x600.
        full = "/admin  /f"
        short1 = "/admin /w 1024 /h 768"
        short2 = "/admin /w 800 /h 600"
        ip = txtip.Text
        If txtip.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerror.Text = ""
            Exit Sub
        End If
        If pingip(ip) = True Then
            lbnping.Text = "Ping Test correct"
        Else
            lbnerror.Text = "IP Address is shutdown or incorrect"
            Exit Sub
        End If
        ' If no size button is checked, no client starts, yet the form still closes below.
        If rdbtnfull.Checked = True Then
            Shell(pf + " /v " + ip + " " + full, AppWinStyle.NormalFocus)
        ElseIf rbtn1024.Checked = True Then
            Shell(pf + " /v " + ip + " " + short1, AppWinStyle.NormalFocus)
        ElseIf rbtn800.Checked = True Then
            Shell(pf + " /v " + ip + " " + short2, AppWinStyle.NormalFocus)
        End If
        lbnping.Text = ""
        lbnerror.Text = ""
        Me.Close()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        lbnping.Text = ""
        lbnerror.Text = ""
        Me.Close()
    End Sub

    Private Sub rdp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub rdp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbnping.Text = ""
        lbnerror.Text = ""
    End Sub
End Class
