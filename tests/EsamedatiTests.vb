''' <summary>
''' Checks the data window that Form1 opens once the problem text is copied: showing the problem,
''' copying the five data one box at a time, writing the three numbers and the two unknowns, and
''' moving on to the reasoning window. Each scenario runs through Pupil.Play on a thread of its own.
''' The Pupil helpers build on one another, OpenData then CopyData then OpenReasoning, and each
''' clears Seen, so a test compares only the message boxes its own steps raise. Buttons are pressed
''' with PerformClick and labels with Pupil.Click.
''' </summary>
Public Class EsamedatiTests
    ''' <summary>
    ''' The five data in the order the copy boxes take them: index i belongs to TextBox(i + 1), and
    ''' LblDati lists them in this order, separated by blank lines.
    ''' </summary>
    Private Shared ReadOnly DataNames As String() = {"kg FRUTTA CARICATI", "kg PATATE", "kg PATATE NON CARICATI", "kg PATATE CARICATI", "kg CARICATI"}

    ''' <summary>CLICCA shows the problem, the data list and the first copy box; the list brings it back.</summary>
    <Fact>
    Public Sub ClickShowsTheProblemAndTheData()
        Pupil.Play(Sub(p)
                       Dim data = p.OpenData()
                       ' Before the click the label holds only the prompt, and no copy box is
                       ' shown.
                       Assert.Equal("CLICCA", data.Label1.Text)
                       Assert.False(data.TextBox1.Visible Or data.TextBox3.Visible)
                       Pupil.Click(data.Label1)
                       ' The three sentences go on separate lines, and the first keeps its
                       ' trailing space, as in Form1's LblTesto.
                       Assert.Equal(String.Join(vbCrLf, Form1Tests.Sentence1 & " ", Form1Tests.Sentence2, Form1Tests.Sentence3), data.Label1.Text)
                       Assert.Equal(" DATI DEL PROBLEMA " & vbCrLf & vbCrLf & String.Join(vbCrLf & vbCrLf, DataNames), data.LblDati.Text)
                       Assert.Equal(" Attenzione alle maiuscole" & vbCrLf & "Copia il dato n.1 ", data.Button1.Text)
                       ' Only the first copy box opens; each of the others waits for the datum
                       ' before it.
                       Assert.True(data.TextBox1.Visible And data.Button1.Visible)
                       Assert.False(data.TextBox2.Visible Or data.TextBox3.Visible Or data.TextBox4.Visible Or data.TextBox5.Visible)
                       ' Clicking the list hides the instruction button but leaves the first box
                       ' open.
                       Pupil.Click(data.LblDati)
                       Assert.True(data.TextBox1.Visible)
                       Assert.False(data.Button1.Visible)
                   End Sub)
    End Sub

    ''' <summary>The first key in each copy box fills in the datum and opens the next box.</summary>
    <Fact>
    Public Sub CopyingTheFiveData()
        ' The Pupil is kept so that Seen can be checked after the scenario's thread has ended.
        Dim played = Pupil.Play(Sub(p)
                                    Dim data = p.OpenData()
                                    Pupil.Click(data.Label1)
                                    Dim boxes = {data.TextBox1, data.TextBox2, data.TextBox3, data.TextBox4, data.TextBox5}
                                    For i = 0 To 4
                                        ' One key stands for the pupil's first keystroke, and the
                                        ' assert expects the box to hold the whole datum
                                        ' afterwards.
                                        boxes(i).Text = "k"
                                        Assert.Equal(DataNames(i), boxes(i).Text)
                                        If i < 4 Then
                                            Assert.True(boxes(i + 1).Visible)
                                            ' The instruction counts from one and names the next
                                            ' box, so it uses i + 2: after box 0 it asks for n.2,
                                            ' and after box 3 for n.5. The last box is skipped
                                            ' because no box follows it.
                                            Assert.Equal(" Attenzione alle maiuscole" & vbCrLf & "Copia il dato n." & (i + 2) & " ", data.Button1.Text)
                                        End If
                                    Next
                                    ' After the fifth datum the instruction closes, the numbers
                                    ' button appears and the data list goes.
                                    Assert.Equal("HAI FINITO DI RICOPIARE I DATI", data.Button1.Text)
                                    Assert.True(data.btnnumeri.Visible)
                                    Assert.StartsWith("SCRIVIAMO I NUMERI", data.btnnumeri.Text)
                                    Assert.False(data.LblDati.Visible)
                                End Sub)
        ' There is one completion message per datum, five in all; OpenData cleared Seen, so
        ' Form1's own message is not among them.
        Assert.Equal(Enumerable.Repeat("testo completato", 5), played.Seen)
    End Sub

    ''' <summary>SCRIVIAMO I NUMERI opens the number boxes, the first one coral.</summary>
    <Fact>
    Public Sub NumbersButtonOpensTheNumberBoxes()
        Pupil.Play(Sub(p)
                       ' Starts with the five data already copied and Seen empty.
                       Dim data = p.CopyData()
                       data.btnnumeri.PerformClick()
                       Assert.True({data.TextBox6, data.TextBox7, data.TextBox8, data.TextBox9, data.TextBox10}.All(Function(box) box.Visible))
                       ' Coral marks the box to fill next, and the later tests watch the mark move
                       ' from box to box.
                       Assert.Equal(Color.Coral, data.TextBox6.BackColor)
                       Assert.Equal("scrivi il numero nella casella", data.btnnumeri.Text)
                       Assert.False(data.Button1.Visible)
                   End Sub)
    End Sub

    ''' <summary>
    ''' A wrong digit shows the right number and clears the box; after the three numbers the
    ''' warning asks for y, then x; a wrong letter is cleared; after x the way on appears.
    ''' </summary>
    <Fact>
    Public Sub WritingTheNumbersAndTheUnknowns()
        Dim played = Pupil.Play(Sub(p)
                                    Dim data = p.CopyData()
                                    data.btnnumeri.PerformClick()
                                    ' 17 is not the start of 160, so the box is emptied and the
                                    ' correction label is written but kept hidden; this raises the
                                    ' two message boxes that open Seen below.
                                    data.TextBox6.Text = "17"
                                    Assert.Equal("", data.TextBox6.Text)
                                    Assert.Equal("  risposta giusta >>>>   160", data.lblCorrezione.Text)
                                    Assert.False(data.lblCorrezione.Visible)
                                    ' A right number moves the coral mark to the next box.
                                    data.TextBox6.Text = "160"
                                    Assert.Equal(Color.Coral, data.TextBox7.BackColor)
                                    data.TextBox7.Text = "280"
                                    Assert.Equal(Color.Coral, data.TextBox8.BackColor)
                                    Assert.False(data.btnAttenzione.Visible)
                                    data.TextBox8.Text = "200"
                                    ' The warning appears only once the third number is right, and
                                    ' it asks for y first.
                                    Assert.True(data.btnAttenzione.Visible)
                                    Assert.EndsWith("Devi scrivere y", data.btnAttenzione.Text)
                                    ' Case counts here: Y is cleared and raises the same pair of
                                    ' messages as a wrong digit.
                                    data.TextBox9.Text = "Y"
                                    Assert.Equal("", data.TextBox9.Text)
                                    data.TextBox9.Text = "y"
                                    Assert.EndsWith("Devi scrivere x", data.btnAttenzione.Text)
                                    Assert.False(data.btnRagionamento.Visible)
                                    data.TextBox10.Text = "x"
                                    Assert.True(data.btnRagionamento.Visible)
                                    ' After x the way on shows, and both the warning and the
                                    ' numbers button go.
                                    Assert.False(data.btnAttenzione.Visible Or data.btnnumeri.Visible)
                                End Sub)
        ' Traced: 17 gives errato and leggi il messaggio, the three numbers give three
        ' completions, Y gives the second pair, and y and x give the last two completions, nine
        ' entries in all.
        Assert.Equal({"errato", "leggi il messaggio", "testo completato", "testo completato", "testo completato",
                      "errato", "leggi il messaggio", "testo completato", "testo completato"}, played.Seen)
    End Sub

    ''' <summary>A number is checked as the start of the right one: a right start is quiet, a longer number is wrong.</summary>
    <Fact>
    Public Sub NumbersAreCheckedAsPrefixes()
        Dim played = Pupil.Play(Sub(p)
                                    Dim data = p.CopyData()
                                    data.btnnumeri.PerformClick()
                                    ' 16 is a right start of 160, so it stays, no message is
                                    ' raised and the coral mark does not move.
                                    data.TextBox6.Text = "16"
                                    Assert.Equal("16", data.TextBox6.Text)
                                    Assert.NotEqual(Color.Coral, data.TextBox7.BackColor)
                                    ' 1600 begins with 160 but runs past it, so it is cleared; the
                                    ' single pair of messages below shows that 16 raised none.
                                    data.TextBox6.Text = "1600"
                                    Assert.Equal("", data.TextBox6.Text)
                                End Sub)
        Assert.Equal({"errato", "leggi il messaggio"}, played.Seen)
    End Sub

    ''' <summary>x is checked whole and in lower case: X is wrong and cleared, and the way on stays hidden.</summary>
    <Fact>
    Public Sub TheUnknownXMustBeExact()
        Dim played = Pupil.Play(Sub(p)
                                    Dim data = p.CopyData()
                                    data.btnnumeri.PerformClick()
                                    ' x is checked even though the boxes before it are still
                                    ' empty.
                                    data.TextBox10.Text = "X"
                                    Assert.Equal("", data.TextBox10.Text)
                                    ' The correction text is two spaces, the arrow phrase, three
                                    ' spaces and then the right answer.
                                    Assert.Equal("  risposta giusta >>>>   x", data.lblCorrezione.Text)
                                    Assert.False(data.btnRagionamento.Visible)
                                End Sub)
        Assert.Equal({"errato", "leggi il messaggio"}, played.Seen)
    End Sub

    ''' <summary>Per continuare opens the reasoning window and closes the data window.</summary>
    <Fact>
    Public Sub ContinueOpensTheReasoningAndClosesTheData()
        Pupil.Play(Sub(p)
                       ' OpenReasoning writes the three numbers and both unknowns, then presses
                       ' btnRagionamento.
                       Dim reasoning = p.OpenReasoning()
                       Assert.True(reasoning.Visible)
                       ' Compares the Name of each open form in order; the data window is no
                       ' longer among them.
                       Assert.Equal({"Form1", "RAGIONAMENTO"}, Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name))
                   End Sub)
    End Sub
End Class
