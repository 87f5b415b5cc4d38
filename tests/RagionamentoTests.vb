''' <summary>
''' Checks the reasoning window: AVANTI shows the problem with the unknowns, nine clicks build the
''' reasoning chain, and BtnDomande runs rounds of questions asked in input boxes. The answers
''' passed to Pupil.Play form a queue, and Pupil's timer types them into each input box in turn. The
''' timer also records in Seen the text of each question and each message box, and, when LookAt is
''' set, that control's text just before each question. Tests filter Seen through Verdicts to check
''' the run of right and wrong answers. The queue must hold an answer for every question asked, or
''' the timer throws.
''' </summary>
Public Class RagionamentoTests
    ''' <summary>
    ''' The texts of the right and wrong message boxes, spaces included, so that a Where over Seen
    ''' keeps only the verdicts.
    ''' </summary>
    Private Shared ReadOnly Verdicts As String() = {"GIUSTO ", " ERRATO"}

    ''' <summary>AVANTI shows the problem and the data with y and x, and CLICCA on the right.</summary>
    <Fact>
    Public Sub AvantiShowsTheProblemWithTheUnknowns()
        Pupil.Play(Sub(p)
                       Dim reasoning = p.OpenReasoning()
                       reasoning.Button1.PerformClick()
                       Assert.True(reasoning.Label1.Visible)
                       ' Here the data come in the order 160, 200, 280, y, x, and a blank line
                       ' separates the second and third sentences.
                       Assert.Equal(String.Join(vbCrLf, Form1Tests.Sentence1, Form1Tests.Sentence2, "", Form1Tests.Sentence3, " DATI ", "",
                                                "160   kg FRUTTA CARICATI", "200   kg PATATE NON CARICATI", "280   kg PATATE",
                                                "y  kg PATATE CARICATI", "x    kg CARICATI"), reasoning.Label1.Text)
                       Assert.True(reasoning.lblRagionamento.Visible)
                       Assert.Equal("CLICCA", reasoning.lblRagionamento.Text)
                       ' AVANTI hides itself once pressed.
                       Assert.False(reasoning.Button1.Visible)
                   End Sub)
    End Sub

    ''' <summary>Each click writes its step and shows the next; the last one offers the questions.</summary>
    <Fact>
    Public Sub TheReasoningChain()
        Dim played = Pupil.Play(Sub(p)
                                    Dim reasoning = p.OpenReasoning()
                                    reasoning.Button1.PerformClick()
                                    Dim chain = Pupil.ReasoningChain(reasoning)
                                    ' The text each label of the chain shows once clicked, index
                                    ' for index with ReasoningChain.
                                    Dim steps = {"RAGIONAMENTO RISOLUTIVO", "PRIMA OPERAZIONE" & vbCrLf & "DEL RAGIONAMENTO", "x  kg CARICATI",
                                                 "y  kg PATATE CARICATI", "160  kg FRUTTA CARICATI", "SECONDA OPERAZIONE" & vbCrLf & "DEL RAGIONAMENTO",
                                                 "y    kg PATATE CARICATI", "200  kg PATATE NON CARICATI", "280  kg PATATE"}
                                    ' Before each click the next label is hidden, and after it
                                    ' that label is shown; the guard i < 8 skips this check for
                                    ' the ninth label, which has no next one. For i = 0 the click
                                    ' also writes the opening comment.
                                    For i = 0 To 8
                                        If i < 8 Then Assert.False(chain(i + 1).Visible)
                                        Pupil.Click(chain(i))
                                        Assert.Equal(steps(i), chain(i).Text)
                                        If i = 0 Then Assert.Equal("Impostiamo il RAGIONAMENTO " & vbCrLf & " per risolvere il problema", reasoning.LblCommento.Text)
                                        If i < 8 Then Assert.True(chain(i + 1).Visible)
                                    Next
                                    ' After the last click the comment names 200 and 280 but is
                                    ' hidden, and the questions button appears.
                                    Assert.Equal(" Penso di usare  " & vbCrLf & "kg PATATE NON CARICATI che sono 200." & vbCrLf & "kg PATATE che sono 280.", reasoning.LblCommento.Text)
                                    Assert.False(reasoning.LblCommento.Visible)
                                    Assert.True(reasoning.BtnDomande.Visible)
                                End Sub)
        ' The whole chain raises only one message box.
        Assert.Equal({"ABBIAMO IMPOSTATO IL RAGIONAMENTO"}, played.Seen)
    End Sub

    ''' <summary>
    ''' Answers are compared without regard to case; a wrong one shows ERRATO and the right
    ''' answer, and the same question comes again; right ones update the labels on the right.
    ''' </summary>
    <Fact>
    Public Sub QuestionsAreCheckedWithoutRegardToCase()
        Dim reasoning As RAGIONAMENTO = Nothing
        Dim played = Pupil.Play(Sub(p)
                                    ' Kept outside the scenario so that its labels can be read
                                    ' once Play returns.
                                    reasoning = p.OpenQuestions()
                                    ' lblAddUno's text now comes before each question in Seen, and
                                    ' the index arithmetic below relies on this.
                                    p.LookAt = reasoning.lblAddUno
                                    reasoning.BtnDomande.PerformClick()
                                End Sub, "addizione", "x=y+16", "X=Y+160", "Sottrazione", "y=280-200", "80", "80", "80", "240", "C")
        ' Traced against the answers: addizione is right, x=y+16 is wrong, and X=Y+160 is right
        ' despite the case. Sottrazione, y=280-200 and the four numbers are then right, nine
        ' verdicts in all, and C ends the run without a verdict.
        Assert.Equal({"GIUSTO ", " ERRATO", "GIUSTO ", "GIUSTO ", "GIUSTO ", "GIUSTO ", "GIUSTO ", "GIUSTO ", "GIUSTO "},
                     played.Seen.Where(Function(s) Verdicts.Contains(s)))
        ' Around the wrong answer Seen holds lblAddUno's text, the question, the verdict,
        ' lblAddUno's text again and the same question once more, so wrong + 2 matches wrong - 1.
        Dim wrong = played.Seen.IndexOf(" ERRATO")
        Assert.Equal(" Serve una ADDIZIONE" & vbCrLf & "x=y+160", played.Seen(wrong - 2))
        Assert.EndsWith("Copia l'espressione x=y+160", played.Seen(wrong - 1))
        Assert.Equal(played.Seen(wrong - 1), played.Seen(wrong + 2))
        Assert.Contains("Sostituiamo y nel primo schema", played.Seen)
        ' Both expressions are shown in upper case: the typed x=y+16 appears as X=Y+16.
        Assert.Equal("  La risposta corretta è questa " & vbCrLf & "X=Y+160" & vbCrLf & "tu hai scritto " & vbCrLf & "X=Y+16", reasoning.LblCorrezione.Text)
        ' The right answers leave the sums on the right, with y and x replaced by 80 and 240.
        Assert.Equal({"80+160 =  240", "280-200=  80", "80 kg PATATE CARICATI", "80 kg PATATE CARICATI", "240  kg CARICATI"},
                     {reasoning.lblAddUno.Text, reasoning.lblAdd2bis.Text, reasoning.LblDatoy2.Text, reasoning.LblDatoy.Text, reasoning.lblDatox.Text})
    End Sub

    ''' <summary>PROVA shows the right answer and accepts every answer; NO leaves demo mode.</summary>
    <Fact>
    Public Sub DemoModeInTheQuestions()
        Dim played = Pupil.Play(Sub(p)
                                    Dim reasoning = p.OpenQuestions()
                                    ' With LblDomanda watched, Seen takes three entries for each
                                    ' answered question: the watched text, the question and the
                                    ' verdict.
                                    p.LookAt = reasoning.LblDomanda
                                    reasoning.BtnDomande.PerformClick()
                                End Sub, "PROVA", "anything", "NO", "anything", "C")
        ' Traced: PROVA answers the first question and is accepted, so Seen(3) is already the
        ' second question, shown in demo with its right answer. Anything passes that question too,
        ' and Seen(6) gives the third. NO raises no verdict and leaves demo, so Seen(8) is the
        ' plain prompt and Seen(9) repeats the question. The second anything is then wrong, and C
        ' ends the run.
        Assert.StartsWith(" Per passare alla modalità DEMO scrivi PROVA ", played.Seen(0))
        Assert.StartsWith(" DEMO " & vbCrLf & " per uscire da modalità DEMO scrivi NO ", played.Seen(3))
        Assert.EndsWith("risposta giusta X=Y+160", played.Seen(3))
        Assert.EndsWith("risposta giusta SOTTRAZIONE", played.Seen(6))
        Assert.StartsWith(" Per passare alla modalità DEMO scrivi PROVA ", played.Seen(8))
        Assert.Equal(played.Seen(7), played.Seen(9))
        Assert.Equal({"GIUSTO ", "GIUSTO ", " ERRATO"}, played.Seen.Where(Function(s) Verdicts.Contains(s)))
    End Sub

    ''' <summary>C at the first question closes every window and asks nothing more.</summary>
    <Fact>
    Public Sub AnsweringCAtTheFirstQuestionEndsTheProgram()
        Dim played = Pupil.Play(Sub(p)
                                    ' C in lower case ends the program at the very first question;
                                    ' no verdict is raised, and Seen holds only that question's
                                    ' text.
                                    p.OpenQuestions().BtnDomande.PerformClick()
                                    Assert.Empty(Application.OpenForms)
                                End Sub, "c")
        Assert.Single(played.Seen)
        Assert.StartsWith(" PER USCIRE DAL PROGRAMMA  SCRIVI C " & vbCrLf & "Questa è la domanda.", played.Seen(0))
    End Sub

    ''' <summary>In the last round, C at a question on the names of the terms ends the program too.</summary>
    <Fact>
    Public Sub AnsweringCInTheVocabularyRoundEndsTheProgram()
        Dim played = Pupil.Play(Sub(p)
                                    p.OpenQuestions().BtnDomande.PerformClick()
                                    Assert.Empty(Application.OpenForms)
                                End Sub, Enumerable.Repeat("PROVA", 29).Append("C").ToArray())
        Assert.EndsWith("per " & "kg PATATE NON CARICATI", played.Seen.Last())
        Assert.Contains("OOOps, mi sono sbagliato, non hai finito", played.Seen)
    End Sub

    ''' <summary>The missing words and the names of the terms, up to ABBIAMO DAVVERO FINITO and ESCO.</summary>
    <Fact>
    Public Sub TheLastRoundsUpToTheEnd()
        ' The 35 answers below are four for the expressions, twelve numbers, six operation words,
        ' six names of the data and seven names of terms, one of which is wrong.
        Dim played = Pupil.Play(Sub(p)
                                    Dim reasoning = p.OpenQuestions()
                                    reasoning.BtnDomande.PerformClick()
                                    Assert.Equal(" ABBIAMO DAVVERO FINITO", reasoning.LblDomanda.Text)
                                    Assert.True(reasoning.btnEsco.Visible)
                                    ' At the end the window turns coral, and the labels show names
                                    ' in place of numbers.
                                    Assert.Equal(Color.Coral, reasoning.BackColor)
                                    Assert.Equal("kg PATATE CARICATI + kg PATATE NON CARICATI = kg PATATE", reasoning.Label1.Text)
                                    Assert.StartsWith("ADDENDO" & vbCrLf & vbCrLf & "SOMMA" & vbCrLf & vbCrLf & "MINUENDO", reasoning.lblRagionamento.Text)
                                    Assert.Equal({"kg CARICATI", "kg PATATE CARICATI", "kg FRUTTA CARICATI", "kg PATATE CARICATI", "kg PATATE NON CARICATI", "kg PATATE"},
                                                 {reasoning.lblDatox.Text, reasoning.LblDatoy.Text, reasoning.LblDato1.Text, reasoning.LblDatoy2.Text, reasoning.LblDato2.Text, reasoning.LblDato3.Text})
                                    Assert.Equal(Color.Orange, reasoning.LblDato1.BackColor)
                                    Assert.Equal(Color.PapayaWhip, reasoning.LblDato3.BackColor)
                                End Sub, "addizione", "x=y+160", "sottrazione", "y=280-200", "80", "80", "80", "240", "240", "80", "160", "200", "280", "80", "160", "280",
                                "più", "meno", "più", "meno", "meno", "più",
                                "kg caricati", "kg patate caricati", "kg frutta caricati", "kg patate caricati", "kg patate non caricati", "kg patate",
                                "resto", "minuendo", "sottraendo", "resto", "addendo", "addendo", "somma")
        ' 34 of the 35 answers are right; the one wrong answer comes in the last round.
        Assert.Equal(34, played.Seen.Where(Function(s) s = "GIUSTO ").Count())
        Dim wrong = played.Seen.IndexOf(" ERRATO")
        ' Without LookAt the question sits just before the verdict and comes again just after it.
        Assert.EndsWith("per kg PATATE", played.Seen(wrong - 1))
        Assert.Equal(played.Seen(wrong - 1), played.Seen(wrong + 1))
        ' After leaving out the verdicts and the question labels, which all contain Questa è la
        ' domanda., the remaining message boxes must come in exactly this order.
        Assert.Equal({"Sostituiamo y nel primo schema", "Alle prossime domande rispondi con" & vbCrLf & " più, meno, per, diviso",
                      "ARRIVEDERCI, FINE DEL LAVORO", "Ooops, mi sono sbagliato," & vbCrLf & " non hai ancora finito",
                      " Ora abbiamo davvero finito", "OOOps, mi sono sbagliato, non hai finito"},
                     played.Seen.Where(Function(s) Not Verdicts.Contains(s) And Not s.Contains("Questa è la domanda.")))
    End Sub

    ''' <summary>ESCO ends the program.</summary>
    <Fact>
    Public Sub EscoEndsTheProgram()
        ' Thirty-four PROVA answers have to last through every round of questions, and ESCO then
        ' closes every window.
        Pupil.Play(Sub(p)
                       Dim reasoning = p.OpenQuestions()
                       reasoning.BtnDomande.PerformClick()
                       reasoning.btnEsco.PerformClick()
                       Assert.Empty(Application.OpenForms)
                   End Sub, Enumerable.Repeat("PROVA", 34).ToArray())
    End Sub
End Class
