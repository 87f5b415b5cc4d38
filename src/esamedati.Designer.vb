<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class esamedati
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblDati = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.BtnContinua = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.btnnumeri = New System.Windows.Forms.Button()
        Me.btnAttenzione = New System.Windows.Forms.Button()
        Me.btnRagionamento = New System.Windows.Forms.Button()
        Me.lblCorrezione = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CLICCA"
        '
        'LblDati
        '
        Me.LblDati.AutoSize = True
        Me.LblDati.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDati.Location = New System.Drawing.Point(66, 118)
        Me.LblDati.Name = "LblDati"
        Me.LblDati.Size = New System.Drawing.Size(59, 25)
        Me.LblDati.TabIndex = 1
        Me.LblDati.Text = "DATI"
        Me.LblDati.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(435, 167)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(315, 26)
        Me.TextBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(28, 422)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(330, 79)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(435, 214)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(329, 26)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(435, 256)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(329, 26)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.WordWrap = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(435, 294)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(329, 26)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(435, 333)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(329, 26)
        Me.TextBox5.TabIndex = 7
        Me.TextBox5.Visible = False
        '
        'BtnContinua
        '
        Me.BtnContinua.Location = New System.Drawing.Point(73, 350)
        Me.BtnContinua.Name = "BtnContinua"
        Me.BtnContinua.Size = New System.Drawing.Size(123, 46)
        Me.BtnContinua.TabIndex = 8
        Me.BtnContinua.Text = "CONTINUA"
        Me.BtnContinua.UseVisualStyleBackColor = True
        Me.BtnContinua.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(310, 167)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 26)
        Me.TextBox6.TabIndex = 9
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(310, 214)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 26)
        Me.TextBox7.TabIndex = 10
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(310, 256)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 26)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(310, 294)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 26)
        Me.TextBox9.TabIndex = 12
        Me.TextBox9.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(310, 333)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 26)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Visible = False
        '
        'btnnumeri
        '
        Me.btnnumeri.Location = New System.Drawing.Point(407, 403)
        Me.btnnumeri.Name = "btnnumeri"
        Me.btnnumeri.Size = New System.Drawing.Size(279, 92)
        Me.btnnumeri.TabIndex = 14
        Me.btnnumeri.Text = "SCRIVIAMO I NUMERI " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "clicca qui"
        Me.btnnumeri.UseVisualStyleBackColor = True
        Me.btnnumeri.Visible = False
        '
        'btnAttenzione
        '
        Me.btnAttenzione.BackColor = System.Drawing.Color.Red
        Me.btnAttenzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttenzione.Location = New System.Drawing.Point(60, 387)
        Me.btnAttenzione.Name = "btnAttenzione"
        Me.btnAttenzione.Size = New System.Drawing.Size(364, 108)
        Me.btnAttenzione.TabIndex = 15
        Me.btnAttenzione.Text = "attenzione"
        Me.btnAttenzione.UseVisualStyleBackColor = False
        Me.btnAttenzione.Visible = False
        '
        'btnRagionamento
        '
        Me.btnRagionamento.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnRagionamento.Location = New System.Drawing.Point(407, 432)
        Me.btnRagionamento.Name = "btnRagionamento"
        Me.btnRagionamento.Size = New System.Drawing.Size(297, 63)
        Me.btnRagionamento.TabIndex = 16
        Me.btnRagionamento.Text = "Per continuare" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          CLICCA qui"
        Me.btnRagionamento.UseVisualStyleBackColor = False
        Me.btnRagionamento.Visible = False
        '
        'lblCorrezione
        '
        Me.lblCorrezione.AutoSize = True
        Me.lblCorrezione.BackColor = System.Drawing.Color.White
        Me.lblCorrezione.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrezione.Location = New System.Drawing.Point(69, 174)
        Me.lblCorrezione.Name = "lblCorrezione"
        Me.lblCorrezione.Size = New System.Drawing.Size(51, 18)
        Me.lblCorrezione.TabIndex = 17
        Me.lblCorrezione.Text = "Label2"
        Me.lblCorrezione.Visible = False
        '
        'esamedati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(834, 644)
        Me.Controls.Add(Me.lblCorrezione)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnRagionamento)
        Me.Controls.Add(Me.btnAttenzione)
        Me.Controls.Add(Me.btnnumeri)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.BtnContinua)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LblDati)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "esamedati"
        Me.Text = "Esame dei dati"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblDati As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents BtnContinua As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents btnnumeri As System.Windows.Forms.Button
    Friend WithEvents btnAttenzione As System.Windows.Forms.Button
    Friend WithEvents btnRagionamento As System.Windows.Forms.Button
    Friend WithEvents lblCorrezione As System.Windows.Forms.Label
End Class
