<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEffettoSuperficieGrafico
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
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiValoreK = New System.Windows.Forms.Label()
        Me.EtiQuadro = New System.Windows.Forms.Label()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.TxtAsseX = New System.Windows.Forms.TextBox()
        Me.GraficoEffetto = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LstTipoRugosita = New System.Windows.Forms.ListBox()
        Me.CmbTipoRugosita = New System.Windows.Forms.ComboBox()
        Me.MTxtParametro = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 113)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Tens. Rottura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 181)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Valore Cs"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(179, 34)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(647, 25)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Coefficiente Effetto Rugosità Superficie"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiValoreK
        '
        Me.EtiValoreK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiValoreK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiValoreK.Location = New System.Drawing.Point(110, 175)
        Me.EtiValoreK.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.EtiValoreK.Name = "EtiValoreK"
        Me.EtiValoreK.Size = New System.Drawing.Size(60, 22)
        Me.EtiValoreK.TabIndex = 39
        Me.EtiValoreK.Text = "Label1"
        Me.EtiValoreK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiQuadro
        '
        Me.EtiQuadro.AutoSize = True
        Me.EtiQuadro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuadro.Location = New System.Drawing.Point(14, 41)
        Me.EtiQuadro.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.EtiQuadro.Name = "EtiQuadro"
        Me.EtiQuadro.Size = New System.Drawing.Size(15, 16)
        Me.EtiQuadro.TabIndex = 38
        Me.EtiQuadro.Text = "1"
        Me.EtiQuadro.Visible = False
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(220, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(5)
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
        Me.CmdAggiorna.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(110, 23)
        Me.CmdAggiorna.TabIndex = 3
        Me.CmdAggiorna.Text = "Aggiorna"
        Me.CmdAggiorna.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(720, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(5)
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
        Me.CmdDisegna.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdDisegna.Name = "CmdDisegna"
        Me.CmdDisegna.Size = New System.Drawing.Size(110, 23)
        Me.CmdDisegna.TabIndex = 0
        Me.CmdDisegna.Text = "Disegna"
        Me.CmdDisegna.UseVisualStyleBackColor = True
        '
        'TxtAsseX
        '
        Me.TxtAsseX.Location = New System.Drawing.Point(110, 110)
        Me.TxtAsseX.Margin = New System.Windows.Forms.Padding(5)
        Me.TxtAsseX.Name = "TxtAsseX"
        Me.TxtAsseX.Size = New System.Drawing.Size(60, 22)
        Me.TxtAsseX.TabIndex = 40
        Me.TxtAsseX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GraficoEffetto
        '
        Me.GraficoEffetto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GraficoEffetto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GraficoEffetto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraficoEffetto.Location = New System.Drawing.Point(179, 72)
        Me.GraficoEffetto.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.GraficoEffetto.Name = "GraficoEffetto"
        Me.GraficoEffetto.Size = New System.Drawing.Size(650, 500)
        Me.GraficoEffetto.TabIndex = 37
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
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(832, 25)
        Me.Panel1.TabIndex = 36
        '
        'LstTipoRugosita
        '
        Me.LstTipoRugosita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstTipoRugosita.FormattingEnabled = True
        Me.LstTipoRugosita.ItemHeight = 16
        Me.LstTipoRugosita.Items.AddRange(New Object() {"Rettificato fine", "Rettificato di mezza finezza", "Lavorato Fine", "Lavorato di mezza finezza", "Sgrossato medio", "Sgrossato", "Grezzo"})
        Me.LstTipoRugosita.Location = New System.Drawing.Point(5, 278)
        Me.LstTipoRugosita.Margin = New System.Windows.Forms.Padding(4)
        Me.LstTipoRugosita.Name = "LstTipoRugosita"
        Me.LstTipoRugosita.Size = New System.Drawing.Size(168, 116)
        Me.LstTipoRugosita.TabIndex = 46
        Me.LstTipoRugosita.Visible = False
        '
        'CmbTipoRugosita
        '
        Me.CmbTipoRugosita.FormattingEnabled = True
        Me.CmbTipoRugosita.Items.AddRange(New Object() {"Rettificato fine", "Rettificato di mezza finezza", "Lavorato Fine", "Lavorato di mezza finezza", "Sgrossato medio", "Sgrossato", "Grezzo"})
        Me.CmbTipoRugosita.Location = New System.Drawing.Point(4, 72)
        Me.CmbTipoRugosita.Margin = New System.Windows.Forms.Padding(4)
        Me.CmbTipoRugosita.Name = "CmbTipoRugosita"
        Me.CmbTipoRugosita.Size = New System.Drawing.Size(166, 24)
        Me.CmbTipoRugosita.TabIndex = 47
        '
        'MTxtParametro
        '
        Me.MTxtParametro.Location = New System.Drawing.Point(110, 141)
        Me.MTxtParametro.Margin = New System.Windows.Forms.Padding(4)
        Me.MTxtParametro.Name = "MTxtParametro"
        Me.MTxtParametro.Size = New System.Drawing.Size(60, 22)
        Me.MTxtParametro.TabIndex = 48
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 144)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Rugosità"
        '
        'FrmEffettoSuperficieGrafico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 573)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.MTxtParametro)
        Me.Controls.Add(Me.CmbTipoRugosita)
        Me.Controls.Add(Me.LstTipoRugosita)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiValoreK)
        Me.Controls.Add(Me.EtiQuadro)
        Me.Controls.Add(Me.TxtAsseX)
        Me.Controls.Add(Me.GraficoEffetto)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEffettoSuperficieGrafico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Effetto Rugosità Superficie"
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EtiValoreK As System.Windows.Forms.Label
    Friend WithEvents EtiQuadro As System.Windows.Forms.Label
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents TxtAsseX As System.Windows.Forms.TextBox
    Friend WithEvents GraficoEffetto As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LstTipoRugosita As System.Windows.Forms.ListBox
    Friend WithEvents CmbTipoRugosita As System.Windows.Forms.ComboBox
    Friend WithEvents MTxtParametro As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
