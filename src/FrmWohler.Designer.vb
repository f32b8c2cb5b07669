<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWohler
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdMateriale = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.Grafico = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MTxtCicliLimiteFatica = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MtxtFatica = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtRottura = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtSnervamento = New System.Windows.Forms.MaskedTextBox()
        Me.EtiNomeMateriale = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbCKTensioniMedie = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FattoreCq = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCc = New System.Windows.Forms.MaskedTextBox()
        Me.CkCalcolaConCoefficienti = New System.Windows.Forms.CheckBox()
        Me.FattoreKF = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCs = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCd = New System.Windows.Forms.MaskedTextBox()
        Me.EtiForma = New System.Windows.Forms.Label()
        Me.EtiCoefficienteRiduzione = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.EtiTensAmpiezzaFaticaLavoro = New System.Windows.Forms.Label()
        Me.EtiTensAmpiezzaOligociclica = New System.Windows.Forms.Label()
        Me.EtiNUmCicliOligo = New System.Windows.Forms.Label()
        Me.EtiCoeffA = New System.Windows.Forms.Label()
        Me.EtiCoeffC = New System.Windows.Forms.Label()
        Me.EtiTensFaticaLavoro = New System.Windows.Forms.Label()
        Me.OpzLogaritmico = New System.Windows.Forms.RadioButton()
        Me.OpzNormale = New System.Windows.Forms.RadioButton()
        Me.OpzSEmilogaritmico = New System.Windows.Forms.RadioButton()
        Me.OptTensione = New System.Windows.Forms.RadioButton()
        Me.OptCicli = New System.Windows.Forms.RadioButton()
        Me.EtiTensOligociclica = New System.Windows.Forms.Label()
        Me.EtiNumCicliFaticaLavoro = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtCicliFaticaLavoro = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtMassimaLavoro = New System.Windows.Forms.TextBox()
        Me.TxtMediaLavoro = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Risultati = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EtiTensAmpiezzaLavoro = New System.Windows.Forms.Label()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Risultati.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdMateriale)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdDisegna)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1149, 30)
        Me.Panel1.TabIndex = 8
        '
        'CmdNuovo
        '
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Location = New System.Drawing.Point(379, 0)
        Me.CmdNuovo.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(147, 28)
        Me.CmdNuovo.TabIndex = 5
        Me.CmdNuovo.Text = "Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = True
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(232, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(147, 28)
        Me.CmdStampa.TabIndex = 4
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = True
        '
        'CmdMateriale
        '
        Me.CmdMateriale.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdMateriale.Location = New System.Drawing.Point(116, 0)
        Me.CmdMateriale.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdMateriale.Name = "CmdMateriale"
        Me.CmdMateriale.Size = New System.Drawing.Size(116, 28)
        Me.CmdMateriale.TabIndex = 2
        Me.CmdMateriale.Text = "Materiale"
        Me.CmdMateriale.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(1031, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(116, 28)
        Me.CmdChiude.TabIndex = 1
        Me.CmdChiude.Text = "Chiude"
        Me.CmdChiude.UseVisualStyleBackColor = True
        '
        'CmdDisegna
        '
        Me.CmdDisegna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDisegna.Location = New System.Drawing.Point(0, 0)
        Me.CmdDisegna.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdDisegna.Name = "CmdDisegna"
        Me.CmdDisegna.Size = New System.Drawing.Size(116, 28)
        Me.CmdDisegna.TabIndex = 0
        Me.CmdDisegna.Text = "Disegna"
        Me.CmdDisegna.UseVisualStyleBackColor = True
        '
        'Grafico
        '
        Me.Grafico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grafico.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Grafico.Location = New System.Drawing.Point(296, 38)
        Me.Grafico.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Grafico.Name = "Grafico"
        Me.Grafico.Size = New System.Drawing.Size(850, 659)
        Me.Grafico.TabIndex = 26
        Me.Grafico.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MTxtCicliLimiteFatica)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.MtxtFatica)
        Me.GroupBox1.Controls.Add(Me.MtxtRottura)
        Me.GroupBox1.Controls.Add(Me.MtxtSnervamento)
        Me.GroupBox1.Controls.Add(Me.EtiNomeMateriale)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 37)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(280, 144)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati Materiali"
        '
        'MTxtCicliLimiteFatica
        '
        Me.MTxtCicliLimiteFatica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtCicliLimiteFatica.Location = New System.Drawing.Point(185, 114)
        Me.MTxtCicliLimiteFatica.Margin = New System.Windows.Forms.Padding(4)
        Me.MTxtCicliLimiteFatica.Name = "MTxtCicliLimiteFatica"
        Me.MTxtCicliLimiteFatica.Size = New System.Drawing.Size(31, 22)
        Me.MTxtCicliLimiteFatica.TabIndex = 3
        Me.MTxtCicliLimiteFatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MTxtCicliLimiteFatica.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(219, 119)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 15)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Mcicli"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(141, 119)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "MPa"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(141, 90)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "MPa"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtFatica
        '
        Me.MtxtFatica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtFatica.Location = New System.Drawing.Point(90, 114)
        Me.MtxtFatica.Margin = New System.Windows.Forms.Padding(4)
        Me.MtxtFatica.Name = "MtxtFatica"
        Me.MtxtFatica.Size = New System.Drawing.Size(50, 22)
        Me.MtxtFatica.TabIndex = 2
        Me.MtxtFatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtFatica.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MtxtRottura
        '
        Me.MtxtRottura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtRottura.Location = New System.Drawing.Point(90, 61)
        Me.MtxtRottura.Margin = New System.Windows.Forms.Padding(4)
        Me.MtxtRottura.Name = "MtxtRottura"
        Me.MtxtRottura.Size = New System.Drawing.Size(50, 22)
        Me.MtxtRottura.TabIndex = 0
        Me.MtxtRottura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtRottura.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MtxtSnervamento
        '
        Me.MtxtSnervamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtSnervamento.Location = New System.Drawing.Point(90, 87)
        Me.MtxtSnervamento.Margin = New System.Windows.Forms.Padding(4)
        Me.MtxtSnervamento.Name = "MtxtSnervamento"
        Me.MtxtSnervamento.Size = New System.Drawing.Size(50, 22)
        Me.MtxtSnervamento.TabIndex = 1
        Me.MtxtSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MtxtSnervamento.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'EtiNomeMateriale
        '
        Me.EtiNomeMateriale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNomeMateriale.Location = New System.Drawing.Point(88, 26)
        Me.EtiNomeMateriale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNomeMateriale.Name = "EtiNomeMateriale"
        Me.EtiNomeMateriale.Size = New System.Drawing.Size(184, 26)
        Me.EtiNomeMateriale.TabIndex = 5
        Me.EtiNomeMateriale.Text = "Materiale"
        Me.EtiNomeMateriale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(141, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "MPa"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 120)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Limite Fatica"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Rottura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Snervamento"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        '
        'CmbCKTensioniMedie
        '
        Me.CmbCKTensioniMedie.Enabled = False
        Me.CmbCKTensioniMedie.FormattingEnabled = True
        Me.CmbCKTensioniMedie.Items.AddRange(New Object() {"50", "100", "150", "200", "250"})
        Me.CmbCKTensioniMedie.Location = New System.Drawing.Point(207, 15)
        Me.CmbCKTensioniMedie.Name = "CmbCKTensioniMedie"
        Me.CmbCKTensioniMedie.Size = New System.Drawing.Size(68, 148)
        Me.CmbCKTensioniMedie.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = "<"
        Me.GroupBox4.Controls.Add(Me.FattoreCq)
        Me.GroupBox4.Controls.Add(Me.FattoreCc)
        Me.GroupBox4.Controls.Add(Me.CkCalcolaConCoefficienti)
        Me.GroupBox4.Controls.Add(Me.FattoreKF)
        Me.GroupBox4.Controls.Add(Me.FattoreCs)
        Me.GroupBox4.Controls.Add(Me.FattoreCd)
        Me.GroupBox4.Controls.Add(Me.EtiForma)
        Me.GroupBox4.Controls.Add(Me.EtiCoefficienteRiduzione)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(11, 293)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(280, 127)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Riduzioni"
        '
        'FattoreCq
        '
        Me.FattoreCq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCq.Location = New System.Drawing.Point(184, 52)
        Me.FattoreCq.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCq.Mask = "#,###"
        Me.FattoreCq.Name = "FattoreCq"
        Me.FattoreCq.Size = New System.Drawing.Size(55, 22)
        Me.FattoreCq.TabIndex = 4
        Me.FattoreCq.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCq, "Fattore di correzione per TIPO SEZIONE")
        '
        'FattoreCc
        '
        Me.FattoreCc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCc.Location = New System.Drawing.Point(184, 25)
        Me.FattoreCc.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCc.Mask = "#,###"
        Me.FattoreCc.Name = "FattoreCc"
        Me.FattoreCc.Size = New System.Drawing.Size(55, 22)
        Me.FattoreCc.TabIndex = 3
        Me.FattoreCc.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCc, "Fattore di correzione per corrosione  Ctrl + C")
        '
        'CkCalcolaConCoefficienti
        '
        Me.CkCalcolaConCoefficienti.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CkCalcolaConCoefficienti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCalcolaConCoefficienti.Location = New System.Drawing.Point(30, 102)
        Me.CkCalcolaConCoefficienti.Margin = New System.Windows.Forms.Padding(4)
        Me.CkCalcolaConCoefficienti.Name = "CkCalcolaConCoefficienti"
        Me.CkCalcolaConCoefficienti.Size = New System.Drawing.Size(77, 18)
        Me.CkCalcolaConCoefficienti.TabIndex = 5
        Me.CkCalcolaConCoefficienti.Text = "Applica"
        Me.CkCalcolaConCoefficienti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CkCalcolaConCoefficienti.UseVisualStyleBackColor = True
        '
        'FattoreKF
        '
        Me.FattoreKF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreKF.Location = New System.Drawing.Point(58, 74)
        Me.FattoreKF.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreKF.Mask = "#,###"
        Me.FattoreKF.Name = "FattoreKF"
        Me.FattoreKF.Size = New System.Drawing.Size(50, 22)
        Me.FattoreKF.TabIndex = 2
        Me.FattoreKF.Text = "1"
        '
        'FattoreCs
        '
        Me.FattoreCs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCs.Location = New System.Drawing.Point(58, 46)
        Me.FattoreCs.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCs.Mask = "#,###"
        Me.FattoreCs.Name = "FattoreCs"
        Me.FattoreCs.Size = New System.Drawing.Size(50, 22)
        Me.FattoreCs.TabIndex = 1
        Me.FattoreCs.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCs, "Fattore di correzione per rugosità superficie Ctrl +S")
        '
        'FattoreCd
        '
        Me.FattoreCd.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.FattoreCd.Enabled = False
        Me.FattoreCd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCd.Location = New System.Drawing.Point(58, 20)
        Me.FattoreCd.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCd.Mask = "#,###"
        Me.FattoreCd.Name = "FattoreCd"
        Me.FattoreCd.Size = New System.Drawing.Size(50, 22)
        Me.FattoreCd.TabIndex = 0
        Me.FattoreCd.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCd, "Fattore di correzione per Diametro Diverso da 10 mm  Ctrl + D")
        '
        'EtiForma
        '
        Me.EtiForma.AutoSize = True
        Me.EtiForma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiForma.Location = New System.Drawing.Point(244, 57)
        Me.EtiForma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiForma.Name = "EtiForma"
        Me.EtiForma.Size = New System.Drawing.Size(15, 15)
        Me.EtiForma.TabIndex = 25
        Me.EtiForma.Text = "C"
        '
        'EtiCoefficienteRiduzione
        '
        Me.EtiCoefficienteRiduzione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoefficienteRiduzione.Location = New System.Drawing.Point(184, 79)
        Me.EtiCoefficienteRiduzione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCoefficienteRiduzione.Name = "EtiCoefficienteRiduzione"
        Me.EtiCoefficienteRiduzione.Size = New System.Drawing.Size(55, 21)
        Me.EtiCoefficienteRiduzione.TabIndex = 27
        Me.EtiCoefficienteRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(141, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 15)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Totale"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(155, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Cq"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(155, 32)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 15)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Cc"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 79)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Kf"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 54)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Cs"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 27)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 15)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Cd"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 74)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 15)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "Numero di cicli"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 20)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 15)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Tensione Media"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(166, 43)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 15)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "MPa"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(166, 118)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 15)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "MPa"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 47)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 15)
        Me.Label16.TabIndex = 41
        Me.Label16.Text = "Tensione Max"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(166, 18)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 15)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "MPa"
        '
        'EtiTensAmpiezzaFaticaLavoro
        '
        Me.EtiTensAmpiezzaFaticaLavoro.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTensAmpiezzaFaticaLavoro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensAmpiezzaFaticaLavoro.Location = New System.Drawing.Point(104, 140)
        Me.EtiTensAmpiezzaFaticaLavoro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensAmpiezzaFaticaLavoro.Name = "EtiTensAmpiezzaFaticaLavoro"
        Me.EtiTensAmpiezzaFaticaLavoro.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensAmpiezzaFaticaLavoro.TabIndex = 43
        Me.EtiTensAmpiezzaFaticaLavoro.Text = "Label6"
        Me.EtiTensAmpiezzaFaticaLavoro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTensAmpiezzaOligociclica
        '
        Me.EtiTensAmpiezzaOligociclica.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTensAmpiezzaOligociclica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensAmpiezzaOligociclica.Location = New System.Drawing.Point(104, 65)
        Me.EtiTensAmpiezzaOligociclica.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensAmpiezzaOligociclica.Name = "EtiTensAmpiezzaOligociclica"
        Me.EtiTensAmpiezzaOligociclica.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensAmpiezzaOligociclica.TabIndex = 44
        Me.EtiTensAmpiezzaOligociclica.Text = "Label6"
        Me.EtiTensAmpiezzaOligociclica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiNUmCicliOligo
        '
        Me.EtiNUmCicliOligo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNUmCicliOligo.Location = New System.Drawing.Point(214, 166)
        Me.EtiNUmCicliOligo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNUmCicliOligo.Name = "EtiNUmCicliOligo"
        Me.EtiNUmCicliOligo.Size = New System.Drawing.Size(55, 21)
        Me.EtiNUmCicliOligo.TabIndex = 45
        Me.EtiNUmCicliOligo.Text = "Label6"
        Me.EtiNUmCicliOligo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiCoeffA
        '
        Me.EtiCoeffA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoeffA.Location = New System.Drawing.Point(42, 165)
        Me.EtiCoeffA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCoeffA.Name = "EtiCoeffA"
        Me.EtiCoeffA.Size = New System.Drawing.Size(86, 21)
        Me.EtiCoeffA.TabIndex = 46
        Me.EtiCoeffA.Text = "Label6"
        Me.EtiCoeffA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiCoeffC
        '
        Me.EtiCoeffC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoeffC.Location = New System.Drawing.Point(42, 190)
        Me.EtiCoeffC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCoeffC.Name = "EtiCoeffC"
        Me.EtiCoeffC.Size = New System.Drawing.Size(85, 21)
        Me.EtiCoeffC.TabIndex = 47
        Me.EtiCoeffC.Text = "Label6"
        Me.EtiCoeffC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTensFaticaLavoro
        '
        Me.EtiTensFaticaLavoro.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTensFaticaLavoro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensFaticaLavoro.Location = New System.Drawing.Point(104, 90)
        Me.EtiTensFaticaLavoro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensFaticaLavoro.Name = "EtiTensFaticaLavoro"
        Me.EtiTensFaticaLavoro.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensFaticaLavoro.TabIndex = 48
        Me.EtiTensFaticaLavoro.Text = "Label6"
        Me.EtiTensFaticaLavoro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpzLogaritmico
        '
        Me.OpzLogaritmico.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzLogaritmico.BackColor = System.Drawing.SystemColors.Control
        Me.OpzLogaritmico.Checked = True
        Me.OpzLogaritmico.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzLogaritmico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzLogaritmico.Location = New System.Drawing.Point(4, 20)
        Me.OpzLogaritmico.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzLogaritmico.Name = "OpzLogaritmico"
        Me.OpzLogaritmico.Size = New System.Drawing.Size(89, 28)
        Me.OpzLogaritmico.TabIndex = 49
        Me.OpzLogaritmico.TabStop = True
        Me.OpzLogaritmico.Text = "Logaritmico"
        Me.OpzLogaritmico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzLogaritmico.UseVisualStyleBackColor = True
        '
        'OpzNormale
        '
        Me.OpzNormale.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzNormale.BackColor = System.Drawing.SystemColors.Control
        Me.OpzNormale.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzNormale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzNormale.Location = New System.Drawing.Point(186, 20)
        Me.OpzNormale.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzNormale.Name = "OpzNormale"
        Me.OpzNormale.Size = New System.Drawing.Size(89, 28)
        Me.OpzNormale.TabIndex = 50
        Me.OpzNormale.Text = "Normale"
        Me.OpzNormale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzNormale.UseVisualStyleBackColor = False
        '
        'OpzSEmilogaritmico
        '
        Me.OpzSEmilogaritmico.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzSEmilogaritmico.BackColor = System.Drawing.SystemColors.Control
        Me.OpzSEmilogaritmico.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzSEmilogaritmico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzSEmilogaritmico.Location = New System.Drawing.Point(95, 20)
        Me.OpzSEmilogaritmico.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.OpzSEmilogaritmico.Name = "OpzSEmilogaritmico"
        Me.OpzSEmilogaritmico.Size = New System.Drawing.Size(89, 28)
        Me.OpzSEmilogaritmico.TabIndex = 51
        Me.OpzSEmilogaritmico.Text = "Semilogaritm"
        Me.OpzSEmilogaritmico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzSEmilogaritmico.UseVisualStyleBackColor = False
        '
        'OptTensione
        '
        Me.OptTensione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTensione.Checked = True
        Me.OptTensione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OptTensione.Location = New System.Drawing.Point(196, 45)
        Me.OptTensione.Margin = New System.Windows.Forms.Padding(4)
        Me.OptTensione.Name = "OptTensione"
        Me.OptTensione.Size = New System.Drawing.Size(76, 19)
        Me.OptTensione.TabIndex = 54
        Me.OptTensione.TabStop = True
        Me.OptTensione.Text = "Tensione"
        Me.OptTensione.UseVisualStyleBackColor = False
        '
        'OptCicli
        '
        Me.OptCicli.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptCicli.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OptCicli.Location = New System.Drawing.Point(196, 72)
        Me.OptCicli.Margin = New System.Windows.Forms.Padding(4)
        Me.OptCicli.Name = "OptCicli"
        Me.OptCicli.Size = New System.Drawing.Size(76, 19)
        Me.OptCicli.TabIndex = 56
        Me.OptCicli.Text = "Cicli"
        Me.OptCicli.UseVisualStyleBackColor = False
        '
        'EtiTensOligociclica
        '
        Me.EtiTensOligociclica.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTensOligociclica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensOligociclica.Location = New System.Drawing.Point(104, 40)
        Me.EtiTensOligociclica.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensOligociclica.Name = "EtiTensOligociclica"
        Me.EtiTensOligociclica.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensOligociclica.TabIndex = 57
        Me.EtiTensOligociclica.Text = "Label6"
        Me.EtiTensOligociclica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiNumCicliFaticaLavoro
        '
        Me.EtiNumCicliFaticaLavoro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNumCicliFaticaLavoro.Location = New System.Drawing.Point(176, 189)
        Me.EtiNumCicliFaticaLavoro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNumCicliFaticaLavoro.Name = "EtiNumCicliFaticaLavoro"
        Me.EtiNumCicliFaticaLavoro.Size = New System.Drawing.Size(93, 21)
        Me.EtiNumCicliFaticaLavoro.TabIndex = 59
        Me.EtiNumCicliFaticaLavoro.Text = "Label6"
        Me.EtiNumCicliFaticaLavoro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtCicliFaticaLavoro)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.TxtMassimaLavoro)
        Me.GroupBox2.Controls.Add(Me.TxtMediaLavoro)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.OptCicli)
        Me.GroupBox2.Controls.Add(Me.OptTensione)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(279, 102)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dati Lavoro"
        '
        'TxtCicliFaticaLavoro
        '
        Me.TxtCicliFaticaLavoro.Enabled = False
        Me.TxtCicliFaticaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCicliFaticaLavoro.Location = New System.Drawing.Point(107, 70)
        Me.TxtCicliFaticaLavoro.MaxLength = 4
        Me.TxtCicliFaticaLavoro.Name = "TxtCicliFaticaLavoro"
        Me.TxtCicliFaticaLavoro.Size = New System.Drawing.Size(50, 22)
        Me.TxtCicliFaticaLavoro.TabIndex = 2
        Me.TxtCicliFaticaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(161, 74)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 15)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "kcicli"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(160, 47)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 15)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "MPa"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(161, 20)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(33, 15)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "MPa"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMassimaLavoro
        '
        Me.TxtMassimaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMassimaLavoro.Location = New System.Drawing.Point(107, 43)
        Me.TxtMassimaLavoro.MaxLength = 4
        Me.TxtMassimaLavoro.Name = "TxtMassimaLavoro"
        Me.TxtMassimaLavoro.Size = New System.Drawing.Size(50, 22)
        Me.TxtMassimaLavoro.TabIndex = 1
        Me.TxtMassimaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMediaLavoro
        '
        Me.TxtMediaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMediaLavoro.Location = New System.Drawing.Point(107, 16)
        Me.TxtMediaLavoro.MaxLength = 4
        Me.TxtMediaLavoro.Name = "TxtMediaLavoro"
        Me.TxtMediaLavoro.Size = New System.Drawing.Size(50, 22)
        Me.TxtMediaLavoro.TabIndex = 0
        Me.TxtMediaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.OpzLogaritmico)
        Me.GroupBox3.Controls.Add(Me.OpzSEmilogaritmico)
        Me.GroupBox3.Controls.Add(Me.OpzNormale)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 422)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(280, 53)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tipo Grafico"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 195)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 15)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "C"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 169)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 15)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "A"
        '
        'Risultati
        '
        Me.Risultati.Controls.Add(Me.Label38)
        Me.Risultati.Controls.Add(Me.Label37)
        Me.Risultati.Controls.Add(Me.Label36)
        Me.Risultati.Controls.Add(Me.Label35)
        Me.Risultati.Controls.Add(Me.CmbCKTensioniMedie)
        Me.Risultati.Controls.Add(Me.Label34)
        Me.Risultati.Controls.Add(Me.Label33)
        Me.Risultati.Controls.Add(Me.Label32)
        Me.Risultati.Controls.Add(Me.Label28)
        Me.Risultati.Controls.Add(Me.Label27)
        Me.Risultati.Controls.Add(Me.Label26)
        Me.Risultati.Controls.Add(Me.Label11)
        Me.Risultati.Controls.Add(Me.Label25)
        Me.Risultati.Controls.Add(Me.EtiCoeffA)
        Me.Risultati.Controls.Add(Me.EtiNUmCicliOligo)
        Me.Risultati.Controls.Add(Me.EtiCoeffC)
        Me.Risultati.Controls.Add(Me.Label15)
        Me.Risultati.Controls.Add(Me.Label18)
        Me.Risultati.Controls.Add(Me.Label24)
        Me.Risultati.Controls.Add(Me.EtiTensAmpiezzaOligociclica)
        Me.Risultati.Controls.Add(Me.EtiTensOligociclica)
        Me.Risultati.Controls.Add(Me.EtiTensFaticaLavoro)
        Me.Risultati.Controls.Add(Me.EtiNumCicliFaticaLavoro)
        Me.Risultati.Controls.Add(Me.EtiTensAmpiezzaLavoro)
        Me.Risultati.Controls.Add(Me.EtiTensAmpiezzaFaticaLavoro)
        Me.Risultati.Controls.Add(Me.Label21)
        Me.Risultati.Controls.Add(Me.Label20)
        Me.Risultati.Controls.Add(Me.Label19)
        Me.Risultati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Risultati.Location = New System.Drawing.Point(12, 481)
        Me.Risultati.Name = "Risultati"
        Me.Risultati.Size = New System.Drawing.Size(280, 216)
        Me.Risultati.TabIndex = 64
        Me.Risultati.TabStop = False
        Me.Risultati.Text = "Risultati"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(166, 143)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 15)
        Me.Label38.TabIndex = 72
        Me.Label38.Text = "MPa"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 143)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(89, 15)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "Amp. Fatica Co"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Location = New System.Drawing.Point(104, 115)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 21)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "Label6"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(140, 169)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 15)
        Me.Label35.TabIndex = 69
        Me.Label35.Text = "Cicli Oligo"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(140, 193)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 15)
        Me.Label34.TabIndex = 68
        Me.Label34.Text = "Cicli"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(166, 93)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 15)
        Me.Label33.TabIndex = 67
        Me.Label33.Text = "MPa"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(166, 68)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 15)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "MPa"
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(214, 49)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 21)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "Label6"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 118)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 15)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "Amp. Fatica Pro"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 93)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 15)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Limite Fatica"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 68)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 15)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Amp. Oligocic."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 43)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 15)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Limite Oligoc."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 18)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 15)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "Amp. Lavoro"
        '
        'EtiTensAmpiezzaLavoro
        '
        Me.EtiTensAmpiezzaLavoro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTensAmpiezzaLavoro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensAmpiezzaLavoro.Location = New System.Drawing.Point(104, 15)
        Me.EtiTensAmpiezzaLavoro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensAmpiezzaLavoro.Name = "EtiTensAmpiezzaLavoro"
        Me.EtiTensAmpiezzaLavoro.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensAmpiezzaLavoro.TabIndex = 42
        Me.EtiTensAmpiezzaLavoro.Text = "Label6"
        Me.EtiTensAmpiezzaLavoro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmWohler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1149, 702)
        Me.Controls.Add(Me.Risultati)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Grafico)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmWohler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramma Wöhler"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Risultati.ResumeLayout(False)
        Me.Risultati.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdMateriale As System.Windows.Forms.Button
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents Grafico As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents MtxtFatica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtRottura As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtSnervamento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EtiNomeMateriale As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents EtiCoefficienteRiduzione As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtiForma As System.Windows.Forms.Label
    Friend WithEvents FattoreCq As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents FattoreKF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCs As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CkCalcolaConCoefficienti As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents EtiTensAmpiezzaFaticaLavoro As System.Windows.Forms.Label
    Friend WithEvents EtiTensAmpiezzaOligociclica As System.Windows.Forms.Label
    Friend WithEvents EtiNUmCicliOligo As System.Windows.Forms.Label
    Friend WithEvents EtiCoeffA As System.Windows.Forms.Label
    Friend WithEvents EtiCoeffC As System.Windows.Forms.Label
    Friend WithEvents EtiTensFaticaLavoro As System.Windows.Forms.Label
    Friend WithEvents OpzLogaritmico As System.Windows.Forms.RadioButton
    Friend WithEvents OpzNormale As System.Windows.Forms.RadioButton
    Friend WithEvents OpzSEmilogaritmico As System.Windows.Forms.RadioButton
    Friend WithEvents OptTensione As System.Windows.Forms.RadioButton
    Friend WithEvents OptCicli As System.Windows.Forms.RadioButton
    Friend WithEvents EtiTensOligociclica As System.Windows.Forms.Label
    Friend WithEvents EtiNumCicliFaticaLavoro As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Risultati As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CmbCKTensioniMedie As System.Windows.Forms.CheckedListBox
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents MTxtCicliLimiteFatica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtMediaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents TxtMassimaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents TxtCicliFaticaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EtiTensAmpiezzaLavoro As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
End Class
