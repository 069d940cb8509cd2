Imports System.Reflection

''' <summary>
''' Answers the modal windows that a form's handlers open, so that tests can press its buttons.
''' </summary>
Friend Module Dialogs

    ''' <summary>
    ''' Runs pAction. Each message box that opens meanwhile is closed with OK (or with what pAnswer
    ''' returns for its text), and its text is kept. Other modal forms are passed to pOther, which
    ''' closes them. The returned list holds the message texts in order.
    ''' </summary>
    Function Answer(ByVal pAction As Action,
                    Optional ByVal pAnswer As Func(Of String, DialogResult) = Nothing,
                    Optional ByVal pOther As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible OrElse seen.Contains(f) Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        seen.Add(f)
                        Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                        texts.Add(text)
                        f.DialogResult = If(pAnswer Is Nothing, DialogResult.OK, pAnswer(text))
                    ElseIf f.Modal AndAlso pOther IsNot Nothing Then
                        seen.Add(f)
                        pOther(f)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            pAction()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Pumps the message loop until pDone is true (for Async handlers), or fails after pSeconds.
    ''' </summary>
    Sub WaitFor(ByVal pDone As Func(Of Boolean), Optional ByVal pSeconds As Integer = 120)
        Dim limit As Date = Date.Now.AddSeconds(pSeconds)
        Do Until pDone()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Calls a form's private event handler, as its control's event would.
    ''' </summary>
    Sub Press(ByVal pForm As Object, ByVal pHandler As String, Optional ByVal pArgs As EventArgs = Nothing)
        pForm.GetType().GetMethod(pHandler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) _
            .Invoke(pForm, {pForm, If(pArgs, EventArgs.Empty)})
    End Sub

End Module
