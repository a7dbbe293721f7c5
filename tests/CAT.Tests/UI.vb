<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the windows a test opens, as a user would, and reads CAT.log.
''' </summary>
Friend Module UI
    Friend ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs action while a timer, ten times a second, clicks the button of each open message box
    ''' (noting its caption) and hands each other visible form to answer, one at a time. The answer runs
    ''' from the message loop, so a dialog it opens gets answered too.
    ''' </summary>
    Friend Sub Answering(answer As Action(Of Form), action As Action, Optional captions As List(Of String) = Nothing)
        Dim busy = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If form.GetType().Name = "MessageBoxForm" Then
                                           If form.Visible AndAlso form.DialogResult = DialogResult.None Then
                                               captions?.Add(form.Text)
                                               form.Controls.OfType(Of Button)().First().PerformClick()
                                           End If
                                       ElseIf form.Visible Then
                                           form.BeginInvoke(Sub()
                                                                If busy OrElse Not form.Visible Then Return
                                                                busy = True
                                                                Try
                                                                    answer(form)
                                                                Finally
                                                                    busy = False
                                                                End Try
                                                            End Sub)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    Friend Function LogLines() As String()
        Dim logFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CAT.log")
        Return If(File.Exists(logFile), File.ReadAllLines(logFile), New String() {})
    End Function
End Module
