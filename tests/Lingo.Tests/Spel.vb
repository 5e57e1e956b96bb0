<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default forms, as the application framework joins them.
''' </summary>
Module Spel

    ''' <summary>
    ''' Starts the program anew: fresh default instances of Lingo and graphics, shown, so that
    ''' Lingo_Load runs as it does at start-up.
    ''' </summary>
    Function Start(Optional culture As String = "en") As Lingo
        Global.Lingo.My.MyProject.Forms.Lingo = Nothing
        Global.Lingo.My.MyProject.Forms.graphics = Nothing
        Global.Lingo.My.Settings.Culture = culture
        GameInSession = False
        Score = 0
        Stadium = 0
        Dim f As Lingo = Global.Lingo.My.MyProject.Forms.Lingo
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' A started game whose word is HEATS.
    ''' </summary>
    Function NieuwSpel() As Lingo
        Dim f As Lingo = Start()
        f.btn_start.PerformClick()
        LingoWoord = "HEATS"
        Return f
    End Function

    Sub Antwoord(f As Lingo, woord As String)
        f.txt_woord.Text = woord
        f.btn_enter.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs actie and hands the first modal form it opens to sluit, from a timer inside the
    ''' form's modal loop.
    ''' </summary>
    Sub Modaal(actie As Action, sluit As Action(Of Form))
        Dim klok As New Timer With {.Interval = 50}
        AddHandler klok.Tick, Sub()
                                  Dim open As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Modal)
                                  If open IsNot Nothing Then
                                      klok.Stop()
                                      sluit(open)
                                  End If
                              End Sub
        klok.Start()
        actie()
        klok.Dispose()
    End Sub

    ''' <summary>
    ''' Runs actie, answers its message box with keuze and returns the message.
    ''' </summary>
    Function MsgBoxAntwoord(actie As Action, keuze As DialogResult) As String
        Dim tekst As String = Nothing
        Modaal(actie, Sub(box)
                          tekst = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                          box.DialogResult = keuze
                      End Sub)
        Return tekst
    End Function

    ''' <summary>
    ''' A click on a control that has no PerformClick, such as pb_ballenbak.
    ''' </summary>
    Sub Klik(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The letters shown on board row r, columns B to F; "." where no letter is shown. A hidden
    ''' label shows nothing.
    ''' </summary>
    Function Rij(f As Lingo, r As Integer) As String
        Return String.Concat("BCDEF".Select(Function(k) If(f.Controls("pb_" & k & r).Controls.OfType(Of Label)().FirstOrDefault(Function(l) l.Visible)?.Text, ".")))
    End Function

    ''' <summary>
    ''' Leaves only the given cells marked; the ball drawn next is always that of cell laatste.
    ''' </summary>
    Sub Kaart(gemarkeerd As IEnumerable(Of Integer), laatste As Integer)
        For i As Integer = 0 To 24
            LingoArray(i).IsGeel = gemarkeerd.Contains(i)
        Next
        Ballenbak = {LingoArray(laatste), LingoArray(laatste)}
    End Sub

    Function WoordenLijst(naam As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, naam))
    End Function

End Module
