''' <summary>
''' One test for each thing a player does, through the program's own forms and handlers.
''' </summary>
Public Class PlayTests

    <Fact>
    Public Sub StartShowsFiveLetterBoardHighScoreAndLanguage()
        ' Set before Start, because txt_high_score is filled from the saved high score only when
        ' Lingo_Load runs.
        Global.Lingo.My.Settings.High_Score = "42"
        Dim f As Lingo = Start("nl")
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics

        For r As Integer = 1 To 5
            For Each k As Char In "ABCDEFG"
                ' On the five-letter board, the edge columns A and G are dark blue and the letter
                ' columns B to F carry the blue gradient.
                Dim verwacht As Image = If(k = "A"c OrElse k = "G"c, g.pb_dark_blue.Image, g.pb_blue_gradient.Image)
                Assert.Same(verwacht, CType(f.Controls("pb_" & k & r), PictureBox).Image)
            Next
        Next
        Assert.Equal("42", f.txt_high_score.Text)
        Assert.Equal("nl", CurrentCulture)
        Assert.Equal("Dutch Words", f.cmb_culture.Text)
        Assert.Same(g.pb_nl.Image, f.pb_flag.Image)
    End Sub

    <Fact>
    Public Sub StartNewGameDealsCardAndWordAndNoKeepsTheGame()
        Dim f As Lingo = Start()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics
        f.btn_start.PerformClick()

        Assert.Equal("Stage 1: 5 letter words", f.lbl_stage_title.Text)
        Dim ballen As String() = LingoArray.Select(Function(c) c.ball_name).ToArray()
        ' All 25 cells hold different balls, and the next assertion accepts either image list as
        ' long as the whole card comes from one of them.
        Assert.Equal(25, ballen.Distinct().Count())
        Assert.True(ballen.All(Function(b) f.ListEven.Images.ContainsKey(b)) OrElse ballen.All(Function(b) f.ListUnEven.Images.ContainsKey(b)))
        Assert.Equal(8, LingoArray.Count(Function(c) c.IsGeel))
        ' 17 = 25 cells − 8 marked: only the balls of unmarked cells stay in the bin.
        Assert.Equal(17, Ballenbak.Length)
        Assert.DoesNotContain(Ballenbak, Function(c) c.IsGeel)
        Assert.Contains(LingoWoord, WoordenLijst("en5.txt"))
        ' Row 1 shows only the given first letter, on the red square that later rows use for a
        ' letter in its right place.
        Assert.Equal(LingoWoord.Substring(0, 1) & "....", Rij(f, 1))
        Assert.Same(g.pb_red_gradient.Image, f.pb_B1.Image)

        Dim woord As String = LingoWoord
        Dim vraag As String = MsgBoxAntwoord(Sub() f.btn_start.PerformClick(), DialogResult.No)
        Assert.Equal("Break off current game and start a new one?", vraag)
        Assert.Equal(woord, LingoWoord)
        Assert.Equal("Game continues", f.status.Text)
    End Sub

    <Fact>
    Public Sub AnswersAreRefusedJudgedAndScored()
        Dim f As Lingo = NieuwSpel()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics

        ' HEAT has four letters, so it is refused with a message, and nothing is stored, listed or
        ' moved to the next row.
        Dim melding As String = MsgBoxAntwoord(Sub() Antwoord(f, "HEAT"), DialogResult.OK)
        Assert.Equal("Answer must consists of 5 letters", melding)
        Assert.Equal(0, CurrentRij)
        Assert.Empty(f.lst_guesses.Items)

        Antwoord(f, "TASTE")
        ' In TASTE against HEATS, the leading T is Fout because the Goed T at position 4 takes the
        ' only T in HEATS, so that label is hidden and B1 gets the blue point.
        Assert.Equal(".ASTE", Rij(f, 1))
        Assert.Same(g.pb_blue_gradient_point.Image, f.pb_B1.Image)

        Antwoord(f, "HOTEL")
        ' HOTEL against HEATS gives H Goed (red), O Fout (blue point, hidden), T and E Misplaatst
        ' (yellow circle) and L Fout.
        Assert.Equal("H.TE.", Rij(f, 2))
        Assert.Same(g.pb_red_gradient.Image, f.pb_B2.Image)
        Assert.Same(g.pb_blue_gradient_point.Image, f.pb_C2.Image)
        Assert.Same(g.pb_yellow_gradient_cirkel.Image, f.pb_D2.Image)
        Assert.Equal({"TASTE", "HOTEL"}, f.lst_guesses.Items.Cast(Of String)())
        Assert.Equal("Incorrect, try again", f.status.Text)

        Antwoord(f, "HEATS")
        ' 15 = 25 − 2 × 5, because each wrong answer costs 5 and the refused HEAT costs nothing.
        Assert.Equal(15, Score)
        Assert.Equal("15", f.txt_score.Text)
        Assert.True(WaitingToPickBall)
        Assert.Equal("HEATS", Rij(f, 3))
    End Sub

    <Fact>
    Public Sub SixWrongAnswersShowFourOfThemAndTheWord()
        Dim f As Lingo = NieuwSpel()

        ' There are six wrong answers but only five board rows, so the sixth answer is judged
        ' without being printed.
        For Each woord As String In {"HOTEL", "HOUSE", "BEAST", "STEAK", "HHHHH", "ZZZZZ"}
            Antwoord(f, woord)
        Next

        ' Rows 1 to 4 keep the first four answers, and row 5, where HHHHH was printed, shows the
        ' word HEATS instead.
        Assert.Equal({"H.TE.", "H..SE", ".EAST", "STEA.", "HEATS"}, Enumerable.Range(1, 5).Select(Function(r) Rij(f, r)))
        Assert.Equal("NewTry", WantedAction)
        Assert.True(f.btn_continue.Visible)
        Assert.Equal("Please Press 'Continue..'", f.status.Text)
    End Sub

    <Fact>
    Public Sub ABallWithoutALineLowersLingoScoreAndContinueDealsANewWord()
        Dim f As Lingo = NieuwSpel()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics
        ' With no cell marked, the single ball drawn cannot complete a line.
        For i As Integer = 0 To 24
            LingoArray(i).IsGeel = False
        Next
        Antwoord(f, "HEATS")

        Klik(f.pb_ballenbak)

        Assert.Equal(16, Ballenbak.Length)
        Dim getrokken As LingoRecord = LingoArray.Single(Function(c) c.IsGeel)
        Assert.Same(g.pb_bal_geel40.Image, CType(f.Controls(getrokken.pb_name), PictureBox).Image)
        ' For a key such as bal_07.png, Substring(4, 10 − 8) takes "07" from between "bal_" and
        ' ".png", and CInt turns it into 7.
        Assert.Equal("Ball selected was " & CInt(getrokken.ball_name.Substring(4, getrokken.ball_name.Length - 8)) & ", press 'Continue..'", f.status.Text)
        ' A draw that makes no line costs 5 of the Lingo score.
        Assert.Equal(95, LingoScore)

        f.btn_continue.PerformClick()
        Assert.Equal(0, CurrentRij)
        Assert.Contains(LingoWoord, WoordenLijst("en5.txt"))
        Assert.Equal(LingoWoord.Substring(0, 1) & "....", Rij(f, 1))
        Assert.False(f.btn_continue.Visible)
    End Sub

    <Fact>
    Public Sub ABallThatCompletesALineScoresAndContinueGoesToStageTwo()
        Dim f As Lingo = NieuwSpel()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics
        Antwoord(f, "HEATS")
        ' Cells 0 to 3 of the top row are marked, and the next draw is cell 4, which completes
        ' that row.
        Kaart({0, 1, 2, 3}, 4)

        Klik(f.pb_ballenbak)
        ' 125 = 25 for HEATS on the first answer + 100 for the completed line.
        Assert.Equal(125, Score)
        Assert.Equal("NextLevel", WantedAction)

        f.btn_continue.PerformClick()
        Assert.Equal(2, Stadium)
        Assert.Equal("Stage 2: 6 letter words", f.lbl_stage_title.Text)
        Assert.Contains(LingoWoord, WoordenLijst("en6.txt"))
        Assert.Equal(6, f.txt_woord.MaxLength)
        ' Six letters need column G as a letter column, where the five-letter board kept it dark
        ' blue.
        Assert.Same(g.pb_blue_gradient.Image, f.pb_G3.Image)
        ' Stage 2 deals a new card, again with 8 marked cells and 25 − 8 = 17 balls.
        Assert.Equal(17, Ballenbak.Length)
        Assert.Equal(8, LingoArray.Count(Function(c) c.IsGeel))
    End Sub

    <Fact>
    Public Sub ChoosingDutchSwitchesWordsAndFlagAndIsSaved()
        Dim f As Lingo = Start()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics

        f.cmb_culture.SelectedItem = "Dutch Words"

        Assert.Equal("nl", CurrentCulture)
        Assert.Same(g.pb_nl.Image, f.pb_flag.Image)
        Assert.Equal(WoordenLijst("nl5.txt"), CurrentWordArray)
        ' Reload rereads the stored settings, so this check shows that Culture was saved and not
        ' only changed in memory.
        Global.Lingo.My.Settings.Reload()
        Assert.Equal("nl", Global.Lingo.My.Settings.Culture)
    End Sub

    <Fact>
    Public Sub ABetterScoreIsSavedAndResetSetsItToZero()
        Global.Lingo.My.Settings.High_Score = "0"
        Dim f As Lingo = NieuwSpel()
        Antwoord(f, "HEATS")
        Global.Lingo.My.Settings.Reload()
        ' HEATS on the first answer scores 25, which beats the stored 0, so it is saved.
        Assert.Equal("25", Global.Lingo.My.Settings.High_Score)
        Assert.Equal("25", f.txt_high_score.Text)

        MsgBoxAntwoord(Sub() f.ResetHighScoreToolStripMenuItem.PerformClick(), DialogResult.OK)
        Global.Lingo.My.Settings.Reload()
        Assert.Equal("0", Global.Lingo.My.Settings.High_Score)
        Assert.Equal("0", f.txt_high_score.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndCloses()
        Dim f As Lingo = Start()
        Dim titel As String = Nothing

        ' The About box opens modally, so reading and closing it must run from Modaal's timer
        ' inside the dialog's loop.
        Modaal(Sub() f.AboutSolitaireLingoToolStripMenuItem.PerformClick(),
               Sub(d)
                   titel = CType(d, frmAbout).lbl_title.Text
                   CType(d, frmAbout).btn_ok.PerformClick()
               End Sub)

        Assert.Equal("Solitaire Word Bingo", titel)
        Assert.False(Global.Lingo.My.MyProject.Forms.frmAbout.Visible)
    End Sub

End Class
