''' <summary>
''' Shows one record from words.txt at a time. The file starts with the word count, then has three
''' lines per word: character, pinyin and meaning. The drawn word's pinyin goes on one of four
''' buttons, and other words' pinyin goes on the rest.
''' </summary>
Public Class FlashCards

    'Random Numbers used for the Radio Buttons
    Dim RandomRadioNum As New Random

    'Random numbers used for the Word Chosen.
    Dim RandomWordNum As New Random

    'Characterbox holds the 2 or 3 digit character
    Dim RandomCharacter As String = ""

    'Pinyin holds the characters spelling
    Dim CharacterPinyin As String = ""

    'Meaning Holds the meaning(word)
    Dim CharacterMeaning As String = ""


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' The buttons start hidden in the designer and are shown only once a quiz starts.
        rbutton1.Visible = True
        rbutton2.Visible = True
        rbutton3.Visible = True
        rbutton4.Visible = True
        Call RandomRightAnswer()
    End Sub

    '========================================
    'RandomRightAnswer() Randomly picks a word to display out of the File.
    '   Calls - RightAnswerRadio() - WrongAnswersRadio()
    'Returns nothing

    Sub RandomRightAnswer()

        ' These run before the file is opened, so they take effect even if no card can be drawn.
        btnNext.Enabled = True          'Allows next to be clicked
        btnStart.Visible = False        'Hide Start Button
        btnStop.Visible = True          'Allow the User to Stop the Flash

        Dim WordLine As Double
        Dim WordsTotal As Integer = 0

        ' Kept so the wrong answers can skip this record.
        Dim Word_File_Line As Double = 0 'Holds the FileLine for the Right Answer
        Dim AnswerReturnFromRightAnswerRadio As Integer = 0

        Dim DataFileOpen As Boolean

        '=========== Get which Line Current Character is in. ==========

        DataFileOpen = FileAccess.Open_file("words.txt")
        If DataFileOpen = False Then
            Exit Sub
        Else
            'Get the total number of words from the data file
            WordsTotal = FC_Functions.Get_Total()

            ' -1 from Get_Total ends the draw with no card shown.
            If WordsTotal = -1 Then
                FileAccess.Datafile.Close()
                Exit Sub
            Else
                'Word Randomly Chosen
                Word_File_Line = RandomWordNum.Next(1, (WordsTotal + 1))

                'Uncheck all radio buttons before each run.
                rbutton1.Checked = False
                rbutton2.Checked = False
                rbutton3.Checked = False
                rbutton4.Checked = False

                ' Records are read in order from the top, and after the loop the three fields hold
                ' record Word_File_Line. For record 3, nine lines are read after the count.
                For WordLine = 1 To Word_File_Line
                    RandomCharacter = FC_Functions.Get_Line()
                    CharacterPinyin = FC_Functions.Get_Line()
                    CharacterMeaning = FC_Functions.Get_Line()
                    ' A record whose character or pinyin reads "ERROR" ends the draw; the meaning
                    ' line is not checked.
                    If RandomCharacter = "ERROR" Or CharacterPinyin = "ERROR" Then
                        FileAccess.Datafile.Close()
                        Exit Sub
                    End If
                Next
            End If
        End If

        'Close the datafile
        FileAccess.Datafile.Close()
        'Call Right Answer Radio to get the answer line from a radio button.
        AnswerReturnFromRightAnswerRadio = RightAnswerRadio(RandomCharacter, CharacterPinyin, WordsTotal)

        '=========== Make Sure Each Wrong Answer is not the same as the right answer ==========
        ' Call WrongAnswersRadio to display the wrong answers.
        Call WrongAnswersRadio(AnswerReturnFromRightAnswerRadio, Word_File_Line)
    End Sub

    '========================================
    'btnStop_Click() Hides/Unhides the buttons when stopped
    'Returns nothing

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        FileAccess.Datafile.Close()
        btnStop.Visible = False
        btnStart.Visible = True
        btnNext.Enabled = False

        rbutton1.Checked = False
        rbutton2.Checked = False
        rbutton3.Checked = False
        rbutton4.Checked = False

        ' A single space, not an empty string.
        txtDisplay.Text = " "

    End Sub

    '========================================
    'RightAnswerRadio() Random Chooses which radio button will hold the right answer.
    '   (string RandomWordText, string CharacterPinyin, double TotalWords)
    'Returns Which radio button was randomly selected.

    Function RightAnswerRadio(ByVal RandomWordText As String, ByVal CharacterPinyin As String, ByVal TotalWords As Double) As Integer

        Dim RandomRadio As Integer = 0

        'Randomly selects which radio button shows the right answer.
        RandomRadio = RandomRadioNum.Next(0, 4)

        'Displays the right answer on whatever radio button.
        Call DisplayPinyin(RandomRadio, CharacterPinyin)

        'Displays the random word.
        lblCharacters.Text = RandomWordText

        'Returns which radio button was randomly selected to hold the right answer.
        Return RandomRadio
    End Function

    '========================================
    'WrongAnswersRadio() Random Chooses which radio button will hold the wrong answers.
    '   (int RandomRadio, double RightAnswerFileLine)
    'Returns nothing

    Sub WrongAnswersRadio(ByVal RandomRadio As Integer, ByVal RightAnswerFileLine As Double)

        ' Record numbers already used on buttons, passed to DisplayRandomAnswer so it skips them.
        ' -1 marks an empty slot and never matches a record, since picks run from 1 to the word
        ' count.
        Dim RandomRadioFilePick(2) As Integer 'Holds the random Line from the File, created to NOT reuse same lines.
        Dim RandomAnswerHolder(2) As Integer 'Holds the radio buttons of the 1, 2 or 3rd random answers.
        ' Indexed by button number 0 to 3. The right answer's button is flagged before any wrong
        ' one is placed.
        Dim WhichRadioUsedAlready(4) As Boolean 'holds values of radio buttons that are used in a loop.
        Dim WrongAnswerLooper As Integer 'used to hold looper size
        Dim WrongAnswerDisplayed As Boolean ' set once the wrong answer is displayed

        WrongAnswerDisplayed = False

        'populates array to make sure no duplicate answers are entered
        RandomRadioFilePick(0) = -1
        RandomRadioFilePick(1) = -1
        RandomRadioFilePick(2) = -1

        WhichRadioUsedAlready(RandomRadio) = True 'Right Answer Already used.

        'First Wrong Answer
        RandomAnswerHolder(0) = RandomRadioNum.Next(0, 4)
        ' Redraws until a button other than the right answer's comes up.
        Do
            RandomAnswerHolder(0) = RandomRadioNum.Next(0, 4)
            If RandomAnswerHolder(0) <> RandomRadio Then
                WhichRadioUsedAlready(RandomAnswerHolder(0)) = True
                RandomRadioFilePick(0) = DisplayRandomAnswer(RandomAnswerHolder(0), RandomRadioFilePick, RightAnswerFileLine)
                ' -1 means the file did not open or a record read as "ERROR"; the remaining
                ' buttons keep their old text.
                If RandomRadioFilePick(0) = -1 Then
                    Exit Sub
                End If
                WrongAnswerDisplayed = True
            End If
        Loop Until WrongAnswerDisplayed = True
        WrongAnswerDisplayed = False

        'Second Wrong Answer
        RandomAnswerHolder(1) = RandomRadioNum.Next(0, 4)
        ' The second wrong button must differ from both the right answer's button and the first
        ' wrong one's.
        Do
            RandomAnswerHolder(1) = RandomRadioNum.Next(0, 4)
            If RandomAnswerHolder(1) <> RandomRadio And RandomAnswerHolder(1) <> RandomAnswerHolder(0) Then
                WhichRadioUsedAlready(RandomAnswerHolder(1)) = True
                RandomRadioFilePick(1) = DisplayRandomAnswer(RandomAnswerHolder(1), RandomRadioFilePick, RightAnswerFileLine)
                If RandomRadioFilePick(1) = -1 Then
                    Exit Sub
                End If
                WrongAnswerDisplayed = True
            End If
        Loop Until WrongAnswerDisplayed = True
        WrongAnswerDisplayed = False

        'Third Wrong Answer
        For WrongAnswerLooper = 0 To 3
            If WhichRadioUsedAlready(WrongAnswerLooper) = False Then
                RandomAnswerHolder(2) = WrongAnswerLooper
                RandomRadioFilePick(2) = DisplayRandomAnswer(RandomAnswerHolder(2), RandomRadioFilePick, RightAnswerFileLine)
                If RandomRadioFilePick(2) = -1 Then
                    Exit Sub
                End If
            End If
        Next

    End Sub

    '========================================
    'DisplayRandomAnswer() Displays a Wrong Random answer on a Radio Button, after making sure it is not the same answer as the correct one.
    '   (RadioButton, RandomRadioFileLine, RightAnswerFileLine)
    'Returns Which number the wrong answer is that was randomly chosen.

    Function DisplayRandomAnswer(ByVal RadioButton As Double, ByVal RandomRadioFileLine() As Integer, ByVal RightAnswerFileLine As Double) As Integer

        Dim WordsTotal As Integer = 0
        Dim PinyinDisplayed As Boolean = False
        Dim RandomRadioPickHolder As Integer = 0
        Dim WrongWord As String = ""
        Dim WrongPinyin As String = ""

        Dim DataFileOpen As Boolean

        DataFileOpen = FileAccess.Open_file("words.txt")
        If DataFileOpen = False Then
            ' -1 tells the caller the file could not be opened.
            RandomRadioPickHolder = -1 'File Not Opened
            Return (RandomRadioPickHolder)
        Else
            'Get Total Words from the file
            WordsTotal = CInt(FileAccess.Datafile.ReadLine())

            ' Every pick must differ from the right answer's record and from the picks already
            ' stored, which fill the slots from the first. When those take every record, as with
            ' fewer than four words, no pick can be found: the button is left blank and 0 returned.
            If WordsTotal <= Array.IndexOf(RandomRadioFileLine, -1) + 1 Then
                Call DisplayPinyin(RadioButton, "")
                PinyinDisplayed = True
            End If
            Do Until PinyinDisplayed = True

                'Which Answer is randonly chosen
                RandomRadioPickHolder = RandomWordNum.Next(1, (WordsTotal + 1))

                'move to that place in the file to display the pinyin.
                'make sure line where pinyin is not same as current word displayed
                'make sure line where pinyin is not same as lines used on other radio buttons.

                If RandomRadioPickHolder <> RightAnswerFileLine And Not RandomRadioPickHolder = RandomRadioFileLine(0) And Not RandomRadioPickHolder = RandomRadioFileLine(1) And Not RandomRadioPickHolder = RandomRadioFileLine(2) Then

                    ' The file is reopened on each call, so reading starts just after the count
                    ' line. Reading records 1 to the pick leaves that record's lines in the
                    ' variables; for a pick of 5, fifteen lines are read.
                    For WordLine As Double = 1 To RandomRadioPickHolder
                        WrongWord = FC_Functions.Get_Line()
                        WrongPinyin = FC_Functions.Get_Line()
                        ' The third line goes into the form's CharacterMeaning field, so after
                        ' this call it holds the last wrong word's meaning.
                        CharacterMeaning = FC_Functions.Get_Line()
                        If WrongWord = "ERROR" Or WrongPinyin = "ERROR" Then
                            RandomRadioPickHolder = -1 'Bad word Meaning
                            FileAccess.Datafile.Close()
                            Return (RandomRadioPickHolder)
                        End If
                    Next

                    Call DisplayPinyin(RadioButton, WrongPinyin)
                    PinyinDisplayed = True
                End If
            Loop
        End If
        FileAccess.Datafile.Close()
        Return (RandomRadioPickHolder)
    End Function

    '========================================
    'DisplayPinyin() Displays the pinyin on the RandomSelected Radio button
    '   (double RadioButton, string Pinyin)
    'Returns nothing

    Sub DisplayPinyin(ByVal RadioButton As Double, ByVal Pinyin As String)
        'Displays the random word's pinyin on which ever radio it is passed to be displayed on.
        Select Case RadioButton
            ' Numbers 0 to 3 map to rbutton1 to rbutton4; any other number changes no button.
            Case 0
                rbutton1.Text = Pinyin
            Case 1
                rbutton2.Text = Pinyin
            Case 2
                rbutton3.Text = Pinyin
            Case 3
                rbutton4.Text = Pinyin
        End Select

    End Sub


    '========================================
    'Form Events
    '========================================

    Private Sub FlashCards_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub


    Private Sub FlashCards_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    '========================================
    'GUI Events
    '========================================

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        ' Quit Button
        End
    End Sub


    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Next Button
        txtDisplay.Text = " "
        ' The result text is cleared before the next card is drawn.
        Call RandomRightAnswer()

    End Sub

    Private Sub rbutton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbutton1.Click

        'Display if answer is correct or in correct on radio button 1.
        If CharacterPinyin = rbutton1.Text Then
            txtDisplay.Text = "CORRECT!"
        Else
            txtDisplay.Text = "Incorrect, TRY AGAIN!"
        End If

    End Sub

    Private Sub rbutton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbutton2.Click

        'Display if answer is correct or in correct on radio button 2.
        If CharacterPinyin = rbutton2.Text Then
            txtDisplay.Text = "CORRECT!"
        Else
            txtDisplay.Text = "Incorrect, TRY AGAIN!"
        End If

    End Sub

    Private Sub rbutton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbutton3.Click

        'Display if answer is correct or in correct on radio button 3.
        If CharacterPinyin = rbutton3.Text Then
            txtDisplay.Text = "CORRECT!"
        Else
            txtDisplay.Text = "Incorrect, TRY AGAIN!"
        End If

    End Sub

    Private Sub rbutton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbutton4.Click

        'Display if answer is correct or in correct on radio button 4
        If CharacterPinyin = rbutton4.Text Then
            txtDisplay.Text = "CORRECT!"
        Else
            txtDisplay.Text = "Incorrect, TRY AGAIN!"
        End If

    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AddMoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMoreToolStripMenuItem.Click
        ' Any exception from Close_file is ignored so the Add dialog still opens.
        Try
            FileAccess.Close_file()
        Catch ex As Exception

        End Try
        My.Forms.Add.ShowDialog()

    End Sub

    Private Sub AddMoreToolStripMenuItem_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddMoreToolStripMenuItem.VisibleChanged
        ' Tests the form's visibility, not the menu item's.
        If Me.Visible = True Then
            If IO.File.Exists("tmpdata.txt") Then
                IO.File.Delete("tmpdata.txt")
            End If
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.AboutBox.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Opens the page through the shell in the default browser.
        Process.Start("http://forums.example")
    End Sub
End Class
