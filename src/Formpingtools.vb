''' <summary>
''' A window that runs ping with -t or tracert against the address typed in the combo box, streaming
''' each output line into the text box of the selected tab, and also does a one-shot reachability
''' check. Start launches the BackgroundWorker, whose DoWork calls pingfuncion; Stop only raises the
''' worker's cancellation flag, which pingfuncion's read loop checks. RunWorkerCompleted turns the
''' buttons that Start disabled back on. The TextChanged handlers read Start's Enabled state and
''' scroll to the end only while it is off, that is, while a job runs. Each address that is run is
''' added once to the combo box's list, compared case-insensitively.
''' </summary>
Public Class formpingtools
    ''' <summary>
    ''' Runs on the BackgroundWorker thread through DoWork, so each use of a control goes through
    ''' Invoke, to the window's thread. The selected tab decides the tool: index 0 runs ping, 1 runs
    ''' tracert, and 2 does nothing.
    ''' </summary>
    Private Sub pingfuncion()

        Me.Invoke(Sub() textboxping.Text = "")
        Me.Invoke(Sub() textboxtracert.Text = "")
        ' The text is read through Invoke like the other controls. An empty string stops here with
        ' a message, before any process starts.
        Dim textipp As String = Me.Invoke(Function() textip.Text)
        If textipp = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            Me.Invoke(Sub() textboxping.Text = "")
            Me.Invoke(Sub() textboxtracert.Text = "")
        Else

            If Me.Invoke(Function() tabsnet.SelectedIndex) = 0 Then
                Dim atualize As System.Diagnostics.Process = New System.Diagnostics.Process
                atualize.StartInfo.FileName = "c:\windows\system32\ping.exe"

                ' Quotes inside the text are stripped and the whole value is wrapped in quotes, so
                ' the input always reaches ping as one argument; for example, a"b c becomes "ab c"
                ' -t. The -t flag keeps ping running until it is killed, so this branch ends only
                ' through Stop or when ping exits by itself.
                atualize.StartInfo.Arguments = """" & textipp.Replace("""", "") & """" & " -t"

                atualize.StartInfo.UseShellExecute = False
                atualize.StartInfo.CreateNoWindow = True
                atualize.StartInfo.RedirectStandardInput = True
                atualize.StartInfo.RedirectStandardOutput = True
                atualize.StartInfo.RedirectStandardError = True

                atualize.Start()
                '************************save log of search*******************
                Dim duplicate As Boolean = False
                ' The comparison ignores case, so typing HOST after host was stored finds a match,
                ' and the list keeps only the first spelling.
                For I = 0 To textip.Items.Count - 1
                    If UCase(textipp) = UCase(textip.Items(I)) Then
                        duplicate = True
                    End If

                Next I


                If duplicate = False Then

                    Me.Invoke(Sub() textip.Items.Add(textipp))
                End If

                ' ReadLine blocks until ping writes a line, so Stop takes effect only when the
                ' next non-empty line arrives. Empty lines are appended without checking the flag.
                While Not atualize.HasExited
                    Dim recebo As String
                    recebo = atualize.StandardOutput.ReadLine()


                    '*********Minha modificação para fazer o ponto com Cancel pending *******

                    If Not String.IsNullOrEmpty(recebo) Then
                        ' Exit Sub skips the "Completed" tail, so a cancelled run ends with
                        ' "Cancell" as its last line.
                        If backstart.CancellationPending Then
                            Me.Invoke(Sub() textboxping.Text += "Cancell" & vbCrLf)
                            atualize.Kill()
                            atualize.Dispose()


                            Exit Sub
                        End If
                    End If
                    Me.Invoke(Sub() textboxping.Text += recebo & vbCrLf)
                    Application.DoEvents()
                End While
                ' A ping that ends by itself, as for a host that cannot be found, keeps its lines,
                ' those left in the pipe included, above "Completed".
                Dim rest As String = atualize.StandardOutput.ReadToEnd()
                Me.Invoke(Sub() textboxping.Text += rest & "Completed")
                atualize.Dispose()
            ElseIf Me.Invoke(Function() tabsnet.SelectedIndex) = 1 Then
                Dim atualize As System.Diagnostics.Process = New System.Diagnostics.Process
                atualize.StartInfo.FileName = "c:\windows\system32\tracert.exe"

                ' The quoting is the same as for ping, but without -t, since tracert ends by
                ' itself after its last hop.
                atualize.StartInfo.Arguments = """" & textipp.Replace("""", "") & """"

                atualize.StartInfo.UseShellExecute = False
                atualize.StartInfo.CreateNoWindow = True
                atualize.StartInfo.RedirectStandardInput = True
                atualize.StartInfo.RedirectStandardOutput = True
                atualize.StartInfo.RedirectStandardError = True

                atualize.Start()
                '************************save log of search*******************
                Dim duplicate As Boolean = False
                For I = 0 To textip.Items.Count - 1
                    If UCase(textipp) = UCase(textip.Items(I)) Then
                        duplicate = True
                    End If

                Next I


                If duplicate = False Then

                    Me.Invoke(Sub() textip.Items.Add(textipp))
                End If

                ' The cancellation rule is the same as in the ping loop: the flag is checked only
                ' after a non-empty line, so a long silent hop delays Stop until tracert prints
                ' again.
                While Not atualize.HasExited
                    Dim recebo As String
                    recebo = atualize.StandardOutput.ReadLine()


                    '*********Minha modificação para fazer o ponto com Cancel pending *******

                    If Not String.IsNullOrEmpty(recebo) Then
                        If backstart.CancellationPending Then
                            Me.Invoke(Sub() textboxtracert.Text += "Cancell" & vbCrLf)
                            atualize.Kill()
                            atualize.Dispose()


                            Exit Sub
                        End If
                    End If
                    Me.Invoke(Sub() textboxtracert.Text += recebo & vbCrLf)
                    Application.DoEvents()
                End While
                ' A tracert that ends before the loop reads it leaves its lines in the pipe.
                Dim rest As String = atualize.StandardOutput.ReadToEnd()
                Me.Invoke(Sub() textboxtracert.Text += rest & "Completed")
                atualize.Dispose()
            ElseIf Me.Invoke(Function() tabsnet.SelectedIndex) = 2 Then
            End If
        End If
    End Sub



    Private Sub btnstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstart.Click
        ' IsBusy is already true when RunWorkerAsync returns, so the buttons switch at once. With
        ' Start disabled, a second RunWorkerAsync call on a busy worker cannot happen.
        backstart.RunWorkerAsync()
        If backstart.IsBusy Then
            btnstart.Enabled = False
            btnstop.Enabled = True
            btnfast.Enabled = False
            btnexit.Enabled = False
        End If
    End Sub

    Private Sub btnfast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfast.Click
        lbnerror.Text = ""
        lbnok.Text = ""
        Dim textipp As String = textip.Text
        If textip.Text = "" Then
            MsgBox("Please Insert IP Address", MsgBoxStyle.Exclamation)
            lbnerror.Text = ""
            lbnok.Text = ""
        Else
            ' The Boolean from pingip alone picks the label. Both labels were cleared first, so
            ' only one of CONNECTED or FAIL shows.
            If pingip(textipp) Then
                lbnok.Text = "CONNECTED"
            Else
                lbnerror.Text = "FAIL"
            End If
        End If

    End Sub


    Private Sub btnstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstop.Click
        ' CancelAsync only sets CancellationPending; the running process is killed later by the
        ' read loop in pingfuncion.
        backstart.CancelAsync()

    End Sub


    Private Sub textboxtelnet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub textboxping_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textboxping.TextChanged
        ' While a job runs, the caret moves to the last character so each appended line stays in
        ' view. The length check keeps SelectionStart from going to -1 when the box is cleared.
        If btnstart.Enabled = False AndAlso textboxping.Text.Length > 0 Then
            textboxping.SelectionStart = textboxping.Text.Length - 1
            textboxping.SelectionLength = 0
            textboxping.ScrollToCaret()
        End If
    End Sub
    Private Sub textboxtracert_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textboxtracert.TextChanged
        If btnstart.Enabled = False AndAlso textboxtracert.Text.Length > 0 Then
            textboxtracert.SelectionStart = textboxtracert.Text.Length - 1
            textboxtracert.SelectionLength = 0
            textboxtracert.ScrollToCaret()
        End If

    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Like Exit, which is off while a job runs, closing waits for the job's end or Stop; the window
    ''' would otherwise go while a ping that never ends runs on.
    ''' </summary>
    Private Sub formpingtools_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = backstart.IsBusy
    End Sub

    Private Sub formpingtools_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape goes through Close, so FormClosing still holds the window open while the
            ' worker is busy.
            Me.Close()
        End If
    End Sub

    Private Sub formpingtools_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Stop starts disabled because no job runs until Start is pressed.
        btnstop.Enabled = False
    End Sub

    Private Sub backstart_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles backstart.DoWork
        Call pingfuncion()

    End Sub

    Private Sub backstart_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles backstart.ProgressChanged

    End Sub

    Private Sub backstart_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles backstart.RunWorkerCompleted
        ' This runs after every way pingfuncion can end: completion, Stop, an empty address, or
        ' tab 2. It restores the four buttons that Start switched.
        btnstart.Enabled = True
        btnstop.Enabled = False
        btnfast.Enabled = True
        btnexit.Enabled = True
    End Sub

End Class
