''' <summary>
''' Runs a guided exercise on one fixed word problem: a greengrocer has loaded fruit, keeps part of
''' his potatoes and loads the rest, and the learner works out the total load. The problem's
''' numbers, labels and answers all live in the fields below. Button1 shows the problem, and then
''' each clicked label reveals the next one, building the scheme x=y+160 and y=280-200 until
''' BtnDomande appears. BtnDomande starts domande, which sets domSingola and risposta for each
''' question and hands them to controllo, which loops on an InputBox until the reply matches. The
''' shared field rispostaUtente carries the last reply back, so domande can stop after a C, while
''' prova and evidenziaDati persist across questions.
''' </summary>
Public Class RAGIONAMENTO
    Dim frase1 As String = "Sul suo furgone il fruttivendolo ha già caricato 160 kg tra pere, mele e banane."
    Dim frase2 As String = "In magazzino ha 280 kg di patate, ne lascia 200 kg e "
    Dim frase3 As String = "carica le altre sul furgone. Quanti kg ha caricato tra frutta e patate?"
    Dim dato1 As String = "kg FRUTTA CARICATI"
    ''' <summary>
    ''' Each number is paired with the label in the field above it, and both are joined together
    ''' whenever a data line is shown.
    ''' </summary>
    Dim numDato1 As Integer = 160
    Dim dato3 As String = "kg PATATE"
    Dim numDato3 As Integer = 280
    Dim dato2 As String = "kg PATATE NON CARICATI"
    Dim numDato2 As Integer = 200
    Dim expr As String = "(280-200)+160"
    ''' <summary>
    ''' The results must agree with the data, because domande checks replies against them: numRisul1
    ''' is 280 - 200 = 80, and numRisul2 is 80 + 160 = 240.
    ''' </summary>
    Dim numRisul1 As Integer = 80
    Dim risul1 As String = "(280-200)"
    Dim risul2 As String = "(280-200)+160"
    Dim datoy As String = "kg PATATE CARICATI"
    Dim datox As String = "kg CARICATI"
    Dim numRisul2 As Integer = 240
    Dim primOperazione As String = "280-200="
    Dim secondOperazione As String = "80+160 ="
    ''' <summary>
    ''' Replies are compared as literal text after upper-casing, so "x=y+160" is accepted in any
    ''' letter case but not with spaces.
    ''' </summary>
    Dim opIcs As String = "x=y+160"
    Dim opIpsilon As String = "y=280-200"
    Dim numdatoy As String = "y"
    Dim numdatox As String = "x"
    Dim OperazPrima As String = "ADDIZIONE"
    Dim InversaUno As String = "SOTTRAZIONE"
    Dim OperazSeconda As String = "SOTTRAZIONE"
    Dim segnoDue As String = "-"
    Dim segnoUno As String = "+"
    Dim InversaDue As String = "ADDIZIONE"
    Dim segnoInversoUno As String = "-"
    Dim segnoInversoDue As String = "+"
    ''' <summary>
    ''' These are expected word answers; "più" becomes "PIÙ" in upper case, so a reply typed without
    ''' the accent is marked wrong.
    ''' </summary>
    Dim segnoParolaUno As String = "più"
    Dim segnoParolaDue As String = "meno"
    Dim segnoInverParolaUno As String = "meno"
    Dim segnoInverParolaDue As String = "più"
    ''' <summary>
    ''' DOMANDA is the header shared by every question, domSingola is the current question and
    ''' risposta is its expected answer; controllo reads all three.
    ''' </summary>
    Dim DOMANDA As String
    Dim domSingola As String
    Dim risposta As String
    Dim risposta1 As String
    ''' <summary>
    ''' Holds the last reply in upper case; domande reads it after each controllo call to spot a C.
    ''' </summary>
    Dim rispostaUtente As String
    Dim rispostaMaiusc As String
    Dim testoMio As String
    Dim testo As String
    ''' <summary>
    ''' Flags that controllo keeps across questions: prova = 1 means demo mode, and evidenziaDati =
    ''' 1 keeps Label1 on screen while asking.
    ''' </summary>
    Dim lavoro As Integer = 0
    Dim prova As Integer = 0
    Dim evidenziaDati As Integer = 0
    Dim numCar As Integer

    Private Sub RAGIONAMENTO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Visible = True
        ' Lists the problem text, then the three known data and the two unknowns y and x, each
        ' with its label.
        Label1.Text = frase1 & vbCrLf & frase2 & vbCrLf & vbCrLf & frase3 & vbCrLf & " DATI " & vbCrLf & vbCrLf & numDato1 & "   " & dato1 & vbCrLf & numDato2 & "   " & dato2 & vbCrLf & numDato3 & "   " & dato3 & vbCrLf & numdatoy & "  " & datoy & vbCrLf & numdatox & "    " & datox
        lblRagionamento.Visible = True
        ' Hiding the button means the problem text is built only once.
        Button1.Visible = False
    End Sub

    Private Sub lblRagionamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRagionamento.Click
        lblRagionamento.Text = "RAGIONAMENTO RISOLUTIVO"
        Label6.Visible = True
        ' When lavoro is 1, the label chain is skipped: BtnDomande appears at once and Label6 is
        ' hidden again.
        If lavoro = 1 Then
            BtnDomande.Visible = True
            Label6.Visible = False
        Else

        End If
        LblCommento.Text = "Impostiamo il RAGIONAMENTO " & vbCrLf & " per risolvere il problema"
        LblCommento.Visible = True

    End Sub

    Private Sub lblDatox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDatox.Click
        ' Each label handler fills its own text and reveals only the next label, forcing the order
        ' lblDatox, LblDatoy, LblDato1, Label5, LblDatoy2, LblDato2, LblDato3.
        lblDatox.Text = numdatox & "  " & datox
        LblDatoy.Visible = True
    End Sub

    Private Sub LblDatoy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDatoy.Click
        LblCommento.Text = " Penso di usare il numero di " & vbCrLf & datoy & ", non lo conosco, lo chiamo y."
        LblDatoy.Text = numdatoy & "  " & datoy
        LblDato1.Visible = True
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Label6.Text = "PRIMA OPERAZIONE" & vbCrLf & "DEL RAGIONAMENTO"
        ' Label6 begins the x step; lblDatox, shown here, is the next link in the chain.
        LblCommento.Text = " Devo calcolare il numero di  " & datox & "." & vbCrLf & "Chiamo x (ics non per) il numero di" & datox & "."
        lblDatox.Visible = True

    End Sub

    Private Sub LblDato1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato1.Click
        LblCommento.Text = " Penso di usare  il numero di  " & dato1 & "," & vbCrLf & "che è " & numDato1 & "."
        LblDato1.Text = numDato1 & "  " & dato1
        Label5.Visible = True
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Label5.Text = "SECONDA OPERAZIONE" & vbCrLf & "DEL RAGIONAMENTO"
        ' Label5 opens the second step, which finds y from the potato data.
        LblCommento.Text = " Imposto l'operazione per trovare   " & vbCrLf & " y " & datoy & "."
        LblDatoy2.Visible = True
    End Sub

    Private Sub LblDatoy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDatoy2.Click
        LblCommento.Text = " Imposto l'operazione per trovare   " & vbCrLf & " y " & datoy & "."
        LblDatoy2.Text = numdatoy & "    " & datoy
        LblDato2.Visible = True
    End Sub

    Private Sub LblDato2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato2.Click
        LblDato2.Text = numDato2 & "  " & dato2
        LblCommento.Text = " Penso di usare  " & vbCrLf & dato2 & " che sono " & numDato2 & "."
        LblDato3.Visible = True
    End Sub

    Private Sub LblDato3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDato3.Click
        LblDato3.Text = numDato3 & "  " & dato3
        ' Appends rather than replaces, so the comment names both potato data, 200 and 280.
        LblCommento.Text = LblCommento.Text & vbCrLf & dato3 & " che sono " & numDato3 & "."
        MessageBox.Show("ABBIAMO IMPOSTATO IL RAGIONAMENTO")
        ' The scheme is complete, so the questions can start; the commentary label is hidden to
        ' make room.
        BtnDomande.Visible = True
        LblCommento.Visible = False
    End Sub

    Private Sub BtnDomande_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDomande.Click
        domande()
    End Sub

    ''' <summary>
    ''' Asks the current DOMANDA/domSingola in an InputBox until the answer equals risposta, so
    ''' callers must set risposta and domSingola before each call. The other way out is C, which
    ''' closes the program: callers then ask nothing more. An empty reply from Cancel, or the
    ''' unchanged default "Scrivi qui  ", is never equal to an answer and is marked wrong.
    ''' </summary>
    Sub controllo()
        While 1 = 1
            ' Unless evidenziaDati is 1, the problem text is hidden so the learner must answer
            ' from the scheme built on the labels.
            If evidenziaDati = 1 Then
            Else
                Label1.Visible = False
            End If
            LblCorrezione.Visible = False
            LblDomanda.Visible = True
            ' Upper-casing both sides makes the check ignore case: a numeric answer such as 80
            ' stays "80", and a word such as "addizione" matches "ADDIZIONE".
            risposta = UCase(risposta)
            LblDomanda.Text = " Per passare alla modalità DEMO scrivi PROVA " & vbCrLf & vbCrLf & DOMANDA & vbCrLf & vbCrLf & domSingola
            ' In demo mode the label also shows the expected answer and explains how to leave the
            ' mode.
            If prova = 1 Then LblDomanda.Text = " DEMO " & vbCrLf & " per uscire da modalità DEMO scrivi NO " & vbCrLf & vbCrLf & DOMANDA & vbCrLf & vbCrLf & domSingola & vbCrLf & "risposta giusta " & risposta
            ' The dialog opens at an offset from the form, and its prefilled text is never a valid
            ' answer.
            rispostaUtente = InputBox(DOMANDA & vbCrLf & domSingola, "CIAO", "Scrivi qui  ", Me.Left + 50, Me.Top + 500)
            LblCorrezione.Visible = False
            rispostaUtente = UCase(rispostaUtente)
            ' Application.Exit does not stop this method, so it returns at once and leaves "C" in
            ' rispostaUtente for the caller to check.
            If rispostaUtente = "C" Then
                Application.Exit()
                Exit Sub
            End If
            ' Typing PROVA turns demo mode on, and the check below then accepts this same question
            ' at once.
            If rispostaUtente = "PROVA" Then prova = 1
            ' NO only leaves demo mode; it counts as neither right nor wrong, so the same question
            ' is asked again.
            If rispostaUtente = "NO" Then
                prova = 0
            Else
                ' In demo mode any reply other than C or NO is replaced by the expected answer, so
                ' every question passes.
                If prova = 1 Then rispostaUtente = risposta
                ' risposta1 offers a second accepted answer only when it is not empty.
                If rispostaUtente = risposta Or (Not String.IsNullOrEmpty(risposta1) And rispostaUtente = risposta1) Then
                    MessageBox.Show("GIUSTO ")
                    Exit While
                Else
                    LblCorrezione.Visible = True
                    LblCorrezione.Text = "  La risposta corretta è questa " & vbCrLf & risposta
                    LblCorrezione.Text = LblCorrezione.Text & vbCrLf & "tu hai scritto " & vbCrLf & rispostaUtente
                    MessageBox.Show(" ERRATO")
                End If
            End If

        End While
        ' On a correct answer, the correction is cleared and the problem text is shown again.
        LblCorrezione.Visible = False
        LblDomanda.Visible = True
        Label1.Visible = True

    End Sub

    Sub esco()

    End Sub
    
    Sub domande()
        BtnDomande.Visible = False
        'domanda1
        DOMANDA = " PER USCIRE DAL PROGRAMMA  SCRIVI C " & vbCrLf & "Questa è la domanda. "
        ' The first questions follow the scheme top-down: first the operation and expression for
        ' x, then those for y, then 280-200.
        domSingola = "Quale operazione servirà, quando conosceremo y," & vbCrLf & " per calcolare  l'incognita    x,  cioè il numero di  "
        domSingola = domSingola & datox & vbCrLf & "(addizione, sottrazione, moltiplicazione, divisione)?"
        risposta = OperazPrima
        controllo()

        ' Every controllo call is followed by this check, so C ends the whole session and no
        ' further question is asked.
        If rispostaUtente = "C" Then
            Exit Sub
        Else
            lblAddUno.Visible = True
            lblAddUno.Text = " Serve una " & risposta & vbCrLf & opIcs

            ' The expected answer becomes the expression itself, so the learner copies the x=y+160
            ' just shown.
            risposta = opIcs
            domSingola = "Copia l'espressione " & opIcs
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            domSingola = "Operazione per calcolare y  " & datoy & vbCrLf & "(addizione, sottrazione, moltiplicazione, divisione)?"
            risposta = OperazSeconda
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            lblAdd2bis.Visible = True
            lblAdd2bis.Text = " Serve una " & vbCrLf & risposta & vbCrLf & opIpsilon
            risposta = opIpsilon
            domSingola = "Copia l'espressione " & opIpsilon
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            domSingola = "Scrivi il risultato di " & opIpsilon
            ' The Integer is converted to text ("80") when assigned, so the check compares
            ' strings.
            risposta = numRisul1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            lblAdd2bis.Text = primOperazione & "  " & numRisul1
            domSingola = "numero di " & vbCrLf & datoy
            risposta = numRisul1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            ' Writes 80 into the y box of the lower scheme; the next question then puts it into
            ' the upper scheme too.
            LblDatoy2.Text = numRisul1 & " " & datoy
            LblDomanda.Visible = False
            MessageBox.Show("Sostituiamo y nel primo schema")
            domSingola = "numero di " & vbCrLf & datoy
            risposta = numRisul1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            LblDatoy.Text = numRisul1 & " " & datoy
            ' With y known, the second operation 80+160 gives 240, the value of x.
            risposta = numRisul2
            domSingola = "Scrivi il risultato di " & vbCrLf & secondOperazione


            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            lblAddUno.Text = secondOperazione & "  " & numRisul2
            lblDatox.Text = numRisul2 & "  " & datox
            LblDomanda.Visible = True
            risposta = numRisul2
            domSingola = "Numero  di " & datox
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numRisul1
            domSingola = "Numero  di " & datoy
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numDato1
            domSingola = "Numero  di " & dato1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numDato2
            domSingola = "Numero  di " & dato2
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numDato3
            domSingola = "Numero  di " & dato3
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            ' Reverse checks: 240-160 must give back 80, 240-80 gives 160, and 80+200 gives 280.
            risposta = numRisul1
            domSingola = "risultato di  " & numRisul2 & segnoInversoUno & numDato1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numDato1
            domSingola = "risultato di  " & numRisul2 & segnoInversoUno & numRisul1
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = numDato3
            domSingola = "risultato di  " & numRisul1 & segnoInversoDue & numDato2
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            LblDomanda.Text = "Alle prossime domande rispondi con" & vbCrLf & " più, meno, per, diviso"
            Label1.Visible = False
            MessageBox.Show("Alle prossime domande rispondi con" & vbCrLf & " più, meno, per, diviso")
            ' The sign words follow the scheme: y and fruit are added (80+160), the potato data
            ' are subtracted (280-200), and the reversed pairs take the opposite word.
            risposta = segnoParolaUno
            domSingola = "segno di operazione  tra  " & vbCrLf & datoy & "...." & dato1 & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = segnoParolaDue
            domSingola = "segno di operazione  tra  " & vbCrLf & dato3 & "...." & dato2 & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = segnoInverParolaDue
            domSingola = "segno di operazione  tra  " & vbCrLf & datoy & "...." & dato2 & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = segnoInverParolaUno
            domSingola = "segno di operazione  tra  " & vbCrLf & datox & "...." & dato1 & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If

            risposta = segnoInverParolaUno
            domSingola = "segno di operazione  tra  " & vbCrLf & datox & "...." & datoy & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            risposta = segnoInverParolaDue
            domSingola = "segno di operazione  tra  " & vbCrLf & datoy & "...." & dato2 & vbCrLf & "(rispondi con una parola)"
            controllo()
            If rispostaUtente = "C" Then
                Exit Sub
            End If
            MessageBox.Show("ARRIVEDERCI, FINE DEL LAVORO")
            LblDomanda.Text = "FINE DEL LAVORO" & vbCrLf & "arrivederci"
            ' The closing message is followed at once by this one, and the session goes on to a
            ' second round of exercises.
            MessageBox.Show("Ooops, mi sono sbagliato," & vbCrLf & " non hai ancora finito")
            LblDomanda.Text = "Ooops, mi sono sbagliato," & vbCrLf & " non hai ancora finito"
            Label1.Visible = True
            ' From here on, Label1 stays visible during each question, so the learner can see the
            ' words to copy.
            evidenziaDati = 1
            lblDatox.Visible = True
            ' Each label in turn is blanked and colored red, and its own label text is the answer;
            ' it is restored and recolored once answered.
            lblDatox.BackColor = Color.Red
            lblDatox.Text = "                             "
            ' Expected in upper case, so "kg caricati" is accepted, but the spacing must match
            ' exactly.
            risposta = datox
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            lblDatox.BackColor = Color.Orange
            lblDatox.Text = datox
            LblDatoy.Visible = True
            LblDatoy.BackColor = Color.Red
            LblDatoy.Text = "                                 "
            risposta = datoy
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDatoy.BackColor = Color.Orange
            LblDatoy.Text = datoy
            LblDato1.Text = dato1
            LblDato1.Visible = True
            LblDato1.BackColor = Color.Red
            LblDato1.Text = "                                 "
            risposta = dato1
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato1.Text = dato1
            LblDato1.BackColor = Color.Orange
            LblDatoy2.Visible = True
            LblDatoy2.BackColor = Color.Red
            LblDatoy2.Text = "                                 "
            risposta = datoy
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDatoy2.BackColor = Color.PapayaWhip
            LblDatoy2.Text = datoy
            LblDato2.Visible = True
            LblDato2.BackColor = Color.Red
            LblDato2.Text = "                                 "
            risposta = dato2
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato2.BackColor = Color.PapayaWhip
            LblDato2.Text = dato2
            LblDato3.Visible = True
            LblDato3.BackColor = Color.Red
            LblDato3.Text = "                                 "
            risposta = dato3
            domSingola = "Scrivi la parola scomparsa   " & vbCrLf & "nella casella"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDato3.BackColor = Color.PapayaWhip
            LblDato3.Text = dato3
            MessageBox.Show(" Ora abbiamo davvero finito")
            MessageBox.Show("OOOps, mi sono sbagliato, non hai finito")
            ' cancella clears the scheme; Label1 and lblRagionamento are then shown again for the
            ' nomenclature questions.
            cancella()
            evidenziaDati = 1
            Label1.Visible = True
            Label1.BackColor = Color.Aqua
            ' The word equation 280 - 200 = 80 expects MINUENDO, SOTTRAENDO and RESTO, chosen from
            ' the list in lblRagionamento.
            Label1.Text = dato3 & " " & segnoDue & "  " & dato2 & " = " & datoy
            lblRagionamento.Visible = True
            lblRagionamento.Text = "ADDENDO" & vbCrLf & vbCrLf & "SOMMA" & vbCrLf & vbCrLf & "MINUENDO " & vbCrLf & vbCrLf & "SOTTRAENDO" & vbCrLf & vbCrLf & "RESTO" & vbCrLf & vbCrLf & "FATTORE" & vbCrLf & vbCrLf & "PRODOTTO" & vbCrLf & vbCrLf & "DIVIDENDO" & vbCrLf & vbCrLf & "DIVISORE" & vbCrLf & vbCrLf & "QUOTO"
            ' Prepends to the shared header, so every later question carries this hint.
            DOMANDA = " Leggi in ALTO (operazione tra parole) " & vbCrLf & DOMANDA
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & dato3
            risposta = "MINUENDO"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & dato2
            risposta = "SOTTRAENDO"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & datoy
            risposta = "RESTO"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            ' The inverse equation 80 + 200 = 280 expects ADDENDO twice, then SOMMA.
            Label1.Text = datoy & " + " & dato2 & " = " & dato3
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & datoy
            risposta = "ADDENDO"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & dato2
            risposta = "ADDENDO"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            domSingola = "Scegli la parola giusta   " & vbCrLf & "nella nomenclatura a destra" & vbCrLf & "per " & dato3
            risposta = "SOMMA"
            controllo()
            If rispostaUtente = "C" Then Exit Sub
            LblDomanda.Text = " ABBIAMO DAVVERO FINITO"
            ' Only after the last answer does the exit button appear.
            btnEsco.Visible = True


        End If

    End Sub

    ''' <summary>
    ''' Hides the labels of the worked scheme and recolors the form; Label1 and LblCorrezione keep
    ''' their state, so callers show again only what they need.
    ''' </summary>
    Sub cancella()
        lblAddUno.Visible = False
        lblAddDue.Visible = False
        lblDatox.Visible = False
        LblDatoy.Visible = False
        LblDato1.Visible = False
        LblDato2.Visible = False
        LblDatoy2.Visible = False
        LblDato3.Visible = False
        Button1.Visible = False
        LblDomanda.Visible = False
        lblRagionamento.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        lblAddUno.Visible = False
        lblAdd2bis.Visible = False
        lblAddDue.Visible = False
        BackColor = Color.Coral

    End Sub

    Private Sub TxtRisposte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closes the application when the exercise is finished.
    ''' </summary>
    Private Sub btnEsco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsco.Click
        Application.Exit()
    End Sub

    Private Sub LblDomanda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblDomanda.Click

    End Sub
End Class
