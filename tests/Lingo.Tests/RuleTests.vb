''' <summary>
''' The rules that play rests on.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub ALetterUsedAsGoedIsNotAlsoMisplaatst()
        Dim f As Lingo = NieuwSpel()

        ' Against HEATS, the T at position 4 is Goed and uses up the only T, so the T at position
        ' 1 is Fout, not Misplaatst; Take(5) leaves out the two slots beyond a five-letter word.
        f.CheckWoord("TASTE")

        Assert.Equal({"Fout", "Misplaatst", "Misplaatst", "Goed", "Misplaatst"}, WoordArray.Take(5).Select(Function(l) l.Status))
    End Sub

    ''' <summary>
    ''' With index = row × 5 + column, these are the middle row, the middle column, the main
    ''' diagonal (step 6) and the other diagonal (step 4).
    ''' </summary>
    <Theory>
    <InlineData(New Integer() {10, 11, 12, 13, 14})>
    <InlineData(New Integer() {2, 7, 12, 17, 22})>
    <InlineData(New Integer() {0, 6, 12, 18, 24})>
    <InlineData(New Integer() {4, 8, 12, 16, 20})>
    Public Sub Check4LingoFindsTheCompletedLineAndSpellsBingo(lijn As Integer())
        Dim f As Lingo = NieuwSpel()
        Dim g As graphics = Global.Lingo.My.MyProject.Forms.graphics
        Antwoord(f, "HEATS")
        Kaart(lijn.Take(4), lijn(4))

        Klik(f.pb_ballenbak)

        Assert.Equal("NextLevel", WantedAction)
        Assert.Equal({g.pb_B40.Image, g.pb_I40.Image, g.pb_N40.Image, g.pb_G40.Image, g.pb_O40.Image}, lijn.Select(Function(i) CType(f.Controls(LingoArray(i).pb_name), PictureBox).Image))
    End Sub

    <Fact>
    Public Sub Check4LingoFindsNoLineWhenEachMissesACell()
        Dim f As Lingo = NieuwSpel()
        Antwoord(f, "HEATS")
        ' Cells 0, 6, 12, 18 and 24 stay unmarked after cell 1 is drawn, and every row, column and
        ' diagonal contains one of them.
        Kaart(Enumerable.Range(0, 25).Except({0, 1, 6, 12, 18, 24}), 1)

        Klik(f.pb_ballenbak)

        Assert.Equal("NewTry", WantedAction)
        ' With no line made, Score keeps only the 25 for HEATS.
        Assert.Equal(25, Score)
    End Sub

    <Fact>
    Public Sub WordScoreDoesNotDropBelowZero()
        Dim f As Lingo = NieuwSpel()
        WordScore = 3

        Antwoord(f, "HOTEL")

        ' 3 − 5 would be −2, but the word score stops at 0.
        Assert.Equal(0, WordScore)
    End Sub

    <Fact>
    Public Sub ATieWithTheHighScoreIsNotSaved()
        Global.Lingo.My.Settings.High_Score = "0"
        Global.Lingo.My.Settings.Save()
        Dim f As Lingo = NieuwSpel()
        ' The stored value is 0, while 25 is set only in memory, so an equal score of 25 must not
        ' be written and Reload still finds 0.
        Global.Lingo.My.Settings.High_Score = "25"

        Antwoord(f, "HEATS")

        Global.Lingo.My.Settings.Reload()
        Assert.Equal("0", Global.Lingo.My.Settings.High_Score)
    End Sub

    <Fact>
    Public Sub AFullLineInStageThreeEndsTheGame()
        Dim f As Lingo = NieuwSpel()
        Antwoord(f, "HEATS")
        Stadium = 3
        Kaart({0, 1, 2, 3}, 4)

        Dim melding As String = MsgBoxAntwoord(Sub() Klik(f.pb_ballenbak), DialogResult.OK)

        Assert.Equal("All Levels Completed. Game Over", melding)
        Assert.False(GameInSession)
        Assert.False(f.btn_continue.Visible)
        ' The answer box is shut until a new game, so the solved word cannot score again.
        Dim eind As Integer = Score
        ' ABSTAIN has seven letters, the stage-3 length, so the answer cannot be refused for its
        ' length.
        LingoWoord = "ABSTAIN"
        Antwoord(f, "ABSTAIN")
        Assert.Equal(eind, Score)
        Assert.False(f.txt_woord.Enabled)
    End Sub

End Class
