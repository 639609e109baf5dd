''' <summary>
''' Drives the forms as a user would: clicks that open modal windows are answered from a timer,
''' which runs inside the modal loop the click starts.
''' </summary>
Module UI

    ''' <summary>
    ''' Runs click; each modal window that it shows is handed once to onShown, which must close it.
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
