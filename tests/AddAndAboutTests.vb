Imports Chinese_Flash_Cards

Public Class AddAndAboutTests

    ''' <summary>
    ''' Fills the three boxes and clicks Add, so the form's own click handler reads and rewrites
    ''' words.txt, just as a user's click would.
    ''' </summary>
    Private Shared Sub AddWord(ByVal Form As Add, ByVal Characters As String, ByVal Pinyin As String, ByVal Meaning As String)
        Form.txtCharacters.Text = Characters
        Form.txtPinyin.Text = Pinyin
        Form.txtMeaning.Text = Meaning
        Form.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddPutsTwoWordsLast()
        UseWords(FiveWords)
        Dim Before As String() = IO.File.ReadAllLines("words.txt")
        Using Form As New Add
            Form.Show()
            AddWord(Form, "六", "liù", "six")
            ' Add empties the boxes only after a word is written, so this proves the first add
            ' finished before the second starts.
            Assert.Equal("", Form.txtCharacters.Text & Form.txtPinyin.Text & Form.txtMeaning.Text)
            AddWord(Form, "七", "qī", "seven")
        End Using
        Dim After As String() = IO.File.ReadAllLines("words.txt")
        ' Each add writes the count one higher, so five words become 7.
        Assert.Equal("7", After(0))
        ' Five words take fifteen lines after the count, and these must come through unchanged;
        ' the new records begin at index 16.
        Assert.Equal(Before.Skip(1), After.Skip(1).Take(15))
        Assert.Equal({"六", "liù", "six", "七", "qī", "seven"}, After.Skip(16))
    End Sub

    ''' <summary>
    ''' A count that is not a number makes Get_Total return -1. A count of 2 with only three record
    ''' lines makes Get_Line return "ERROR" on the fourth read. Either way Add stops before copying
    ''' tmpdata.txt over words.txt.
    ''' </summary>
    <Theory>
    <InlineData("five" & vbLf & "一" & vbLf & "yī" & vbLf & "one" & vbLf)>
    <InlineData("2" & vbLf & "一" & vbLf & "yī" & vbLf & "one" & vbLf)>
    Public Sub AddLeavesABadWordsFileAsItWas(ByVal Words As String)
        UseWords(Words)
        Using Form As New Add
            Form.Show()
            AddWord(Form, "六", "liù", "six")
        End Using
        Assert.Equal(Words, IO.File.ReadAllText("words.txt"))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Using Form As New AboutBox
            Form.Show()
            ' Takes the version from the assembly that holds FlashCards, which is the program's
            ' own.
            Assert.Contains(GetType(FlashCards).Assembly.GetName().Version.ToString(), Form.lblVersion.Text)
        End Using
    End Sub

End Class
