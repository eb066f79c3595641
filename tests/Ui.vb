Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's code on one UI thread, as the program itself does (its default instances
''' live there), and answers the modal windows that the code opens.
''' </summary>
Friend Module Ui

    Private invoker As Control

    Private Sub Start()
        If invoker IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                invoker = New Control()
                                invoker.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>
    ''' Runs act on the UI thread. Each modal window (message box or dialog) that opens meanwhile is
    ''' handed to the next of answers, which reads it and closes it; a window with no answer left is
    ''' closed and fails the test, and so does an answer left unused.
    ''' </summary>
    Public Sub Run(ByVal act As Action, ByVal ParamArray answers() As Action(Of Form))
        Start()
        Dim failure As Exception = Nothing
        Dim queue As New Queue(Of Action(Of Form))(answers)
        Dim done As IAsyncResult = invoker.BeginInvoke(New Action(Sub()
                           Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
                           Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                           AddHandler timer.Tick,
                               Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If known.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                       known.Add(f)
                                       If queue.Count = 0 Then
                                           failure = If(failure, New Exception("unexpected window: " & f.Text & " " & MessageText(f)))
                                           f.BeginInvoke(New Action(AddressOf f.Close))
                                       Else
                                           Dim answer As Action(Of Form) = queue.Dequeue()
                                           f.BeginInvoke(New Action(Sub()
                                                                        Try
                                                                            answer(f)
                                                                        Catch ex As Exception
                                                                            failure = If(failure, ex)
                                                                            f.Close()
                                                                        End Try
                                                                    End Sub))
                                       End If
                                   Next
                               End Sub
                           timer.Start()
                           Try
                               act()
                               Application.DoEvents()
                           Catch ex As Exception
                               failure = If(failure, ex)
                           Finally
                               timer.Dispose()
                           End Try
                       End Sub))
        If Not done.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("the UI did not come back within a minute")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        If queue.Count > 0 Then Throw New Exception(queue.Count & " expected window(s) did not open")
    End Sub

    ''' <summary>Runs f on the UI thread and gives back its result.</summary>
    Public Function [Get](Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>The text a message box shows (Mono keeps it in a field of its form).</summary>
    Public Function MessageText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

    ''' <summary>An answer that takes a message box, checks that its text holds part, and closes it.</summary>
    Public Function Says(ByVal part As String) As Action(Of Form)
        Return Sub(f)
                   Dim text As String = MessageText(f)
                   f.Close()
                   Assert.Contains(part, text)
               End Sub
    End Function

    ''' <summary>A control of the form found by its name, private ones too.</summary>
    Public Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

End Module
