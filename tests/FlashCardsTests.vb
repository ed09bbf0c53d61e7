Imports Chinese_Flash_Cards

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test calls UseWords, which changes the process-wide current folder, so the assembly
''' attribute above turns off parallel runs to stop tests from swapping the folder under each other.
''' </summary>
Public Class FlashCardsTests

    ''' <summary>
    ''' Holds the right pinyin for each character in FiveWords, so a test can tell which choice
    ''' matches the drawn card.
    ''' </summary>
    Private ReadOnly Pinyin As New Dictionary(Of String, String) From {{"一", "yī"}, {"二", "èr"}, {"三", "sān"}, {"四", "sì"}, {"五", "wǔ"}}

    ''' <summary>
    ''' Returns the four answer buttons, always in the same order.
    ''' </summary>
    Private Shared Function Choices(ByVal Form As FlashCards) As RadioButton()
        Return {Form.rbutton1, Form.rbutton2, Form.rbutton3, Form.rbutton4}
    End Function

    ''' <summary>
    ''' If the label does not show one of the five characters, no card was drawn, and the message
    ''' shows what the label holds.
    ''' </summary>
    Private Function DrawnPinyin(ByVal Form As FlashCards) As String
        Assert.True(Pinyin.ContainsKey(Form.lblCharacters.Text), "no card drawn: " & Form.lblCharacters.Text)
        Return Pinyin(Form.lblCharacters.Text)
    End Function

    <Fact>
    Public Sub StartDrawsACard()
        UseWords(FiveWords)
        Using Form As New FlashCards
            Form.Show()
            Form.btnStart.PerformClick()
            Assert.Contains(DrawnPinyin(Form), Choices(Form).Select(Function(Choice) Choice.Text))
            Assert.False(Form.btnStart.Visible)
            Assert.True(Form.btnStop.Visible)
            Assert.True(Form.btnNext.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithThreeWordsLeavesTheFourthChoiceBlank()
        ' Substring(1) drops the leading "5", so the count reads 3 and only the first three words
        ' count, leaving three pinyin for four buttons.
        UseWords("3" & FiveWords.Substring(1))
        Dim Shown As String() = {}
        ' The form lives on a thread of its own, so a draw that never ends fails the test.
        Dim Draw As New Threading.Thread(Sub()
                                             Using Form As New FlashCards
                                                 Form.Show()
                                                 Form.btnStart.PerformClick()
                                                 Shown = Choices(Form).Select(Function(Choice) Choice.Text).OrderBy(Function(Text) Text).ToArray()
                                             End Using
                                         End Sub) With {.IsBackground = True}
        Draw.Start()
        ' Join waits up to 20000 ms and returns False if the thread is still running then.
        Assert.True(Draw.Join(20000), "the draw never ended")
        ' Both sides are sorted, so the order of the buttons does not matter; the blank text sorts
        ' first.
        Assert.Equal({"", "èr", "sān", "yī"}.OrderBy(Function(Text) Text), Shown)
    End Sub

    <Fact>
    Public Sub ChoosingTellsWhetherTheAnswerIsRight()
        UseWords(FiveWords)
        Using Form As New FlashCards
            Form.Show()
            Form.btnStart.PerformClick()
            Dim Right As String = DrawnPinyin(Form)
            ' Clicks the button that shows the right pinyin, then one that does not.
            Choices(Form).First(Function(Choice) Choice.Text = Right).PerformClick()
            Assert.Equal("CORRECT!", Form.txtDisplay.Text)
            Choices(Form).First(Function(Choice) Choice.Text <> Right).PerformClick()
            Assert.Equal("Incorrect, TRY AGAIN!", Form.txtDisplay.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NextDrawsAgainAndStopEndsTheQuiz()
        UseWords(FiveWords)
        Using Form As New FlashCards
            Form.Show()
            Form.btnStart.PerformClick()
            Choices(Form)(0).PerformClick()
            ' Only the file's new words can show once Next draws again.
            IO.File.WriteAllText("words.txt", FiveWords.Replace("一", "六").Replace("二", "六").Replace("三", "六").Replace("四", "六").Replace("五", "六"))
            Form.btnNext.PerformClick()
            ' Next clears the verdict back to a single space.
            Assert.Equal(" ", Form.txtDisplay.Text)
            Assert.Equal("六", Form.lblCharacters.Text)

            Choices(Form)(0).PerformClick()
            Form.btnStop.PerformClick()
            Assert.True(Form.btnStart.Visible)
            Assert.False(Form.btnStop.Visible)
            Assert.False(Form.btnNext.Enabled)
            ' Stop also clears the verdict to a single space.
            Assert.Equal(" ", Form.txtDisplay.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The Nothing case writes no words.txt at all. The "five" case has a count that is not a
    ''' number, and the "1" case has only the first of a record's three lines. In each case, after
    ''' Start the label and the buttons must still show their starting texts.
    ''' </summary>
    <Theory>
    <InlineData(Nothing)>
    <InlineData("five" & vbLf & "一" & vbLf & "yī" & vbLf & "one" & vbLf)>
    <InlineData("1" & vbLf & "一" & vbLf)>
    Public Sub ABadWordsFileDrawsNoCard(ByVal Words As String)
        UseWords(Words)
        Using Form As New FlashCards
            Form.Show()
            Form.btnStart.PerformClick()
            Assert.Equal("中文", Form.lblCharacters.Text)
            Assert.All(Choices(Form), Sub(Choice) Assert.Equal("Answer", Choice.Text))
        End Using
    End Sub

    <Fact>
    Public Sub TheFourChoicesAlwaysDiffer()
        UseWords(FiveWords)
        Using Form As New FlashCards
            Form.Show()
            Form.btnStart.PerformClick()
            ' Forty draws from five words; each one must show four different texts, one of them
            ' the right pinyin.
            For Draw As Integer = 1 To 40
                Dim Shown = Choices(Form).Select(Function(Choice) Choice.Text).ToList()
                Assert.Equal(4, Shown.Distinct().Count())
                Assert.Contains(DrawnPinyin(Form), Shown)
                Form.btnNext.PerformClick()
            Next
        End Using
    End Sub

End Class
