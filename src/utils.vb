Module utils
    ''' <summary>
    ''' Appends one line to CAT.log beside the program, stamped with the configured date and time
    ''' format. Callers pass True for errors.
    ''' </summary>
    Friend Sub CATLog(Message As String, IsError As Boolean)
        Dim LogLine As String = Now.ToString(My.Settings.CS_DateTimeFormat) & If(IsError, " ERROR: ", " ") & Message
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CAT.log"), LogLine & vbNewLine)
    End Sub

    Friend Sub LogException(ex As Exception)
        CATLog(ex.Message & vbNewLine & ex.StackTrace, True)
    End Sub
End Module
