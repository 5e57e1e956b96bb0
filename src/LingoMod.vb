''' <summary>
''' The game's state and the routines that the Lingo form calls. The running form is reached
''' through its default instance, My.Forms.Lingo, the one that the application framework shows.
''' </summary>
Module LingoMod

    ''' <summary>
    ''' A card cell: pb_name is its control ("pb_lingo0" to "pb_lingo24"), ball_name its image list
    ''' key (e.g. "bal_07.png"), IsGeel whether it is marked.
    ''' </summary>
    Public Structure LingoRecord
        Public pb_name As String
        Public ball_name As String
        Public IsGeel As Boolean
    End Structure

    ''' <summary>
    ''' A letter of the guess being scored. Status is "Goed", "Misplaatst" or "Fout".
    ''' </summary>
    Public Structure WoordRecord
        Public Letter As String
        Public Checked As Boolean
        Public Status As String
    End Structure

    Public Score As Integer
    Public WordScore As Integer
    Public LingoScore As Integer
    ' 1 to 3 during a game, 0 before the first one.
    Public Stadium As Integer
    Public CurrentRij As Integer
    Public CurrenLetter As Integer
    Public LingoWoord As String = ""
    ' "", "NewTry" or "NextLevel".
    Public WantedAction As String = ""
    Public CurrentCulture As String = "en"
    Public WaitingToPickBall As Boolean
    Public ProcessingAnswer As Boolean
    Public FormIstarting As Boolean
    Public GameInSession As Boolean
    Public DebugRun As Boolean = False

    ' The six answers of the current word.
    Public Guesses(5) As String
    Public WoordArray(6) As WoordRecord
    ' The card row by row: index = row × 5 + column.
    Public LingoArray(24) As LingoRecord
    ' The cells whose ball is still in the bin.
    Public Ballenbak() As LingoRecord = {}
    Public CurrentWordArray() As String = {}

    Public Sub ResetWoordArray()
        For i As Integer = 0 To WoordArray.Length - 1
            WoordArray(i).Letter = ""
            WoordArray(i).Checked = False
            WoordArray(i).Status = ""
        Next
    End Sub

    ''' <summary>
    ''' Returns woord with the letter at the 1-based position replaced by "*", which no typed letter
    ''' equals, so that letter cannot be matched a second time.
    ''' </summary>
    Public Function VervangLetter(position As Integer, woord As String) As String
        Return Left(woord, position - 1) & "*" & Mid(woord, position + 1)
    End Function

    ''' <summary>
    ''' The answer in txt_woord becomes guess CurrentRij + 1: it is kept, listed and scored into
    ''' WoordArray.
    ''' </summary>
    Public Sub CheckWoord()
        Dim Guess As String = My.Forms.Lingo.txt_woord.Text
        Guesses(CurrentRij) = Guess
        My.Forms.Lingo.lst_guesses.Items.Add(Guess)
        My.Forms.Lingo.CheckWoord(Guess)
    End Sub

    ''' <summary>
    ''' Prints the scored guess on board row CurrentRij + 1 and tells whether it is the word. The
    ''' board has five rows, so the sixth answer is judged but not printed.
    ''' </summary>
    Public Function PrintResultaat() As Boolean
        Dim Guess As String = Guesses(CurrentRij)
        If CurrentRij < 5 Then
            ' The form's PrintResultaat takes its row from CurrentRij; btn_enter_Click raises
            ' CurrentRij itself afterwards.
            CurrentRij += 1
            ' The given first letter (lbl_letter1) gives way to the row that is printed over it.
            My.Forms.graphics.lbl_letter1.Visible = False
            My.Forms.Lingo.PrintResultaat(Guess)
            CurrentRij -= 1
        Else
            ResetWoordArray()
        End If
        Return Guess = LingoWoord
    End Function

    ''' <summary>
    ''' Loads the word list of CurrentCulture for the stage: 5 letters for stage 1 (and 0), 6 for 2,
    ''' 7 for 3. The lists lie beside Lingo.exe, one upper-case word a line.
    ''' </summary>
    Public Sub SetCurrentWordArray()
        Dim lengte As Integer = Math.Max(Stadium, 1) + 4
        Dim pad As String = IO.Path.Combine(My.Application.Info.DirectoryPath, CurrentCulture & lengte.ToString & ".txt")
        CurrentWordArray = IO.File.ReadAllLines(pad)
    End Sub

    Public Sub Play_BlueBall()
        ' Background, not WaitToComplete, which hangs under Mono without a sound card.
        My.Computer.Audio.Play(IO.Path.Combine(My.Application.Info.DirectoryPath, "blueball.wav"), AudioPlayMode.Background)
    End Sub

End Module
