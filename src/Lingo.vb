''' <summary>
''' Runs a solitaire word-guessing game tied to a 5×5 bingo card. A typed guess goes through
''' btn_enter_Click, which checks its length for the current Stadium (1 to 3 for 5 to 7 letters) and
''' hands it to LingoMod. A solved word adds WordScore and lets the player draw one ball from
''' Ballenbak; a wrong one uses a row, and after six wrong rows the stored guesses and the answer
''' are replayed on the board. CheckWoord marks each letter Goed, Misplaatst or Fout in WoordArray,
''' and PrintResultaat paints that row, moving lbl_letterN labels from the graphics form onto the
''' board; HerstelLetterParent puts them back. The flags WaitingToPickBall, ProcessingAnswer and
''' WantedAction decide whether Enter, the ball bin or Continue acts next, and the high score and
''' word language are kept in My.Settings.
''' </summary>
Public Class Lingo

    Private Sub txt_woord_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_woord.KeyPress
        ' Replacing KeyChar changes the character the text box receives, so every typed letter is
        ' stored upper case.
        e.KeyChar = UCase(e.KeyChar)
    End Sub

    Private Sub txt_woord_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_woord.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter goes through the same handler as a click, so all of btn_enter_Click's gates
            ' apply to it as well.
            btn_enter.PerformClick()
        End If
    End Sub

    Private Sub btn_enter_Click(sender As Object, e As EventArgs) Handles btn_enter.Click

        ' Answers are ignored while a ball must be drawn, while a row is still being painted, or
        ' while Continue is awaited. PrintResultaat pumps messages with DoEvents, so without
        ' ProcessingAnswer a second Enter could start scoring in the middle of a row.
        If Not WaitingToPickBall AndAlso Not ProcessingAnswer AndAlso WantedAction <> "NewTry" AndAlso WantedAction <> "NextLevel" Then

            ' The required length is Stadium + 4. A wrong length exits before any state changes,
            ' so no row is used up. A Stadium outside 1 to 3 skips the check.
            Select Case Stadium

                Case 1
                    If Len(txt_woord.Text) <> 5 Then
                        ' The style flags combine to OKCancel with the exclamation icon, because
                        ' Critical (16) Or Question (32) gives 48. The button pressed is not read.
                        MsgBox("Answer must consists of 5 letters", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Lingo says:")
                        txt_woord.Focus()
                        Exit Sub
                    End If
                Case 2
                    If Len(txt_woord.Text) <> 6 Then
                        MsgBox("Answer must consists of 6 letters", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Lingo says:")
                        txt_woord.Focus()
                        Exit Sub
                    End If
                Case 3
                    If Len(txt_woord.Text) <> 7 Then
                        MsgBox("Answer must consists of 7 letters", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Lingo says:")
                        txt_woord.Focus()
                        Exit Sub
                    End If
            End Select

            ' This is set before scoring and cleared again on both exits below, the solved one and
            ' the wrong one.
            ProcessingAnswer = True

            LingoMod.CheckWoord()

            ' A True result means the word was guessed. The WordScore that remains is what the
            ' player earns, for example 15 after two wrong rows.
            If LingoMod.PrintResultaat() Then
                'bingo.
                Score += WordScore
                txt_score.Text = Score.ToString
                setHighScore()
                ' From here on btn_enter is blocked and pb_ballenbak_Click will accept exactly one
                ' draw.
                WaitingToPickBall = True
                pb_ballenbak.Enabled = True
                pb_ballenbak.Cursor = Cursors.Hand

                MeldStatus("Word is Correct! Please Pick a Ball")
                ToolTip.SetToolTip(pb_ballenbak, "Click to Pick a Ball")

                txt_woord.Text = ""
                ' Me.Location and Cursor.Position are both in screen coordinates, so the pointer
                ' lands at the same spot on the form wherever the window has been moved.
                Cursor.Position = New Point(Me.Location.X + 600, Me.Location.Y + 380)

                ProcessingAnswer = False
                Exit Sub
            End If

            ' CurrentRij counts the wrong answers for the current word. The Else branch below
            ' keeps the word in play until the count reaches 6.
            CurrentRij += 1

            If CurrentRij = 6 Then

                ' in this case six wrong answers are consumed. six rows.

                CurrenLetter = 1

                ' The labels must be back in graphics.Controls before the replay, because
                ' PrintResultaat looks each one up there by name.
                HerstelLetterParent()

                ' Redrawing the empty board for the stage's width also resets txt_woord.MaxLength.
                Select Case Stadium

                    Case 1
                        Setup5Woorden()
                    Case 2
                        Setup6Woorden()
                    Case 3
                        Setup7Woorden()
                End Select

                ' print all guesses on game screen..

                CurrentRij = 0
                ' Guesses(0) to Guesses(3) are replayed into rows 1 to 4, with CurrentRij raised
                ' before each print. CheckWoord must run again for every row because
                ' PrintResultaat clears WoordArray when it finishes. CurrenLetter keeps counting
                ' across rows, so on a 5-letter board row 1 uses lbl_letter2 to 6 and row 2 uses
                ' lbl_letter7 to 11.
                For i As Integer = 0 To 3

                    CurrentRij += 1

                    CheckWoord(Guesses(i))
                    PrintResultaat(Guesses(i))

                    ' This lets the board repaint between replayed rows.
                    Application.DoEvents()
                Next

                '  the next print repesents the actual answer..

                CurrentRij = 5

                ' Checking the answer against itself marks every letter Goed, so row 5 shows the
                ' whole word on red tiles.
                CheckWoord(LingoWoord)
                PrintResultaat(LingoWoord)

                ProcessingAnswer = False
                ' NewTry blocks btn_enter until btn_continue_Click deals a new word at the same
                ' stage.
                WantedAction = "NewTry"

                MeldStatus("Please Press 'Continue..'")

                ' No ball is drawn for a lost word, so the next word starts again at full value.
                WordScore = 25

                btn_continue.Visible = True
                btn_continue.Focus()

            Else
                ' Each wrong row costs 5, giving 25, 20, 15, 10, 5 and 0. The floor keeps a late
                ' solve from subtracting from Score.
                WordScore -= 5
                If WordScore < 0 Then
                    WordScore = 0
                End If
                txt_woord.Text = ""
                txt_woord.Focus()
                ProcessingAnswer = False
                MeldStatus("Incorrect, try again")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Paints every letter cell dark blue in columns A and G and blue in columns B to F, which is
    ''' the 5-letter board. The wider boards start from this and recolour A and G. Cells are found
    ''' by name as pb_ followed by the column letter and the row 1 to 5.
    ''' </summary>
    Private Sub InitBoard()

        Dim imageKey As Integer = 65 'ascii letter code

        ' A range of 1 To 5 Step 5 runs once, so this loop paints only column A (code 65). The
        ' next loop runs five times over B to F (66 to 70), and the last runs once for G (71).
        For index As Integer = 1 To 5 Step 5
            For i As Integer = 1 To 5
                TryCast(Me.Controls("pb_" & Chr(imageKey) & i.ToString), PictureBox).Image = graphics.pb_dark_blue.Image
            Next
            imageKey = imageKey + 1
        Next

        imageKey = 66
        For index As Integer = 1 To 5 Step 1
            For i As Integer = 1 To 5
                TryCast(Me.Controls("pb_" & Chr(imageKey) & i.ToString), PictureBox).Image = graphics.pb_blue_gradient.Image
            Next
            imageKey = imageKey + 1
        Next

        imageKey = 71
        For index As Integer = 1 To 5 Step 5
            For i As Integer = 1 To 5
                TryCast(Me.Controls("pb_" & Chr(imageKey) & i.ToString), PictureBox).Image = graphics.pb_dark_blue.Image
            Next
            imageKey = imageKey + 1
        Next

    End Sub


    ''' <summary>
    ''' Gives every cell of a board column (A to G) the blue tile of a letter column.
    ''' </summary>
    Private Sub KleurKolom(kolom As String)
        For i As Integer = 1 To 5
            TryCast(Me.Controls("pb_" & kolom & i.ToString), PictureBox).Image = graphics.pb_blue_gradient.Image
        Next
    End Sub

    ' The board for 5, 6 or 7 letters: B–F, B–G or A–G blue, the other columns dark. MaxLength
    ' follows, or the designer's 5 would refuse every longer answer.
    Private Sub Setup5Woorden()
        InitBoard()
        txt_woord.MaxLength = 5
    End Sub

    Private Sub Setup6Woorden()
        InitBoard()
        KleurKolom("G")
        txt_woord.MaxLength = 6
    End Sub

    Private Sub Setup7Woorden()
        ' Setup6Woorden sets MaxLength to 6 first, and the line below must come after it to raise
        ' the limit to 7.
        Setup6Woorden()
        KleurKolom("A")
        txt_woord.MaxLength = 7
    End Sub

    ''' <summary>
    ''' The first letter goes in column B for 5 and 6 letters and in column A for 7, the same first
    ''' column that PrintResultaat picks from LingoWoord's length.
    ''' </summary>
    Private Sub New5Woord()
        Setup5Woorden()
        NieuwWoord("B")
    End Sub

    Private Sub New6Woord()
        Setup6Woorden()
        NieuwWoord("B")
    End Sub

    Private Sub New7Woord()
        Setup7Woorden()
        NieuwWoord("A")
    End Sub

    ''' <summary>
    ''' Picks a random word of the current list into LingoWoord and gives its first letter on the
    ''' first cell of row 1, as PrintResultaat shows a Goed letter, with lbl_letter1 (CurrenLetter
    ''' starts at 1, so the rows begin at lbl_letter2). It shows until row 1 is printed.
    ''' </summary>
    Private Sub NieuwWoord(kolom As String)
        ' Randomize reseeds Rnd from the system timer, so each word choice differs between runs.
        Randomize()
        ' Rnd returns a value in [0, 1), so the index always lies in 0 to Length - 1; with 1000
        ' words and Rnd at 0.4567 it is Floor(456.7) = 456. CurrentWordArray must not be empty.
        LingoWoord = CurrentWordArray(CInt(Math.Floor(CurrentWordArray.Length * Rnd())))

        Dim pb As PictureBox = TryCast(Me.Controls("pb_" & kolom & "1"), PictureBox)
        pb.Image = graphics.pb_red_gradient.Image
        ToonLetter(graphics.lbl_letter1, pb, LingoWoord.Substring(0, 1))
    End Sub

    ''' <summary>
    ''' Shows letter with lbl on the board cell pb.
    ''' </summary>
    Private Sub ToonLetter(lbl As Label, pb As PictureBox, letter As String)
        lbl.Text = letter

        If letter = "I" Then
            lbl.TextAlign = ContentAlignment.TopCenter
        End If

        ' Setting Parent moves the label out of graphics.Controls and into the PictureBox, so the
        ' location (0, 0) is the cell's own corner. HerstelLetterParent reverses this move.
        lbl.Parent = pb
        lbl.Location = New Point(0, 0)
        lbl.Visible = True
        lbl.BringToFront()
    End Sub

    ''' <summary>
    ''' Puts every letter label that was moved onto the board back on the graphics form, hidden, so
    ''' that PrintResultaat finds it in graphics.Controls again.
    ''' </summary>
    Private Sub HerstelLetterParent()
        For Each pb As PictureBox In Me.Controls.OfType(Of PictureBox)()
            ' ToList takes a snapshot first, because setting Parent removes the label from
            ' pb.Controls while the loop is still running.
            For Each lbl As Label In pb.Controls.OfType(Of Label)().ToList()
                lbl.Visible = False
                lbl.Parent = graphics
            Next
        Next
    End Sub

    Private Sub MeldStatus(text As String)
        ' The status item is looked up by its key, status, in lbl_status's item collection.
        lbl_status.Items("status").Text = text
    End Sub

    Private Sub LeegStatus()
        MeldStatus("")
    End Sub

    Private Sub SetStageTitle()
        ' For example, Stadium 2 gives "Stage 2: 6 letter words".
        lbl_stage_title.Text = "Stage " & Stadium.ToString & ": " & (Stadium + 4).ToString & " letter words"
    End Sub

    ''' <summary>
    ''' CurrentCulture from the Culture setting, shown in cmb_culture and pb_flag.
    ''' </summary>
    Private Sub InitCulture()
        CurrentCulture = My.Settings.Culture
        ' Any stored value other than nl, including an empty one, falls back to English.
        If CurrentCulture = "nl" Then
            cmb_culture.SelectedItem = "Dutch Words"
            pb_flag.Image = graphics.pb_nl.Image
        Else
            cmb_culture.SelectedItem = "English Words"
            pb_flag.Image = graphics.pb_en.Image
        End If
    End Sub

    ''' <summary>
    ''' Deals a new card: 25 different balls from ListEven or ListUnEven, chosen at random, on
    ''' pb_lingo0 to pb_lingo24 and in LingoArray. Eight cells are marked at once; the balls of the
    ''' other 17 go into Ballenbak.
    ''' </summary>
    Private Sub VulLingoScreen()
        Randomize()

        ' A coin flip picks which of the two ball image lists the card is dealt from.
        Dim lijst As ImageList = If(Rnd() < 0.5, ListEven, ListUnEven)
        Dim ballen As List(Of String) = lijst.Images.Keys.Cast(Of String)().ToList()
        Dim cellen As New List(Of Integer)
        Dim k As Integer

        For i As Integer = 0 To 24
            ' Drawing without replacement: k is in 0 to Count - 1, and the RemoveAt below makes
            ' the 25 balls distinct. This needs at least 25 images in the chosen list.
            k = CInt(Math.Floor(ballen.Count * Rnd()))
            LingoArray(i).pb_name = "pb_lingo" & i.ToString
            LingoArray(i).ball_name = ballen(k)
            LingoArray(i).IsGeel = False
            TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox).Image = lijst.Images(ballen(k))
            ballen.RemoveAt(k)
            cellen.Add(i)
        Next

        ' Each chosen cell number is removed from cellen, so the eight marked cells are distinct
        ' and cellen ends up holding the 17 unmarked cells.
        For n As Integer = 1 To 8
            k = cellen(CInt(Math.Floor(cellen.Count * Rnd())))
            LingoArray(k).IsGeel = True
            TryCast(Me.Controls(LingoArray(k).pb_name), PictureBox).Image = graphics.pb_bal_geel40.Image
            ' cellen holds Integers, so Remove(k) takes out the value k and not the item at index
            ' k.
            cellen.Remove(k)
        Next

        ' The bin starts with exactly the 17 unmarked balls, matching the pb_ballenbak17 image.
        ' PickAnyBall later chooses the image by Ballenbak.Length in the same way.
        Ballenbak = cellen.Select(Function(c) LingoArray(c)).ToArray()
        pb_ballenbak.Image = graphics.pb_ballenbak17.Image
    End Sub

    Private Sub Lingo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' While this flag is set, cmb_culture_SelectedIndexChanged does nothing, so InitCulture
        ' can set SelectedItem without saving the setting back.
        FormIstarting = True

        InitBoard()

        InitCulture()
        SetCurrentWordArray()

        ' The high score is stored as a string setting and shown as it is.
        txt_high_score.Text = My.Settings.High_Score
        txt_score.Text = "0"

        FormIstarting = False
    End Sub

    Private Sub btn_start_Click(sender As Object, e As EventArgs) Handles btn_start.Click

        Dim msgWaarde As MsgBoxResult

        If GameInSession Then
            ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, which is YesNoCancel, so the box
            ' offers Yes, No and Cancel. That is why No is tested; Yes falls through and restarts
            ' the game.
            msgWaarde = MsgBox("Break off current game and start a new one?", MsgBoxStyle.Question Or MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore, "Lingo Asks:")
            Select Case msgWaarde
                Case MsgBoxResult.Cancel
                    MeldStatus("Game continues")
                    Exit Sub
                Case MsgBoxResult.No
                    MeldStatus("Game continues")
                    Exit Sub
            End Select
        End If

        ' This runs before Score is zeroed, so a game that is broken off can still set the high
        ' score.
        setHighScore()

        InitBoard()
        ' A fresh card is dealt, which marks eight cells and refills Ballenbak.
        VulLingoScreen()

        lst_guesses.Items.Clear()


        Score = 0
        txt_score.Text = Score.ToString
        WordScore = 25
        LingoScore = 100

        Stadium = 1
        SetStageTitle()
        ' Labels left on the board from the last game go back to the graphics form before any new
        ' letter is shown.
        HerstelLetterParent()
        SetCurrentWordArray()

        CurrenLetter = 1
        CurrentRij = 0

        btn_enter.Enabled = True
        txt_woord.Enabled = True
        txt_woord.Focus()

        ' This is called after CurrenLetter is reset to 1, so the first letter uses lbl_letter1
        ' and the rows start at lbl_letter2.
        New5Woord()
        GameInSession = True
        WaitingToPickBall = False
        ProcessingAnswer = False
        WantedAction = ""
    End Sub

    ''' <summary>
    ''' Grades a guess against LingoWoord in three passes. Exact matches are claimed first, then the
    ''' remaining letters are searched in what is left of the working copy, and whatever is still
    ''' unchecked becomes Fout. This order keeps a letter that appears twice in the guess but once
    ''' in the answer from being marked Misplaatst twice.
    ''' </summary>
    Friend Sub CheckWoord(Guess As String)

        ' check the word that is in Guess...

        Dim intLengte As Integer
        Dim Lingo As String
        Dim i As Integer
        Dim strLetter As String
        Dim intIndex As Integer

        ' The loops use the guess's length, and Lingo.Substring(i, 1) needs Guess to be no longer
        ' than LingoWoord. The length check in btn_enter_Click ensures this.
        intLengte = Len(Guess)

        ' set all status to unchecked & fill array with gusssed word

        Lingo = LingoWoord

        ResetWoordArray()

        For i = 0 To intLengte - 1

            WoordArray(i).Letter = Guess.Substring(i, 1)

        Next

        '  First step: Find the correct letters with correct position..

        For i = 0 To intLengte - 1

            strLetter = Lingo.Substring(i, 1)

            If strLetter = WoordArray(i).Letter Then

                ' set to checked to prevent dubbel leters ending up as 'misplaatst'
                '     and set to sstatus 'Goed'
                ' replace the letter in Lingo so it won't be used again.
                WoordArray(i).Checked = True
                WoordArray(i).Status = "Goed"
                ' VervangLetter receives a 1-based position, hence i + 1. Lingo is replaced by its
                ' result, so later passes see the changed copy.
                Lingo = VervangLetter(i + 1, Lingo)
            End If

        Next

        '  Loop back and see if there array entries that are NOT checked. 
        ' no check for incorrect letters in incorrect position versus the poor 
        ' even excistence of any letters... (for the moment)

        For i = 0 To intLengte - 1

            If Not WoordArray(i).Checked Then
                ' InStr returns the 1-based position of the first occurrence in what is left of
                ' Lingo, or 0 if the letter is absent. That position goes straight to
                ' VervangLetter below.
                intIndex = InStr(Lingo, WoordArray(i).Letter)
                If intIndex <> 0 Then
                    ' letter is misplaced.
                    WoordArray(i).Checked = True
                    WoordArray(i).Status = "Misplaatst"
                    Lingo = VervangLetter(intIndex, Lingo)
                End If

            End If

        Next

        ' now determine all incorrect letters remaining..

        For i = 0 To intLengte - 1

            If Not WoordArray(i).Checked Then

                WoordArray(i).Checked = True
                WoordArray(i).Status = "Fout"

            End If

        Next

    End Sub


    ''' <summary>
    ''' Paints one board row, chosen by CurrentRij, from WoordArray's statuses: red tile and letter
    ''' for Goed, yellow tile and letter for Misplaatst, and a blue tile without a letter for Fout.
    ''' CurrenLetter goes up for every cell, Fout ones included, so on a 6-letter board row 1 uses
    ''' pb_B1 to pb_G1 and lbl_letter2 to 7.
    ''' </summary>
    Friend Sub PrintResultaat(Guess As String)

        Dim strLetter As String
        Dim intLengte As Integer
        Dim i As Integer
        Dim letterColumn As Integer


        ' The width comes from LingoWoord, not from Guess, so a 7-letter stage always starts in
        ' column A.
        intLengte = Len(LingoWoord)

        Select Case intLengte
            Case 5
                letterColumn = 66 ' B
            Case 6
                letterColumn = 66 ' B
            Case 7
                letterColumn = 65 ' A
        End Select

        For i = 0 To intLengte - 1

            CurrenLetter += 1
            strLetter = Mid(Guess, i + 1, 1)

            Select Case WoordArray(i).Status

                Case "Goed"

                    Dim pb As PictureBox = TryCast(Me.Controls("pb_" & Chr(letterColumn) & CurrentRij.ToString), PictureBox)
                    Dim lbl As Label = TryCast(graphics.Controls("lbl_letter" & CurrenLetter.ToString), Label)

                    pb.Image = graphics.pb_red_gradient.Image

                    If lbl Is Nothing Then
                        MsgBox("Hij gaat klappen op lbl_letter" & CurrenLetter.ToString)
                    End If

                    ToonLetter(lbl, pb, strLetter)

                Case "Misplaatst"

                    Dim pb As PictureBox = TryCast(Me.Controls("pb_" & Chr(letterColumn) & CurrentRij.ToString), PictureBox)

                    pb.Image = graphics.pb_yellow_gradient_cirkel.Image

                    Dim lbl As Label = TryCast(graphics.Controls("lbl_letter" & CurrenLetter.ToString), Label)

                    If lbl Is Nothing Then
                        MsgBox("Hij gaat klappen op lbl_letter" & CurrenLetter.ToString)
                    End If

                    ToonLetter(lbl, pb, strLetter)

                Case "Fout"

                    TryCast(Me.Controls("pb_" & Chr(letterColumn) & CurrentRij.ToString), PictureBox).Image = graphics.pb_blue_gradient_point.Image

            End Select
            ' The column advances once per letter, whatever the status; 66 ("B") is followed by 67
            ' ("C") and so on.
            letterColumn += 1
            Application.DoEvents()
            ' The pause lets each letter appear in turn, about 0.7 s for a 7-letter row. Because
            ' DoEvents runs first, the form takes input during the animation.
            Threading.Thread.Sleep(100)

        Next

        ' WoordArray is cleared after painting, so CheckWoord must run again before every
        ' PrintResultaat.
        ResetWoordArray()

    End Sub

    Private Sub cmb_culture_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_culture.SelectedIndexChanged
        ' Choosing a language only reloads the word list; the current LingoWoord stays until the
        ' next word is dealt.
        If Not FormIstarting Then
            Select Case cmb_culture.Text
                Case "English Words"
                    CurrentCulture = "en"
                    My.Settings.Culture = "en"
                    pb_flag.Image = graphics.pb_en.Image
                    SetCurrentWordArray()
                Case "Dutch Words"
                    CurrentCulture = "nl"
                    My.Settings.Culture = "nl"
                    pb_flag.Image = graphics.pb_nl.Image
                    SetCurrentWordArray()
            End Select
            ' The settings are saved whenever the selection changes after load, even if the text
            ' matched neither case.
            My.Settings.Save()
        End If
    End Sub

    Private Sub pb_ballenbak_Click(sender As Object, e As EventArgs) Handles pb_ballenbak.Click

        ' A draw is accepted only after a solved word, and the flag is cleared right after it, so
        ' each solved word gives exactly one ball.
        If WaitingToPickBall Then

            PickAnyBall()

            WaitingToPickBall = False

            ' Check4Lingo both tests the card and, on a full line, repaints it with the B I N G O
            ' images.
            If Check4Lingo() Then

                Score += LingoScore
                txt_score.Text = Score.ToString
                setHighScore()

                ' Stadium 3 is the last stage, so a full line there ends the game instead of
                ' offering NextLevel.
                If Stadium = 3 Then
                    MeldStatus("All Levels Completed. Game Over")
                    MsgBox("All Levels Completed. Game Over")
                    GameInSession = False
                    ' As before the first game: no answer until Start New Game, or the solved
                    ' word would score again.
                    btn_enter.Enabled = False
                    txt_woord.Enabled = False
                Else
                    WantedAction = "NextLevel"
                    MeldStatus("Bingo! Please Press 'Continue..' to goto the next level")
                    lst_guesses.Items.Clear()
                    btn_continue.Visible = True
                    btn_continue.Focus()
                End If
            Else
                ' This appends to the ball number that PickAnyBall just put in the status.
                MeldStatus(lbl_status.Items("status").Text & ", press 'Continue..'")
                ' Each draw that does not complete a line lowers the prize for the card by 5, so
                ' the third such draw leaves 85.
                LingoScore -= 5
                WantedAction = "NewTry"
                btn_continue.Visible = True
                btn_continue.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Tests the card's lines in order: rows, then columns, then the two diagonals, with cell index
    ''' = row * 5 + column. The first line whose five cells are all IsGeel is repainted as B I N G O
    ''' and True is returned, so later lines are not checked. Each test stops at the first unmarked
    ''' cell, which leaves gevonden False for that line.
    ''' </summary>
    Private Function Check4Lingo() As Boolean

        ' Looks to see if we have won

        Dim gevonden As Boolean = False
        Dim i As Integer
        Dim j As Integer

        ' Check eerste regel
        For i = 0 To 4
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next

        If gevonden Then
            j = 0
            For i = 0 To 4
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next

            Return gevonden
        End If

        ' Check tweede regel 

        For i = 5 To 9
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 5 To 9
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check Derde regel 

        For i = 10 To 14
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 10 To 14
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check vierde regel 

        For i = 15 To 19
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 15 To 19
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check vijfde regel 

        For i = 20 To 24
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 20 To 24
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check eerste kolom

        For i = 0 To 20 Step 5
            ' Column c holds cells c, c + 5, c + 10, c + 15 and c + 20; here c is 0, giving 0, 5,
            ' 10, 15 and 20.
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 0 To 20 Step 5
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check tweede kolom

        For i = 1 To 21 Step 5
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 1 To 21 Step 5
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check derde kolom

        For i = 2 To 22 Step 5
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 2 To 22 Step 5
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check vierde kolom

        For i = 3 To 23 Step 5
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 3 To 23 Step 5
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check vijfde kolom

        For i = 4 To 24 Step 5
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 4 To 24 Step 5
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check 1e diagonaal

        For i = 0 To 24 Step 6
            ' The main diagonal moves one row down and one column right per step: 0, 6, 12, 18,
            ' 24.
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 0 To 24 Step 6
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Check 2e diagonaal

        For i = 4 To 20 Step 4
            ' The other diagonal steps by 4: 4, 8, 12, 16, 20. Step 4 from 0 would also include 0
            ' and 24, which are not on this diagonal.
            gevonden = LingoArray(i).IsGeel
            If Not gevonden Then
                Exit For
            End If
        Next
        If gevonden Then
            j = 0

            Play_BlueBall()

            For i = 4 To 20 Step 4
                j += 1
                Dim pb As PictureBox = TryCast(Me.Controls(LingoArray(i).pb_name), PictureBox)
                Select Case j
                    Case 1
                        pb.Image = graphics.pb_B40.Image
                    Case 2
                        pb.Image = graphics.pb_I40.Image
                    Case 3
                        pb.Image = graphics.pb_N40.Image
                    Case 4
                        pb.Image = graphics.pb_G40.Image
                    Case 5
                        pb.Image = graphics.pb_O40.Image
                End Select
            Next
            Return gevonden
        End If

        ' Reaching this line means every line test met an unmarked cell, so gevonden is False.
        Return gevonden


    End Function

    ''' <summary>
    ''' Returns the position of the first record whose pb_name matches. If none matches, the loop
    ''' runs to the end and the result is the last index, not -1.
    ''' </summary>
    Private Function GetLingoArrayIndex(pbName As String) As Integer

        'retrieves the index of de LingoArray for a given pb_name

        Dim idx As Integer = -1

        For Each item In LingoArray
            idx += 1
            If item.pb_name = pbName Then
                Exit For
            End If
        Next
        Return idx

    End Function

    ''' <summary>
    ''' Draws a random ball from Ballenbak, marks its card cell IsGeel with the yellow ball, removes
    ''' it from the bin, and shows the bin image for the new count. It then reports the ball's
    ''' number taken from its image key. Any exception, such as drawing from an empty bin, is shown
    ''' in a message box, and whatever was changed before the failure stays changed.
    ''' </summary>
    Private Sub PickAnyBall()

        Try

            Dim max As Integer = Ballenbak.Length - 1
            Dim index As Integer
            Dim idx As Integer
            Dim wSelectedBall As String
            Dim MyList As List(Of LingoRecord)

            'Initiate the random number generator:
            Randomize()

            'Generate a random index into the remaining balls:
            index = CInt(Math.Floor((max + 1) * Rnd()))

            idx = -1
            wSelectedBall = ""

            MyList = Ballenbak.ToList()

            ' Lets Draw a ball for real
            For Each pb As PictureBox In Me.Controls.OfType(Of PictureBox)()

                ' This matches any PictureBox whose name contains pb_lingo, which covers the 25
                ' card cells.
                If InStr(pb.Name, "pb_lingo") <> 0 Then

                    idx = GetLingoArrayIndex(pb.Name)

                    If pb.Name = Ballenbak(index).pb_name Then
                        LingoArray(idx).IsGeel = True
                        wSelectedBall = Ballenbak(index).ball_name
                        pb.BringToFront()
                        pb.Image = graphics.pb_bal_geel40.Image
                        Application.DoEvents()
                        Play_BlueBall()
                        ' The list copy is cut and turned back into an array, so Ballenbak shrinks
                        ' by one on every draw.
                        MyList.RemoveAt(index)
                        Ballenbak = MyList.ToArray()
                        ' The bin image is looked up on the graphics form by the remaining count,
                        ' for example pb_ballenbak16 after the first draw.
                        Dim pbx As PictureBox = TryCast(graphics.Controls("pb_ballenbak" & Ballenbak.Length.ToString), PictureBox)
                        pb_ballenbak.Image = pbx.Image
                        Exit For
                    End If
                End If
            Next

            ' now drawn a ball and extracted the ballname
            wSelectedBall = Replace(wSelectedBall, "bal_", "")
            ' The ball number comes from the image key; for example bal_37.png becomes "37" and
            ' then 37. A key that leaves no number makes CInt throw, which lands in the Catch.
            wSelectedBall = Replace(wSelectedBall, ".png", "")
            index = CInt(wSelectedBall)

            MeldStatus("Ball selected was " & index)

        Catch ex As Exception
            MsgBox("[PickAnyBall] error: " & ex.Message)
        End Try



    End Sub

    ''' <summary>
    ''' NewTry deals a new word at the same stage and keeps the card. NextLevel deals a new card,
    ''' raises Stadium, and loads that stage's word list, title, board and first word. Either way
    ''' the gates below are cleared, so btn_enter works again.
    ''' </summary>
    Private Sub btn_continue_Click(sender As Object, e As EventArgs) Handles btn_continue.Click

        Select Case WantedAction

            Case "NewTry"

                ' The board is emptied: labels go home, the guess list is cleared, and
                ' CurrenLetter, CurrentRij and WordScore start over for the next word.
                LeegStatus()
                HerstelLetterParent()
                lst_guesses.Items.Clear()

                CurrenLetter = 1
                CurrentRij = 0
                WordScore = 25

                Select Case Stadium

                    Case 1
                        New5Woord()
                    Case 2
                        New6Woord()
                    Case 3
                        New7Woord()
                End Select

                txt_woord.Text = ""
                txt_woord.Focus()

            Case "NextLevel"

                ' eerst alle andere dingen weer vrijgeven.
                LeegStatus()
                HerstelLetterParent()
                WordScore = 25
                ' Each card starts with its full prize of 100, which drawing lowers by 5 per
                ' non-winning ball.
                LingoScore = 100
                CurrenLetter = 1
                CurrentRij = 0

                Select Case Stadium

                    Case 1
                        VulLingoScreen()
                        Stadium = 2
                        ' The word list must be switched before New6Woord picks a word, or the
                        ' word would come from the 5-letter list.
                        SetCurrentWordArray()
                        SetStageTitle()
                        Setup6Woorden()
                        New6Woord()
                        txt_woord.Text = ""
                        txt_woord.Focus()
                    Case 2
                        VulLingoScreen()
                        Stadium = 3
                        SetCurrentWordArray()
                        SetStageTitle()
                        Setup7Woorden()
                        New7Woord()
                        txt_woord.Text = ""
                        txt_woord.Focus()
                    Case 3
                        MsgBox("All Levels Completed. Game Over")
                        GameInSession = False

                End Select

                txt_woord.Focus()

        End Select

        WantedAction = ""
        WaitingToPickBall = False
        ProcessingAnswer = False

        LeegStatus()

        ' In a debug run the answer is shown in the status bar right after it is cleared.
        If DebugRun Then
            MeldStatus(LingoWoord)
        End If

        btn_continue.Visible = False

    End Sub

    Private Sub AboutSolitaireLingoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutSolitaireLingoToolStripMenuItem.Click

        frmAbout.ShowDialog()

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click

        ' The End statement stops the process at once, after Close and Application.Exit have been
        ' called.
        Me.Close()
        Application.Exit()
        End


    End Sub

    Private Sub ResetHighScoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetHighScoreToolStripMenuItem.Click
        ' Only OK resets the score; Cancel leaves both the setting and the display unchanged.
        If MsgBox("Please confirm reset to zero of High Score", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Lingo Says:") = MsgBoxResult.Ok Then
            My.Settings.High_Score = "0"
            txt_high_score.Text = "0"
            My.Settings.Save()
        End If
    End Sub

    Private Sub setHighScore()

        ' The stored string is converted with CInt for the comparison, and the setting is written
        ' and saved only when the score is higher.
        If Score > CInt(My.Settings.High_Score) Then
            ' set my.settings.highscore here
            My.Settings.High_Score = Score.ToString
            txt_high_score.Text = My.Settings.High_Score
            My.Settings.Save()
        End If

    End Sub


End Class
