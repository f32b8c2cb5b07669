<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEffettoCorrosioneGrafico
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
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LstTipoCorrosione = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiValoreK = New System.Windows.Forms.Label()
        Me.EtiQuadro = New System.Windows.Forms.Label()
        Me.TxtAsseX = New System.Windows.Forms.TextBox()
        Me.GraficoEffetto = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.TxtParametro = New System.Windows.Forms.TextBox()
        Me.EtiValoreCo = New System.Windows.Forms.Label()
        Me.CmbTipoCorrosione = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(-85, 331)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 16)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Valore Cs"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(-85, 161)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Rugosità"
        '
        'LstTipoCorrosione
        '
        Me.LstTipoCorrosione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstTipoCorrosione.FormattingEnabled = True
        Me.LstTipoCorrosione.ItemHeight = 16
        Me.LstTipoCorrosione.Items.AddRange(New Object() {"Acqua Dolce", "Acqua Salata"})
        Me.LstTipoCorrosione.Location = New System.Drawing.Point(15, 314)
        Me.LstTipoCorrosione.Margin = New System.Windows.Forms.Padding(5)
        Me.LstTipoCorrosione.Name = "LstTipoCorrosione"
        Me.LstTipoCorrosione.Size = New System.Drawing.Size(147, 36)
        Me.LstTipoCorrosione.TabIndex = 64
        Me.LstTipoCorrosione.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-105, 123)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Tens. Rottura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-85, 380)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Valore Cs"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(172, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(597, 25)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Coefficiente Effetto Corrosione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiValoreK
        '
        Me.EtiValoreK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiValoreK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiValoreK.Location = New System.Drawing.Point(97, 219)
        Me.EtiValoreK.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.EtiValoreK.Name = "EtiValoreK"
        Me.EtiValoreK.Size = New System.Drawing.Size(60, 22)
        Me.EtiValoreK.TabIndex = 57
        Me.EtiValoreK.Text = "Label1"
        Me.EtiValoreK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiQuadro
        '
        Me.EtiQuadro.AutoSize = True
        Me.EtiQuadro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuadro.Location = New System.Drawing.Point(96, 602)
        Me.EtiQuadro.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.EtiQuadro.Name = "EtiQuadro"
        Me.EtiQuadro.Size = New System.Drawing.Size(15, 16)
        Me.EtiQuadro.TabIndex = 56
        Me.EtiQuadro.Text = "1"
        '
        'TxtAsseX
        '
        Me.TxtAsseX.Location = New System.Drawing.Point(100, 113)
        Me.TxtAsseX.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.TxtAsseX.Name = "TxtAsseX"
        Me.TxtAsseX.Size = New System.Drawing.Size(60, 22)
        Me.TxtAsseX.TabIndex = 1
        Me.TxtAsseX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GraficoEffetto
        '
        Me.GraficoEffetto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GraficoEffetto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GraficoEffetto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraficoEffetto.Location = New System.Drawing.Point(171, 70)
        Me.GraficoEffetto.Margin = New System.Windows.Forms.Padding(7, 2, 7, 2)
        Me.GraficoEffetto.Name = "GraficoEffetto"
        Me.GraficoEffetto.Size = New System.Drawing.Size(600, 500)
        Me.GraficoEffetto.TabIndex = 55
        Me.GraficoEffetto.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdAggiorna)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdDisegna)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 25)
        Me.Panel1.TabIndex = 54
        Me.Panel1.TabStop = True
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(220, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 23)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = True
        '
        'CmdAggiorna
        '
        Me.CmdAggiorna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiorna.Location = New System.Drawing.Point(110, 0)
        Me.CmdAggiorna.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(110, 23)
        Me.CmdAggiorna.TabIndex = 3
        Me.CmdAggiorna.Text = "Aggiorna"
        Me.CmdAggiorna.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(660, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(110, 23)
        Me.CmdChiude.TabIndex = 1
        Me.CmdChiude.Text = "Chiude"
        Me.CmdChiude.UseVisualStyleBackColor = True
        '
        'CmdDisegna
        '
        Me.CmdDisegna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDisegna.Location = New System.Drawing.Point(0, 0)
        Me.CmdDisegna.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdDisegna.Name = "CmdDisegna"
        Me.CmdDisegna.Size = New System.Drawing.Size(110, 23)
        Me.CmdDisegna.TabIndex = 0
        Me.CmdDisegna.Text = "Disegna"
        Me.CmdDisegna.UseVisualStyleBackColor = True
        '
        'TxtParametro
        '
        Me.TxtParametro.Location = New System.Drawing.Point(100, 147)
        Me.TxtParametro.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.TxtParametro.Name = "TxtParametro"
        Me.TxtParametro.Size = New System.Drawing.Size(60, 22)
        Me.TxtParametro.TabIndex = 2
        Me.TxtParametro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiValoreCo
        '
        Me.EtiValoreCo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiValoreCo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiValoreCo.Location = New System.Drawing.Point(100, 185)
        Me.EtiValoreCo.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.EtiValoreCo.Name = "EtiValoreCo"
        Me.EtiValoreCo.Size = New System.Drawing.Size(60, 22)
        Me.EtiValoreCo.TabIndex = 73
        Me.EtiValoreCo.Text = "Label1"
        Me.EtiValoreCo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbTipoCorrosione
        '
        Me.CmbTipoCorrosione.FormattingEnabled = True
        Me.CmbTipoCorrosione.Items.AddRange(New Object() {"Acqua Dolce", "Acqua Salata"})
        Me.CmbTipoCorrosione.Location = New System.Drawing.Point(10, 79)
        Me.CmbTipoCorrosione.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoCorrosione.Name = "CmbTipoCorrosione"
        Me.CmbTipoCorrosione.Size = New System.Drawing.Size(150, 24)
        Me.CmbTipoCorrosione.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "Tens. Rott."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 16)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "Parametro"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 225)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 16)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "Valore Cs"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 191)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 16)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Valore Co"
        '
        'FrmEffettoCorrosioneGrafico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 573)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CmbTipoCorrosione)
        Me.Controls.Add(Me.EtiValoreCo)
        Me.Controls.Add(Me.TxtParametro)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LstTipoCorrosione)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiValoreK)
        Me.Controls.Add(Me.EtiQuadro)
        Me.Controls.Add(Me.TxtAsseX)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GraficoEffetto)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEffettoCorrosioneGrafico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Effetto Corrosione"
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LstTipoCorrosione As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EtiValoreK As System.Windows.Forms.Label
    Friend WithEvents EtiQuadro As System.Windows.Forms.Label
    Friend WithEvents TxtAsseX As System.Windows.Forms.TextBox
    Friend WithEvents GraficoEffetto As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents TxtParametro As System.Windows.Forms.TextBox
    Friend WithEvents EtiValoreCo As System.Windows.Forms.Label
    Friend WithEvents CmbTipoCorrosione As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
