' Copies one local folder to the C$ administrative share of each host listed in a text box, one
' host at a time, on a BackgroundWorker. btncopyrun_Click starts the worker, and its DoWork runs
' copydirfuncion. That routine reads the boxes through Invoke, pings each host, copies, and sends
' each result line through ReportProgress, which ProgressChanged appends to the result box.
' RunWorkerCompleted re-enables the buttons that the start disabled, and closing is refused while
' the worker is busy. Two check boxes choose whether the copy lands at the share root or under a
' typed subpath.
Imports System.ComponentModel
Imports System.DirectoryServices
Imports System.IO
Public Class formcopydir



    ''' <summary>
    ''' Runs on the BackgroundWorker thread: it reads the boxes through boxtext and boxlines and hands
    ''' each result line to ReportProgress, so the controls are used on the window's thread only.
    ''' </summary>
    Private Sub copydirfuncion()

        ' The root box must hold exactly the folder last picked with the browse dialog; a path
        ' typed or edited by hand gets the message, and no host is touched.
        If boxtext(textcopyroot) <> FolderBrowserDialog1.SelectedPath Then
            MsgBox("Please define directory", MsgBoxStyle.Exclamation)
        Else


            ' With neither box checked, control falls to the empty Else, so the worker ends with
            ' no output.
            If checkcstring.Checked Then
                ' The host list is read once here, so the loop works over the lines as they stood
                ' at the start.
                For Each line As String In boxlines(textipremote)
                    ' A host that does not answer pingip gets a timeout line and no copy attempt.
                    If pingip(line) Then
                        ' The handler is armed only for the copy, so a failure on one host becomes
                        ' a result line and the loop goes on to the next host.
                        On Error GoTo err

                        My.Computer.FileSystem.CopyDirectory(boxtext(textcopyroot), "\\" & line & "\c$\", True)
                        BackgroundWorker1.ReportProgress(0, line & " successfully copied files" & vbNewLine)
                        ' The half-second pause follows successful copies only; timed-out hosts
                        ' move on at once.
                        System.Threading.Thread.Sleep(500)

                    Else
                        BackgroundWorker1.ReportProgress(0, line & "  " & "Ping timeout" & vbNewLine)

                    End If

                    ' Cancellation is polled only between hosts, so CANCEL lets the current copy
                    ' finish; Exit Sub then ends the work, and RunWorkerCompleted restores the
                    ' buttons.
                    If BackgroundWorker1.CancellationPending Then


                        BackgroundWorker1.ReportProgress(0, "Process Cancelled" + vbNewLine)

                        Exit Sub
                    End If

' This label is also reached by normal fall-through after each host, so the empty-description
' check keeps successful hosts from getting an extra line. GoTo -1 then ends the handling of an
' error, so the handler catches the next host's error too and no old text is written again.
err:
                    If Err.Description <> "" Then
                        BackgroundWorker1.ReportProgress(0, line & "   " & Err.Description & vbNewLine)
                    End If
                    On Error GoTo -1


                Next

            ElseIf checkpath.Checked Then
                For Each line As String In boxlines(textipremote)
                    If pingip(line) Then
                        ' Same per-host handling as the first branch, with its own label.
                        On Error GoTo err1

                        My.Computer.FileSystem.CopyDirectory(boxtext(textcopyroot), "\\" & line & "\c$" & "\" & boxtext(textcopydest), True)
                        BackgroundWorker1.ReportProgress(0, line & " successfully copied files" & vbNewLine)
                        System.Threading.Thread.Sleep(500)

                    Else
                        BackgroundWorker1.ReportProgress(0, line & "  " & "Ping timeout" & vbNewLine)

                    End If

                    If BackgroundWorker1.CancellationPending Then
                        BackgroundWorker1.ReportProgress(0, "Process Cancelled" + vbNewLine)

                        Exit Sub
                    End If

Err1:
                    If Err.Description <> "" Then
                        BackgroundWorker1.ReportProgress(0, line & "   " & Err.Description & vbNewLine)
                    End If
                    On Error GoTo -1


                Next

            Else

            End If
        End If

    End Sub

    ''' <summary>
    ''' The text and the lines of a box, read on the window's thread for copydirfuncion, which as it
    ''' has an On Error handler can hold no lambda itself.
    ''' </summary>
    Private Function boxtext(ByVal box As TextBox) As String
        ' Invoke runs the lambda on the window's thread and blocks the worker until it returns;
        ' the Object it gives back is converted to the declared return type.
        Return Me.Invoke(Function() box.Text)
    End Function

    Private Function boxlines(ByVal box As TextBox) As String()
        Return Me.Invoke(Function() box.Lines)
    End Function

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Each message carries its own vbNewLine, so appended entries stack one per line; this
        ' runs on the window's thread, where the box may be touched.
        boxresult.Text += e.UserState
    End Sub

    ''' <summary>
    ''' Like CLOSE, which is off while a copy runs, closing waits for its end or CANCEL, as the copy
    ''' goes on reading this window's boxes.
    ''' </summary>
    Private Sub formcopydir_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = BackgroundWorker1.IsBusy
    End Sub

    Private Sub formcopydir_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.Close()

        End If


    End Sub
    Private Sub copydir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting this raises checkcstring_CheckedChanged, which hides the subpath box, so a new
        ' window starts in share-root mode.
        checkcstring.Checked = True
        lbncustominfo.Enabled = False
        ' CANCEL is enabled only while a copy runs, between btncopyrun_Click and
        ' RunWorkerCompleted.
        btncancel.Enabled = False
    End Sub

    Private Sub btnroot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnroot.Click

        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            textcopyroot.Text = FolderBrowserDialog1.SelectedPath

        End If


    End Sub

    Private Sub checkcstring_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkcstring.CheckedChanged
        ' The two boxes act as a pair: checking one unchecks the other, whose own handler then
        ' runs; unchecking both is possible and makes a run do nothing.
        If checkcstring.Checked Then
            textcopydest.Visible = False
            checkpath.Checked = False

        Else
            textcopydest.Enabled = True
        End If
    End Sub

    Private Sub checkpath_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkpath.CheckedChanged
        If checkpath.Checked Then
            checkcstring.Checked = False
            textcopydest.Visible = True
        End If

    End Sub

    Private Sub btndest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            textcopydest.Text = FolderBrowserDialog1.SelectedPath

        End If

    End Sub

    Private Sub btncopyrun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncopyrun.Click

        ' RunWorkerAsync raises DoWork on a pool thread and returns at once with IsBusy already
        ' true, so the buttons below are switched off while the copy runs.
        BackgroundWorker1.RunWorkerAsync()
        If BackgroundWorker1.IsBusy Then
            btncopyrun.Enabled = False
            btncancel.Enabled = True
            btnclear.Enabled = False
            btnexit.Enabled = False
        End If


    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        ' Closing first ends the modal loop, which under Mono leaves the menu disabled when the
        ' dialog is only disposed.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub textcopyroot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textcopyroot.TextChanged

    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub textipremote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textipremote.TextChanged

    End Sub

    Private Sub select_host_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        openfileip.Filter = "Text Files (*.txt) | *.txt | All Files (*.*) | *.*"
        openfileip.FilterIndex = 1
        openfileip.FileName = ""
        openfileip.Multiselect = False
        If openfileip.ShowDialog() = Windows.Forms.DialogResult.OK Then


            ' The whole file becomes the host list, and copydirfuncion treats each of its lines as
            ' one host.
            textipremote.Text = My.Computer.FileSystem.ReadAllText(openfileip.FileName)

        End If

    End Sub

    'This function takes an integer and returns that line
    Function ReadLine(ByVal lineNumber As Integer, ByVal lines As List(Of String)) As String
        ' lineNumber counts from 1: 1 gives lines(0) and 3 gives lines(2), while 0 or a number
        ' past the count throws from the list indexer.
        Return lines(lineNumber - 1)
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs wholly on the worker thread; the form's boxes are reached only through boxtext,
        ' boxlines and ReportProgress.
        copydirfuncion()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs after copydirfuncion returns by any path, finished or cancelled, and undoes the
        ' lock-out set in btncopyrun_Click.
        btncopyrun.Enabled = True
        btncancel.Enabled = False
        btnclear.Enabled = True
        btnexit.Enabled = True
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        ' CancelAsync only raises CancellationPending; the copy stops at the next check, after the
        ' current host.
        BackgroundWorker1.CancelAsync()

    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Each filter entry pairs a label with a pattern, split by bars; FilterIndex 1 starts on
        ' the text-file entry.
        openfileip.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        openfileip.FilterIndex = 1
        openfileip.FileName = ""
        openfileip.Multiselect = False
        If openfileip.ShowDialog() = Windows.Forms.DialogResult.OK Then
            textipremote.Text = My.Computer.FileSystem.ReadAllText(openfileip.FileName)
        End If
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        ' The root path and mode are kept, so the same folder can be sent to a new host list.
        boxresult.Clear()
        textipremote.Clear()
    End Sub

    Private Sub boxresult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxresult.TextChanged
        ' btncopyrun is disabled only while a copy runs, so the box follows new lines then and
        ' keeps the user's scroll position otherwise.
        If Not btncopyrun.Enabled Then
            boxresult.SelectionStart = boxresult.Text.Length - 1

            boxresult.SelectionLength = 0

            boxresult.ScrollToCaret()
        End If


    End Sub
End Class
