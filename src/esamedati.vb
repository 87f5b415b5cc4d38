Public Class esamedati
    Dim frase1 As String = "Sul suo furgone il fruttivendolo ha già caricato 160 kg tra pere, mele e banane."
    Dim frase2 As String = "In magazzino ha 280 kg di patate, ne lascia 200 kg e "
    Dim frase3 As String = "carica le altre sul furgone. Quanti kg ha caricato tra frutta e patate?"


    Dim dato1 As String = "kg FRUTTA CARICATI" ' primo dato
    Dim numDato1 As Integer = 160
    Dim dato2 As String = "kg PATATE" ' secondo dato
    Dim numDato2 As Integer = 280
    Dim dato3 As String = "kg PATATE NON CARICATI" ' terzo dato
    Dim numDato3 As Integer = 200
    Dim expr As String = "(280-200)+160"

    ''' <summary>
    ''' Partial result of the first step: numDato2 minus numDato3, 280 - 200 = 80. The full
    ''' expression then adds numDato1: 80 + 160 = 240 kg.
    ''' </summary>
    Dim numRisul1 As Integer = 80
    Dim risul1 As String = "(280-200)"
    Dim risul2 As String = "(280-200)+160"

    Dim datoy As String = "kg PATATE CARICATI"
    Dim lavoro As Integer = 0
    Dim prova As Integer = 0

    Dim datox As String = "kg CARICATI"

    Dim nuovaStringa As String
    Dim numdatoy As String = "y"
    Dim numdatox As String = "x"
    Dim attenzione As String = " Attenzione alle maiuscole"
    Dim numCar As Integer
    Dim testoMio As String
    Dim salto As Integer = 0
    Dim testo As String
    Dim numerodato As Integer
   

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click


        ' primo evento: la frase poi compaiono i dati del problema e le istruzioni 
        Label1.Visible = True
        LblDati.Visible = True
        Label1.Text = frase1 & " " & vbCrLf & frase2 & vbCrLf & frase3
        LblDati.Text = dato1 & vbCrLf & vbCrLf & dato2 & vbCrLf & vbCrLf & dato3 _
            & vbCrLf & vbCrLf & datoy & vbCrLf & vbCrLf & datox
        ' The heading is added after the list is built, so it ends up above the data.
        LblDati.Text = " DATI DEL PROBLEMA " & vbCrLf & vbCrLf & LblDati.Text
        Button1.Visible = True
      

        numerodato = 1
        Button1.Text = attenzione & vbCrLf & "Copia il dato n.1 "
        TextBox1.Visible = True
        TextBox2.Visible = False ' lo rendo invisibile
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox1.Focus()


    End Sub

    Private Sub esamedati_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The designer leaves TextBox1 and TextBox3 visible, so all five copy boxes are hidden
        ' here until the problem is revealed.
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False

    End Sub

    Private Sub LblDati_Click(sender As Object, e As EventArgs) Handles LblDati.Click
        ' prosegue dopo la tabella cioè ricopia i dati
        TextBox1.Visible = True ' lo rendo visibile
        TextBox2.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        Button1.Visible = False
        TextBox1.Focus()

    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        testo = datoy ' è il quarto dato ricopiato sulla grat. orizz.
        ' As in TextBox1, the content is replaced by datoy, so the following check always
        ' succeeds.
        If TextBox4.Text <> testo Then
            TextBox4.Text = testo
            Exit Sub
        End If
        If TextBox4.Text = testo Then  ' ha copiato bene il quarto dato 
            MessageBox.Show("testo completato")
            ' abilito ricopia il quinto dato
            TextBox5.Visible = True
            Button1.Text = attenzione & vbCrLf & "Copia il dato n.5 "
            TextBox5.Focus()
        End If
       
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        testo = dato2 ' è il secondo dato ricopiato sulla grat. orizz.
        ' The content is replaced by dato2, so the following check always succeeds.
        If TextBox2.Text <> testo Then
            TextBox2.Text = testo
            Exit Sub
        End If
        If TextBox2.Text = testo Then  ' ha copiato bene il secondo dato 
            MessageBox.Show("testo completato")
            ' abilito ricopia il terzo dato
            TextBox3.Visible = True
            Button1.Text = attenzione & vbCrLf & "Copia il dato n.3 "
            TextBox3.Focus()
        End If
        
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        testo = dato3 ' è il terzo dato ricopiato sulla grat. orizz.
        ' The content is replaced by dato3, so the following check always succeeds.
        If TextBox3.Text <> testo Then
            TextBox3.Text = testo
            Exit Sub
        End If
        If TextBox3.Text = testo Then  ' ha copiato bene il terzo dato 
            MessageBox.Show("testo completato")
          
            TextBox4.Visible = True
            Button1.Text = attenzione & vbCrLf & "Copia il dato n.4 "
        End If
        TextBox4.Focus()
        
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        testo = datox ' è il quinto dato ricopiato sulla grat. orizz.
        ' The content is replaced by datox, so the following check always succeeds.
        If TextBox5.Text <> testo Then
            TextBox5.Text = testo
            Exit Sub
        End If
        If TextBox5.Text = testo Then  ' ha copiato bene il quinto dato 
            MessageBox.Show("testo completato")
            If prova = 1 Then
                TextBox1.Text = testo
            End If

            Button1.Text = "HAI FINITO DI RICOPIARE I DATI"

            btnnumeri.Visible = True
            LblDati.Visible = False
        End If
       
    End Sub
    Sub correzione()
        lblCorrezione.Visible = True
        ' Shows whatever testo holds, so each handler must set testo before calling this.
        lblCorrezione.Text = "  risposta giusta >>>>   " & testo
        MessageBox.Show("leggi il messaggio")
        ' The label is visible only while the modal message box is open and is hidden again once
        ' it is dismissed.
        lblCorrezione.Visible = False
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        ' primo dato numerico
        testo = CStr(numDato1) ' corrisponde a dato1
        testoMio = TextBox6.Text

        numCar = 0 ' azzero
        numCar = testoMio.Length ' controllo del numero dei caratteri immessi
        If numCar > testo.Length Then numCar = testo.Length
        ' Only the part of the expected number as long as the input is compared, so a correct
        ' partial entry passes. With expected "160", typing "16" is accepted and "17" is rejected.
        ' Capping numCar keeps Substring inside the string: "1600" is compared with "160" and
        ' fails.
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox6.Text <> nuovaStringa Then
            MessageBox.Show("errato")
            correzione()
            ' Clearing the box raises TextChanged again with an empty string. Substring(0, 0)
            ' gives "", which matches, so the check stays quiet until the next key.
            TextBox6.Text = ""
        End If

        If TextBox6.Text = testo Then  ' ha SCRITTO bene il numero del primo dato 
            MessageBox.Show("testo completato")
            Button1.Text = "Scrivi il numero del secondo dato "
            TextBox7.BackColor = Color.Coral
            TextBox7.Focus()
        End If
    End Sub

    Private Sub btnnumeri_Click(sender As Object, e As EventArgs) Handles btnnumeri.Click

        TextBox1.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox8.Visible = True
        TextBox9.Visible = True
        TextBox10.Visible = True
        Button1.Visible = False
        btnnumeri.Text = "scrivi il numero nella casella"
        ' The coral background marks the box expected next. The other handlers move it along to
        ' TextBox7 and TextBox8.
        TextBox6.BackColor = Color.Coral
        TextBox6.Focus()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        ' secondo dato numerico
        testo = CStr(numDato2) ' corrisponde a dato2
        testoMio = TextBox7.Text

        numCar = 0 ' azzero
        numCar = testoMio.Length ' controllo del numero dei caratteri immessi
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox7.Text <> nuovaStringa Then
            MessageBox.Show("errato")
            correzione()
            TextBox7.Text = ""
        End If

        If TextBox7.Text = testo Then  ' ha SCRITTO bene il numero del secondo dato
            MessageBox.Show("testo completato")
            Button1.Text = "Scrivi il numero del terzo dato "
            TextBox8.BackColor = Color.Coral
            TextBox8.Focus()
        End If

    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        ' terzo  dato numerico
        testo = CStr(numDato3) ' corrisponde a dato3
        testoMio = TextBox8.Text

        numCar = 0 ' azzero
        numCar = testoMio.Length ' controllo del numero dei caratteri immessi
        If numCar > testo.Length Then numCar = testo.Length
        nuovaStringa = testo.Substring(0, numCar)

        If TextBox8.Text <> nuovaStringa Then
            MessageBox.Show("errato")
            correzione()
            TextBox8.Text = ""
        End If

        If TextBox8.Text = testo Then  ' ha SCRITTO bene il numero del terzo dato

            MessageBox.Show("testo completato")
            Button1.Text = "ATTENZIONE: NON ABBIAMO ALTRI NUMERI NOTI  "
            ' No further known numbers remain, so the pupil is sent to the y box and the warning
            ' explains why.
            TextBox9.BackColor = Color.Azure
            TextBox9.Focus()
            btnAttenzione.Visible = True
            btnAttenzione.Text = " Questo numero" & vbCrLf & "è ancora da trovare." & vbCrLf &
                "Devi scrivere y"
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        testo = dato1 ' è il primo dato ricopiato sulla grat. orizz.
        ' Any keystroke replaces the box content with the expected label, so the first character
        ' typed completes the copy and moves on to the next box. The replacement raises this
        ' handler again, and that pass is the one that goes on.
        If TextBox1.Text <> testo Then
            TextBox1.Text = testo
            Exit Sub
        End If
        MessageBox.Show("testo completato")
        TextBox3.Visible = False
        TextBox2.Visible = True ' abilito successivo
        TextBox2.Focus()
        Button1.Text = attenzione & vbCrLf & "Copia il dato n.2 "

    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        ' scrive la x  
        testo = numdatox ' numero x scelto dal problema

        ' The unknowns are checked against the whole string, not a prefix, because they are one
        ' character long.
        If TextBox10.Text <> testo And TextBox10.Text <> "" Then
            MessageBox.Show("errato")
            correzione()
            TextBox10.Text = ""
        End If

        If TextBox10.Text = testo Then  ' ha SCRITTO bene la x
            MessageBox.Show("testo completato")

            Button1.Visible = False
            btnAttenzione.Visible = False
            btnnumeri.Visible = False

            btnRagionamento.Visible = True
        End If
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        ' scrive la y  
        testo = numdatoy ' numero y scelto dal problema
        testoMio = TextBox9.Text

        ' The whole text must equal "y". Any other character is reported and the box is cleared;
        ' the empty box that this leaves is not checked again.
        If TextBox9.Text <> testo And TextBox9.Text <> "" Then
            MessageBox.Show("errato")
            correzione()
            TextBox9.Text = ""
        End If

        If TextBox9.Text = testo Then  ' ha SCRITTO bene la y

            MessageBox.Show("testo completato")
            TextBox10.BackColor = Color.Azure
            TextBox10.Focus()
            Button1.Visible = False
            btnAttenzione.Text = " Anche questo numero" & vbCrLf & "è ancora da trovare." & vbCrLf &
                "Devi scrivere x"
        End If
    End Sub

    Private Sub btnRagionamento_Click(sender As Object, e As EventArgs) Handles btnRagionamento.Click
        ' The reasoning form is shown before this one closes.
        My.Forms.RAGIONAMENTO.Show()
        Me.Close()
    End Sub
End Class
