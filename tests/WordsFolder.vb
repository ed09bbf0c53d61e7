''' <summary>
''' Gives a test a folder of its own, with the words.txt it asks for, as the current folder.
''' </summary>
Public Module WordsFolder

    Public ReadOnly FiveWords As String = "5" & vbLf & "一" & vbLf & "yī" & vbLf & "one" & vbLf & "二" & vbLf & "èr" & vbLf & "two" & vbLf &
        "三" & vbLf & "sān" & vbLf & "three" & vbLf & "四" & vbLf & "sì" & vbLf & "four" & vbLf & "五" & vbLf & "wǔ" & vbLf & "five" & vbLf

    Public Sub UseWords(ByVal Words As String)
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        If Words IsNot Nothing Then
            IO.File.WriteAllText("words.txt", Words)
        End If
    End Sub

End Module
