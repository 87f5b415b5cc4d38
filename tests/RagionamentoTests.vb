Public Class RagionamentoTests
    ''' <summary>Job 15: C at the first question closes every window and asks nothing more.</summary>
    <Fact>
    Public Sub AnsweringCAtTheFirstQuestionEndsTheProgram()
        Dim played = Pupil.Play(Sub(p)
                                   p.OpenQuestions().BtnDomande.PerformClick()
                                   Assert.Empty(Application.OpenForms)
                               End Sub, "c")
        Assert.Single(played.Seen)
        Assert.StartsWith(" PER USCIRE DAL PROGRAMMA  SCRIVI C " & vbCrLf & "Questa è la domanda.", played.Seen(0))
    End Sub

    ''' <summary>Job 15 in the last round: C at a question on the names of the terms ends the program too.</summary>
    <Fact>
    Public Sub AnsweringCInTheVocabularyRoundEndsTheProgram()
        Dim played = Pupil.Play(Sub(p)
                                   p.OpenQuestions().BtnDomande.PerformClick()
                                   Assert.Empty(Application.OpenForms)
                               End Sub, Enumerable.Repeat("PROVA", 29).Append("C").ToArray())
        Assert.EndsWith("per " & "kg PATATE NON CARICATI", played.Seen.Last())
        Assert.Contains("OOOps, mi sono sbagliato, non hai finito", played.Seen)
    End Sub
End Class
