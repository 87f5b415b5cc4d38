Public Class Form1Tests
    Friend Const Sentence1 As String = "Sul suo furgone il fruttivendolo ha già caricato 160 kg tra pere, mele e banane."
    Friend Const Sentence2 As String = "In magazzino ha 280 kg di patate, ne lascia 200 kg e "
    Friend Const Sentence3 As String = "carica le altre sul furgone. Quanti kg ha caricato tra frutta e patate?"
    ''' <summary>The text the pupil copies, on one line.</summary>
    Friend Const Problem As String = Sentence1 & " " & Sentence2 & Sentence3

    Private Shared Function StartWithoutDemo() As Form1
        Dim main As New Form1()
        main.Show()
        main.Button1.PerformClick()
        Return main
    End Function

    ''' <summary>The program's own start opens Form1 with the yellow box and the demo choice.</summary>
    <Fact>
    Public Sub StartOpensForm1WithTheDemoChoice()
        Dim shown As Form1 = Nothing
        Pupil.Play(Sub(p)
                       Dim look As New Timer With {.Interval = 100, .Enabled = True}
                       AddHandler look.Tick, Sub()
                                                 look.Stop()
                                                 shown = Application.OpenForms.OfType(Of Form1)().Single()
                                                 Assert.True(shown.TextBox1.Visible)
                                                 Assert.Equal(Color.Yellow, shown.TextBox1.BackColor)
                                                 Assert.Equal({"Voglio" & vbCrLf & " la demo", "  NON   Voglio" & vbCrLf & " la demo"},
                                                              {shown.Button2.Text, shown.Button1.Text})
                                                 Assert.True(shown.Button1.Visible And shown.Button2.Visible)
                                                 Assert.False(shown.BtnAvvio.Visible)
                                                 shown.Close()
                                             End Sub
                       GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                   End Sub)
        Assert.NotNull(shown)
    End Sub

    ''' <summary>Without the demo both buttons go and the start button comes.</summary>
    <Fact>
    Public Sub NoDemoLeavesTheStartButton()
        Pupil.Play(Sub(p)
                       Dim main = StartWithoutDemo()
                       Assert.False(main.Button1.Visible Or main.Button2.Visible)
                       Assert.True(main.BtnAvvio.Visible)
                       Assert.Equal("CLICCA PER INIZIARE", main.BtnAvvio.Text)
                   End Sub)
    End Sub

    ''' <summary>In demo mode the first key fills in the whole text and opens the data window.</summary>
    <Fact>
    Public Sub DemoFillsInTheTextAtTheFirstKey()
        Dim played = Pupil.Play(Sub(p)
                                    Dim main As New Form1()
                                    main.Show()
                                    main.Button2.PerformClick()
                                    Assert.False(main.Button1.Visible Or main.Button2.Visible)
                                    main.BtnAvvio.PerformClick()
                                    main.TextBox1.Text = "S"
                                    Assert.Equal(Problem, main.TextBox1.Text)
                                    Assert.True(Application.OpenForms.OfType(Of esamedati)().Single().Visible)
                                End Sub)
        Assert.Equal({"testo completato"}, played.Seen)
    End Sub

    ''' <summary>The start button shows the problem on three lines and the copy instruction.</summary>
    <Fact>
    Public Sub StartShowsTheProblemOnThreeLines()
        Pupil.Play(Sub(p)
                       Dim main = StartWithoutDemo()
                       main.BtnAvvio.PerformClick()
                       Assert.True(main.LblTesto.Visible)
                       Assert.Equal({Sentence1 & " ", Sentence2, Sentence3}, main.LblTesto.Text.Split({vbCrLf}, StringSplitOptions.None))
                       Assert.True(main.BtnCopiatesto.Visible)
                       Assert.Equal("Copia il testo del problema", main.BtnCopiatesto.Text)
                       Assert.False(main.BtnAvvio.Visible)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Each character is checked against the start of the text; a wrong one shows ERRORE until
    ''' it is mended, and the whole text opens the data window. Without the demo nothing is filled in.
    ''' </summary>
    <Fact>
    Public Sub CopyingTheTextChecksEveryCharacter()
        Dim played = Pupil.Play(Sub(p)
                                    Dim main = StartWithoutDemo()
                                    ' A key typed before the start is checked against the text too.
                                    main.TextBox1.Text = "S"
                                    main.BtnAvvio.PerformClick()
                                    main.TextBox1.Text = "Sul"
                                    Assert.Equal("Sul", main.TextBox1.Text)
                                    Assert.False(main.LblErrore.Visible)
                                    main.TextBox1.Text = "Sux"
                                    Assert.True(main.LblErrore.Visible)
                                    Assert.Equal("ERRORE", main.LblErrore.Text)
                                    main.TextBox1.Text = "Sul s"
                                    Assert.False(main.LblErrore.Visible)
                                    Assert.Empty(Application.OpenForms.OfType(Of esamedati)())
                                    main.TextBox1.Text = Problem
                                    Assert.False(main.TextBox1.Visible Or main.BtnCopiatesto.Visible)
                                    Assert.True(Application.OpenForms.OfType(Of esamedati)().Single().Visible)
                                End Sub)
        Assert.Equal({"errato", "testo completato"}, played.Seen)
    End Sub

    ''' <summary>The check stops at the end of the text: one more character is wrong.</summary>
    <Fact>
    Public Sub TextLongerThanTheProblemIsWrong()
        Dim played = Pupil.Play(Sub(p)
                                    Dim main = StartWithoutDemo()
                                    main.BtnAvvio.PerformClick()
                                    main.TextBox1.Text = Problem & "?"
                                    Assert.True(main.LblErrore.Visible)
                                    Assert.Empty(Application.OpenForms.OfType(Of esamedati)())
                                End Sub)
        Assert.Equal({"errato"}, played.Seen)
    End Sub
End Class
