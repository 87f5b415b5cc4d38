''' <summary>
''' Runs a copy-typing exercise on a word problem about loading a van. BtnAvvio shows the problem in
''' LblTesto, and TextBox1_TextChanged checks each edit against the start of testo, which is built
''' from the three sentence fields. A mismatch shows an error and adds to errore. An exact match
''' hides the box and opens esamedati. Button1 starts the normal mode, while Button2 first sets
''' prova to 1, which makes any edit fill the box with the whole text.
''' </summary>
Public Class Form1
    Dim frase1 As String = "Sul suo furgone il fruttivendolo ha già caricato 160 kg tra pere, mele e banane."
    Dim frase2 As String = "In magazzino ha 280 kg di patate, ne lascia 200 kg e "
    Dim frase3 As String = "carica le altre sul furgone. Quanti kg ha caricato tra frutta e patate?"

    'ESEMPIO SEMPLICE
    Dim nuovaStringa As String
    Dim dato1 As String = "kg FRUTTA CARICATI"
    Dim numDato1 As Integer = 160
    Dim dato2 As String = "kg PATATE"
    Dim numDato2 As Integer = 280
    Dim dato3 As String = "kg PATATE NON CARICATI"
    Dim numDato3 As Integer = 200

    ''' <summary>
    ''' (280-200) gives numRisul1's 80, and adding numDato1's 160 gives 240, the total that frase3
    ''' asks for.
    ''' </summary>
    Dim expr As String = "(280-200)+160"

    Dim numRisul1 As Integer = 80
    Dim risul1 As String = "(280-200)"
    Dim risul2 As String = "(280-200)+160"
    Dim datoy As String = "kg PATATE CARICATI"


    Dim lavoro As Integer = 0
    Dim prova As Integer = 0
    Dim salto As Integer
    Dim datox As String = "kg CARICATI"

    Dim testoMio As String
    ''' <summary>
    ''' Fields initialise in order, so frase1 to frase3 already hold their text here. frase2 ends
    ''' with a space, so frase3 follows it directly.
    ''' </summary>
    Dim testo As String = frase1 + " " + frase2 + frase3
    Dim errore As Integer
    Dim numCar As Integer

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnAvvio_Click(sender As System.Object, e As System.EventArgs) Handles BtnAvvio.Click
        ' With lavoro at 1, esamedati opens at once, without waiting for the text to be typed.
        If (lavoro = 1) Then
            esamedati.Show()
        End If
        LblTesto.Visible = True
        BtnCopiatesto.Visible = True

        ' The label splits the sentences over three lines, but testo is one line, so the user
        ' types it without line breaks.
        LblTesto.Text = frase1 + " " + ControlChars.NewLine + frase2 + ControlChars.NewLine + frase3

        BtnAvvio.Visible = False
    End Sub

    Private Sub TextBox1_Resize(sender As System.Object, e As System.EventArgs) Handles TextBox1.Resize
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Dim testoPrec As String
        ' In demo mode (prova = 1) any change replaces the box with the whole problem text. That
        ' raises this handler again, and that pass falls through to the completion step.
        If prova = 1 Then
            If TextBox1.Text <> testo Then
                TextBox1.Text = testo
                Exit Sub
            End If
        Else
            testoMio = TextBox1.Text
            ' testo holds the problem text from the start, so keys typed before BtnAvvio_Click are
            ' checked too.
            numCar = testoMio.Length
            ' The clamp keeps Substring in range. Typing past the end makes the prefix the whole
            ' testo, and the longer box text still counts as an error.
            If numCar > testo.Length Then numCar = testo.Length
            testoPrec = testo.Substring(0, numCar)
            If TextBox1.Text <> testoPrec Then
                LblErrore.Visible = True
                LblErrore.Text = "ERRORE"
                MessageBox.Show("errato")
                ' A wrong box raises this again on every further edit, so errore grows by one per
                ' change until it is corrected.
                errore = errore + 1
            Else
                LblErrore.Visible = False
            End If

            If TextBox1.Text = testo Then
                TextBox1.Visible = False
                BtnCopiatesto.Visible = False
            Else
                Exit Sub
            End If
        End If
        MessageBox.Show("testo completato")
        esamedati.Show()
    End Sub

    Private Sub LblTesto_Click(sender As System.Object, e As System.EventArgs) Handles LblTesto.Click

    End Sub

    Private Sub BtnCopiatesto_Click(sender As System.Object, e As System.EventArgs) Handles BtnCopiatesto.Click

    End Sub


    Private Sub btnContinua_Click(sender As System.Object, e As System.EventArgs) Handles btnContinua.Click

    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        BtnAvvio.Visible = True
        ' This turns on demo mode for TextBox1_TextChanged.
        prova = 1
        salto = 1
        Button2.Visible = False
        Button1.Visible = False
        BtnAvvio.Visible = True
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' prova stays 0 here, so typing is checked character by character.
        Button2.Visible = False
        Button1.Visible = False
        BtnAvvio.Visible = True
    End Sub

End Class
