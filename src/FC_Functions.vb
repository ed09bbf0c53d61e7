''' <summary>
''' Reads the data file that FileAccess.Datafile holds open.
''' </summary>
Module FC_Functions

    '========================================
    'Get_Total() Reads the count line at the top of the file.
    'Returns the number of words, or -1 when the line is missing or not a number.

    Function Get_Total() As Integer
        Dim WordsTotal As Integer
        If Integer.TryParse(FileAccess.Datafile.ReadLine(), WordsTotal) Then
            Return WordsTotal
        End If
        Return -1
    End Function

    '========================================
    'Get_Line() Reads the next line of the file.
    'Returns the line, or "ERROR" when none is left.

    Function Get_Line() As String
        Dim FileLine As String = FileAccess.Datafile.ReadLine()
        If FileLine Is Nothing Then
            Return "ERROR"
        End If
        Return FileLine
    End Function

End Module
