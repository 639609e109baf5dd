''' <summary>
''' Ends a process by name, either on this machine or on a remote one given by IP address, by
''' running pskill.exe and showing its output. Clicking btnkill starts BackgroundWorker1, whose
''' DoWork runs processkill off the UI thread, and RunWorkerCompleted enables the button again
''' afterward. Remote runs pass the domain, user and password held in globalvar. Pressing Escape or
''' clicking Button1 closes the form.
''' </summary>
Public Class formipkill

    Private Sub btnkill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnkill.Click
        ' RunWorkerAsync throws if the worker is still busy, so the button stays disabled until
        ' RunWorkerCompleted turns it back on.
        BackgroundWorker1.RunWorkerAsync()
        btnkill.Enabled = False
    End Sub
    Private Sub formipkill_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub formipkill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Runs on the worker thread, so it reads and sets this form's controls through Invoke.
    ''' </summary>
    Private Sub processkill()
        ' Both text boxes are read once at the start, so later edits to them do not affect this
        ' run.
        Dim ipaddreskill As String = Me.Invoke(Function() textipkill.Text)
        Dim processname As String = Me.Invoke(Function() textnamekill.Text)
        Dim results As String
        Me.Invoke(Sub() lbnerror.Text = "")
        ' An empty name stops here and starts no process. With a name but no address, the process
        ' is killed on the local machine.
        If processname = "" Then
            MsgBox("Please inser name Processs to kill", MsgBoxStyle.Exclamation)
        ElseIf ipaddreskill = "" Then
            Dim pskill As New Process
            With pskill.StartInfo
                .FileName = "c:\windows\pskill.exe"
                ' Double quotes are removed from the name before it is wrapped in quotes, so it
                ' stays a single argument: notepad"x becomes -t "notepadx".
                .Arguments = "-t """ & processname.Replace("""", "") & """"
                .RedirectStandardOutput = True
                .RedirectStandardError = True
                .RedirectStandardInput = True
                .UseShellExecute = False
                .WindowStyle = ProcessWindowStyle.Normal
                .CreateNoWindow = True
            End With
            pskill.Start()
            ' The 2-second wait is fixed, but ReadToEnd still blocks until pskill closes its
            ' output, so slower runs are still read in full.
            Threading.Thread.Sleep(2000)
            results = pskill.StandardOutput.ReadToEnd
            pskill.Dispose()
            Me.Invoke(Sub() richtextkill.Text = results)
            Me.Invoke(Sub() textnamekill.Clear())
        Else
            ' pskill runs remotely only when pingip reports the address reachable. Otherwise only
            ' the error label is set.
            If pingip(ipaddreskill) Then
                Me.Invoke(Sub() richtextkill.Text = "")
                Dim pskill As New Process
                With pskill.StartInfo
                    .FileName = "c:\windows\pskill.exe"
                    .Arguments = "-u " & globalvar.serverdomain & "\" & globalvar.userdomain & " -p " & globalvar.passdomain & " -t \\" & ipaddreskill & " """ & processname.Replace("""", "") & """"
                    .RedirectStandardOutput = True
                    .RedirectStandardError = True
                    .RedirectStandardInput = True
                    .UseShellExecute = False
                    .WindowStyle = ProcessWindowStyle.Normal
                    .CreateNoWindow = True
                End With
                pskill.Start()
                Threading.Thread.Sleep(2000)
                results = pskill.StandardOutput.ReadToEnd
                pskill.Dispose()
                Me.Invoke(Sub() richtextkill.Text = results)
            Else
                Me.Invoke(Sub() lbnerror.Text = "IP Address Is shutdown or incorrect ")
            End If
            ' The name is cleared after both remote outcomes, including a failed ping.
            Me.Invoke(Sub() textnamekill.Clear())
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub lbnipkill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnipkill.Click

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        processkill()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This handler runs back on the UI thread after processkill returns, so it sets the
        ' control directly.
        btnkill.Enabled = True
    End Sub

    Private Sub lbnerror_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnerror.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub richtextkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles richtextkill.TextChanged

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub textnamekill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textnamekill.TextChanged

    End Sub

    Private Sub textipkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textipkill.TextChanged

    End Sub

End Class
