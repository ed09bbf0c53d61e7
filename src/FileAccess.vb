''' <summary>
''' Holds the one reader that the program reads its data file through.
''' </summary>
Module FileAccess

    'The open data file; an empty reader until a file is opened.
    Public Datafile As IO.StreamReader = IO.StreamReader.Null

    '========================================
    'Open_file() Opens the named file into Datafile.
    '   (string FileName)
    'Returns whether the file could be opened.

    Function Open_file(ByVal FileName As String) As Boolean
        Try
            Datafile = New IO.StreamReader(FileName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '========================================
    'Close_file() Closes Datafile.
    'Returns nothing

    Sub Close_file()
        Datafile.Close()
    End Sub

End Module
