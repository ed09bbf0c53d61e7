''' <summary>
''' Adds a word to words.txt: writes tmpdata.txt with the count one higher, every record as it was
''' and the new word last, then copies it over words.txt.
''' </summary>
Public Class Add

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim WordsTotal As Integer = 0
        Dim WordLine As String = ""
        Dim DataFileOpen As Boolean

        DataFileOpen = FileAccess.Open_file("words.txt")
        If DataFileOpen = False Then
            Exit Sub
        End If

        'Get the total number of words from the data file
        WordsTotal = FC_Functions.Get_Total()
        If WordsTotal = -1 Then
            FileAccess.Close_file()
            Exit Sub
        End If

        Dim TmpFile As New IO.StreamWriter("tmpdata.txt")
        TmpFile.WriteLine(WordsTotal + 1)

        'Copy every existing record, three lines a word; a file that ends inside a record is left as it was.
        For Line As Integer = 1 To WordsTotal * 3
            WordLine = FC_Functions.Get_Line()
            If WordLine = "ERROR" Then
                TmpFile.Close()
                FileAccess.Close_file()
                Exit Sub
            End If
            TmpFile.WriteLine(WordLine)
        Next
        FileAccess.Close_file()

        'The new word goes last.
        TmpFile.WriteLine(txtCharacters.Text)
        TmpFile.WriteLine(txtPinyin.Text)
        TmpFile.WriteLine(txtMeaning.Text)
        TmpFile.Close()

        IO.File.Copy("tmpdata.txt", "words.txt", True)

        'Empty the boxes for the next word.
        txtCharacters.Text = ""
        txtPinyin.Text = ""
        txtMeaning.Text = ""
        txtCharacters.Focus()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
