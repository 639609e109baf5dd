''' <summary>
''' Drives the forms as a user would: clicks that open modal windows are answered from a timer,
''' which runs inside the modal loop the click starts.
''' </summary>
Module UI

    ''' <summary>The run folder that stubs/setup makes, where the stand-ins answer the code's paths.</summary>
    ReadOnly RunFolder As String

    Sub New()
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Process.Start("bash", IO.Path.Combine(root, "stubs", "setup")).WaitForExit()
        RunFolder = IO.Path.Combine(root, "run")
        Environment.CurrentDirectory = RunFolder
    End Sub

    ''' <summary>Clears the calls that the stand-ins recorded, and logs in as tech with secret.</summary>
    Sub Begin()
        IO.File.Delete(IO.Path.Combine(RunFolder, "stubs.log"))
        globalvar.serverdomain = "corp"
        globalvar.userdomain = "tech"
        globalvar.passdomain = "secret"
    End Sub

    ''' <summary>Waits for the stand-ins to record count calls in stubs.log; returns and clears them.</summary>
    Function Recorded(ByVal count As Integer) As String()
        Dim log = IO.Path.Combine(RunFolder, "stubs.log")
        Dim lines As String() = {}
        WaitFor(Function()
                    If IO.File.Exists(log) Then lines = IO.File.ReadAllLines(log)
                    Return lines.Length >= count
                End Function)
        IO.File.Delete(log)
        Return lines
    End Function

    ''' <summary>Opens a tool from the menu's button, as a user does, and hands it to use.</summary>
    Function FromMenu(Of T As Form)(ByVal button As Func(Of formtechmenu, Button), ByVal use As Action(Of T)) As T
        Dim tool As T = Nothing
        Dim menu = Global.LordeLio.My.MyProject.Forms.formtechmenu
        menu.Show()
        Modal(Sub() button(menu).PerformClick(),
              Sub(f)
                  tool = DirectCast(f, T)
                  use(tool)
              End Sub)
        menu.Hide()
        Return tool
    End Function

    ''' <summary>
    ''' Runs click; each modal window that it shows is handed once to onShown, and closed if still open.
    ''' Returns the windows shown, in order.
    ''' </summary>
    Function Modal(ByVal click As Action, ByVal onShown As Action(Of Form)) As List(Of Form)
        Dim before = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        Dim shown As New List(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.Visible AndAlso f.Modal AndAlso Not before.Contains(f) AndAlso Not shown.Contains(f) Then
                        shown.Add(f)
                        Try
                            onShown(f)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        If f.Visible Then f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("In " & shown.Last().Name, failure)
        Return shown
    End Function

    ''' <summary>Types text into box and clicks button.</summary>
    Sub Submit(ByVal box As Control, ByVal text As String, ByVal button As Button)
        box.Text = text
        button.PerformClick()
    End Sub

    ''' <summary>Lets the form's events run until done holds, failing after the given seconds.</summary>
    Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not done()
            If DateTime.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

End Module
