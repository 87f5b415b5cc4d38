<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnAvvio = New System.Windows.Forms.Button()
        Me.LblTesto = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnContinua = New System.Windows.Forms.Button()
        Me.BtnCopiatesto = New System.Windows.Forms.Button()
        Me.LblErrore = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnAvvio
        '
        Me.BtnAvvio.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAvvio.Location = New System.Drawing.Point(339, 303)
        Me.BtnAvvio.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BtnAvvio.Name = "BtnAvvio"
        Me.BtnAvvio.Size = New System.Drawing.Size(339, 80)
        Me.BtnAvvio.TabIndex = 0
        Me.BtnAvvio.Text = "CLICCA PER INIZIARE"
        Me.BtnAvvio.UseVisualStyleBackColor = True
        Me.BtnAvvio.Visible = False
        '
        'LblTesto
        '
        Me.LblTesto.AutoSize = True
        Me.LblTesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTesto.Location = New System.Drawing.Point(138, 45)
        Me.LblTesto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTesto.Name = "LblTesto"
        Me.LblTesto.Size = New System.Drawing.Size(82, 25)
        Me.LblTesto.TabIndex = 1
        Me.LblTesto.Text = "TESTO"
        Me.LblTesto.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.Location = New System.Drawing.Point(56, 203)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(704, 102)
        Me.TextBox1.TabIndex = 2
        '
        'btnContinua
        '
        Me.btnContinua.Location = New System.Drawing.Point(239, 396)
        Me.btnContinua.Name = "btnContinua"
        Me.btnContinua.Size = New System.Drawing.Size(89, 38)
        Me.btnContinua.TabIndex = 3
        Me.btnContinua.Text = "continua"
        Me.btnContinua.UseVisualStyleBackColor = True
        Me.btnContinua.Visible = False
        '
        'BtnCopiatesto
        '
        Me.BtnCopiatesto.Location = New System.Drawing.Point(187, 134)
        Me.BtnCopiatesto.Name = "BtnCopiatesto"
        Me.BtnCopiatesto.Size = New System.Drawing.Size(402, 35)
        Me.BtnCopiatesto.TabIndex = 4
        Me.BtnCopiatesto.Text = "Copia il testo del problema"
        Me.BtnCopiatesto.UseVisualStyleBackColor = True
        Me.BtnCopiatesto.Visible = False
        '
        'LblErrore
        '
        Me.LblErrore.AutoSize = True
        Me.LblErrore.BackColor = System.Drawing.Color.Red
        Me.LblErrore.Location = New System.Drawing.Point(59, 337)
        Me.LblErrore.Name = "LblErrore"
        Me.LblErrore.Size = New System.Drawing.Size(51, 20)
        Me.LblErrore.TabIndex = 5
        Me.LblErrore.Text = "errore"
        Me.LblErrore.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(653, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 76)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "  NON   Voglio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " la demo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(653, 347)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(234, 76)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Voglio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " la demo"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 583)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblErrore)
        Me.Controls.Add(Me.BtnCopiatesto)
        Me.Controls.Add(Me.btnContinua)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LblTesto)
        Me.Controls.Add(Me.BtnAvvio)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnAvvio As System.Windows.Forms.Button
    Friend WithEvents LblTesto As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnContinua As System.Windows.Forms.Button
    Friend WithEvents BtnCopiatesto As System.Windows.Forms.Button
    Friend WithEvents LblErrore As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
