<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHaigh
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdMateriale = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.Grafico = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EtiTensAmpiezzaLavoro = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.EtiGradoSicurezza = New System.Windows.Forms.Label()
        Me.EtiTensMediaE = New System.Windows.Forms.Label()
        Me.EtiTensAmpiezzaE = New System.Windows.Forms.Label()
        Me.CKGradoSicurezzaEffettivo = New System.Windows.Forms.CheckBox()
        Me.OpzTorAlt = New System.Windows.Forms.RadioButton()
        Me.OpzFleRot = New System.Windows.Forms.RadioButton()
        Me.OpzTraCom = New System.Windows.Forms.RadioButton()
        Me.CkMedesimoGadoSicurezza = New System.Windows.Forms.CheckBox()
        Me.TxtMassimaLavoro = New System.Windows.Forms.TextBox()
        Me.TxtMediaLavoro = New System.Windows.Forms.TextBox()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CkSmediaCostante = New System.Windows.Forms.CheckBox()
        Me.CkRCostante = New System.Windows.Forms.CheckBox()
        Me.CkSminCostante = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.FattoreCq = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCc = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCs = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCd = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.OpzMediaCostante = New System.Windows.Forms.RadioButton()
        Me.OpzMinCostante = New System.Windows.Forms.RadioButton()
        Me.OpzRCostante = New System.Windows.Forms.RadioButton()
        Me.TxtCicliFaticaLavoro = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CkCalcolaConCoefficienti = New System.Windows.Forms.CheckBox()
        Me.FattoreKF = New System.Windows.Forms.MaskedTextBox()
        Me.EtiForma = New System.Windows.Forms.Label()
        Me.EtiCoefficienteRiduzione = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdMateriale)
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdDisegna)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1092, 30)
        Me.Panel1.TabIndex = 71
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(232, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(9, 7, 9, 7)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(147, 28)
        Me.CmdStampa.TabIndex = 2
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
        Me.CmdMateriale.TabIndex = 1
        Me.CmdMateriale.Text = "Materiale"
        Me.CmdMateriale.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(974, 0)
        Me.CmdChiude.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(116, 28)
        Me.CmdChiude.TabIndex = 3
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
        Me.Grafico.Location = New System.Drawing.Point(264, 36)
        Me.Grafico.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Grafico.Name = "Grafico"
        Me.Grafico.Size = New System.Drawing.Size(824, 583)
        Me.Grafico.TabIndex = 70
        Me.Grafico.TabStop = False
        '
        'GroupBox1
        '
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
        Me.GroupBox1.Location = New System.Drawing.Point(5, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(253, 121)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dati Materiali"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(166, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 15)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "MPa"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(166, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "MPa"
        '
        'MtxtFatica
        '
        Me.MtxtFatica.Location = New System.Drawing.Point(109, 94)
        Me.MtxtFatica.Name = "MtxtFatica"
        Me.MtxtFatica.Size = New System.Drawing.Size(50, 21)
        Me.MtxtFatica.TabIndex = 2
        Me.MtxtFatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MtxtRottura
        '
        Me.MtxtRottura.Location = New System.Drawing.Point(109, 48)
        Me.MtxtRottura.Name = "MtxtRottura"
        Me.MtxtRottura.Size = New System.Drawing.Size(50, 21)
        Me.MtxtRottura.TabIndex = 0
        Me.MtxtRottura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MtxtSnervamento
        '
        Me.MtxtSnervamento.Location = New System.Drawing.Point(109, 70)
        Me.MtxtSnervamento.Name = "MtxtSnervamento"
        Me.MtxtSnervamento.Size = New System.Drawing.Size(50, 21)
        Me.MtxtSnervamento.TabIndex = 1
        Me.MtxtSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EtiNomeMateriale
        '
        Me.EtiNomeMateriale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNomeMateriale.Location = New System.Drawing.Point(60, 22)
        Me.EtiNomeMateriale.Name = "EtiNomeMateriale"
        Me.EtiNomeMateriale.Size = New System.Drawing.Size(160, 21)
        Me.EtiNomeMateriale.TabIndex = 5
        Me.EtiNomeMateriale.Text = "Materiale"
        Me.EtiNomeMateriale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(166, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "MPa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Limite Fatica"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Rottura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Snervamento"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nome"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.EtiTensAmpiezzaLavoro)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.EtiGradoSicurezza)
        Me.GroupBox2.Controls.Add(Me.EtiTensMediaE)
        Me.GroupBox2.Controls.Add(Me.EtiTensAmpiezzaE)
        Me.GroupBox2.Controls.Add(Me.CKGradoSicurezzaEffettivo)
        Me.GroupBox2.Controls.Add(Me.OpzTorAlt)
        Me.GroupBox2.Controls.Add(Me.OpzFleRot)
        Me.GroupBox2.Controls.Add(Me.OpzTraCom)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 460)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 158)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Risultati"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 15)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "Tipo Tensione"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(191, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 15)
        Me.Label22.TabIndex = 75
        Me.Label22.Text = "MPa"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(193, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 15)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "MPa"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 17)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 15)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "Tens. Amp. Lavoro"
        '
        'EtiTensAmpiezzaLavoro
        '
        Me.EtiTensAmpiezzaLavoro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTensAmpiezzaLavoro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensAmpiezzaLavoro.Location = New System.Drawing.Point(129, 14)
        Me.EtiTensAmpiezzaLavoro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiTensAmpiezzaLavoro.Name = "EtiTensAmpiezzaLavoro"
        Me.EtiTensAmpiezzaLavoro.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensAmpiezzaLavoro.TabIndex = 72
        Me.EtiTensAmpiezzaLavoro.Text = "Label6"
        Me.EtiTensAmpiezzaLavoro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 15)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Grado Sicurezza"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 65)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 15)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Tensione Media E"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 41)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 15)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Tensione Amp. E"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(193, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 15)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "MPa"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(191, 68)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 15)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "MPa"
        '
        'EtiGradoSicurezza
        '
        Me.EtiGradoSicurezza.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGradoSicurezza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiGradoSicurezza.Location = New System.Drawing.Point(130, 86)
        Me.EtiGradoSicurezza.Name = "EtiGradoSicurezza"
        Me.EtiGradoSicurezza.Size = New System.Drawing.Size(55, 21)
        Me.EtiGradoSicurezza.TabIndex = 15
        Me.EtiGradoSicurezza.Text = "Label6"
        Me.EtiGradoSicurezza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTensMediaE
        '
        Me.EtiTensMediaE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTensMediaE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensMediaE.Location = New System.Drawing.Point(130, 62)
        Me.EtiTensMediaE.Name = "EtiTensMediaE"
        Me.EtiTensMediaE.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensMediaE.TabIndex = 14
        Me.EtiTensMediaE.Text = "Label6"
        Me.EtiTensMediaE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTensAmpiezzaE
        '
        Me.EtiTensAmpiezzaE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTensAmpiezzaE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensAmpiezzaE.Location = New System.Drawing.Point(130, 38)
        Me.EtiTensAmpiezzaE.Name = "EtiTensAmpiezzaE"
        Me.EtiTensAmpiezzaE.Size = New System.Drawing.Size(55, 21)
        Me.EtiTensAmpiezzaE.TabIndex = 13
        Me.EtiTensAmpiezzaE.Text = "Label6"
        Me.EtiTensAmpiezzaE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CKGradoSicurezzaEffettivo
        '
        Me.CKGradoSicurezzaEffettivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CKGradoSicurezzaEffettivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKGradoSicurezzaEffettivo.Location = New System.Drawing.Point(54, 112)
        Me.CKGradoSicurezzaEffettivo.Name = "CKGradoSicurezzaEffettivo"
        Me.CKGradoSicurezzaEffettivo.Size = New System.Drawing.Size(89, 21)
        Me.CKGradoSicurezzaEffettivo.TabIndex = 11
        Me.CKGradoSicurezzaEffettivo.Text = "Effettivo"
        Me.CKGradoSicurezzaEffettivo.UseVisualStyleBackColor = True
        '
        'OpzTorAlt
        '
        Me.OpzTorAlt.AutoSize = True
        Me.OpzTorAlt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTorAlt.Enabled = False
        Me.OpzTorAlt.Location = New System.Drawing.Point(205, 133)
        Me.OpzTorAlt.Name = "OpzTorAlt"
        Me.OpzTorAlt.Size = New System.Drawing.Size(39, 19)
        Me.OpzTorAlt.TabIndex = 2
        Me.OpzTorAlt.Text = "TA"
        Me.OpzTorAlt.UseVisualStyleBackColor = False
        Me.OpzTorAlt.Visible = False
        '
        'OpzFleRot
        '
        Me.OpzFleRot.AutoSize = True
        Me.OpzFleRot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzFleRot.Enabled = False
        Me.OpzFleRot.Location = New System.Drawing.Point(158, 133)
        Me.OpzFleRot.Name = "OpzFleRot"
        Me.OpzFleRot.Size = New System.Drawing.Size(41, 19)
        Me.OpzFleRot.TabIndex = 1
        Me.OpzFleRot.Text = "FR"
        Me.OpzFleRot.UseVisualStyleBackColor = False
        Me.OpzFleRot.Visible = False
        '
        'OpzTraCom
        '
        Me.OpzTraCom.AutoSize = True
        Me.OpzTraCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTraCom.Checked = True
        Me.OpzTraCom.Enabled = False
        Me.OpzTraCom.Location = New System.Drawing.Point(112, 133)
        Me.OpzTraCom.Name = "OpzTraCom"
        Me.OpzTraCom.Size = New System.Drawing.Size(40, 19)
        Me.OpzTraCom.TabIndex = 0
        Me.OpzTraCom.TabStop = True
        Me.OpzTraCom.Text = "TC"
        Me.OpzTraCom.UseVisualStyleBackColor = False
        Me.OpzTraCom.Visible = False
        '
        'CkMedesimoGadoSicurezza
        '
        Me.CkMedesimoGadoSicurezza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkMedesimoGadoSicurezza.Location = New System.Drawing.Point(330, 516)
        Me.CkMedesimoGadoSicurezza.Name = "CkMedesimoGadoSicurezza"
        Me.CkMedesimoGadoSicurezza.Size = New System.Drawing.Size(89, 21)
        Me.CkMedesimoGadoSicurezza.TabIndex = 12
        Me.CkMedesimoGadoSicurezza.Text = "Uguale"
        Me.CkMedesimoGadoSicurezza.UseVisualStyleBackColor = True
        Me.CkMedesimoGadoSicurezza.Visible = False
        '
        'TxtMassimaLavoro
        '
        Me.TxtMassimaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMassimaLavoro.Location = New System.Drawing.Point(109, 46)
        Me.TxtMassimaLavoro.MaxLength = 4
        Me.TxtMassimaLavoro.Name = "TxtMassimaLavoro"
        Me.TxtMassimaLavoro.Size = New System.Drawing.Size(50, 22)
        Me.TxtMassimaLavoro.TabIndex = 1
        Me.TxtMassimaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMediaLavoro
        '
        Me.TxtMediaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMediaLavoro.Location = New System.Drawing.Point(109, 19)
        Me.TxtMediaLavoro.MaxLength = 4
        Me.TxtMediaLavoro.Name = "TxtMediaLavoro"
        Me.TxtMediaLavoro.Size = New System.Drawing.Size(50, 22)
        Me.TxtMediaLavoro.TabIndex = 0
        Me.TxtMediaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CkSmediaCostante
        '
        Me.CkSmediaCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkSmediaCostante.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CkSmediaCostante.Checked = True
        Me.CkSmediaCostante.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkSmediaCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CkSmediaCostante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkSmediaCostante.Location = New System.Drawing.Point(339, 548)
        Me.CkSmediaCostante.Name = "CkSmediaCostante"
        Me.CkSmediaCostante.Size = New System.Drawing.Size(80, 41)
        Me.CkSmediaCostante.TabIndex = 0
        Me.CkSmediaCostante.Text = "σm Costante"
        Me.CkSmediaCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CkSmediaCostante, "Trazione Compressione")
        Me.CkSmediaCostante.UseVisualStyleBackColor = False
        Me.CkSmediaCostante.Visible = False
        '
        'CkRCostante
        '
        Me.CkRCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkRCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CkRCostante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkRCostante.Location = New System.Drawing.Point(421, 548)
        Me.CkRCostante.Name = "CkRCostante"
        Me.CkRCostante.Size = New System.Drawing.Size(80, 41)
        Me.CkRCostante.TabIndex = 1
        Me.CkRCostante.Text = "R  costante"
        Me.CkRCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CkRCostante, "Flessione Rotante")
        Me.CkRCostante.UseVisualStyleBackColor = True
        Me.CkRCostante.Visible = False
        '
        'CkSminCostante
        '
        Me.CkSminCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkSminCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CkSminCostante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkSminCostante.Location = New System.Drawing.Point(503, 548)
        Me.CkSminCostante.Name = "CkSminCostante"
        Me.CkSminCostante.Size = New System.Drawing.Size(80, 41)
        Me.CkSminCostante.TabIndex = 2
        Me.CkSminCostante.Text = "σmin Costante"
        Me.CkSminCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.CkSminCostante, "Torsione Alternata")
        Me.CkSminCostante.UseVisualStyleBackColor = True
        Me.CkSminCostante.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(198, 79)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(39, 19)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.Text = "TA"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Torsione alternata")
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(151, 78)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(41, 19)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "FR"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Flessione rotante")
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(105, 77)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(40, 19)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "TC"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Trazione compressione")
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'FattoreCq
        '
        Me.FattoreCq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCq.Location = New System.Drawing.Point(171, 52)
        Me.FattoreCq.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCq.Mask = "#,###"
        Me.FattoreCq.Name = "FattoreCq"
        Me.FattoreCq.Size = New System.Drawing.Size(55, 22)
        Me.FattoreCq.TabIndex = 3
        Me.FattoreCq.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCq, "Fattore di correzione per TIPO SEZIONE")
        '
        'FattoreCc
        '
        Me.FattoreCc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCc.Location = New System.Drawing.Point(171, 25)
        Me.FattoreCc.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCc.Mask = "#,###"
        Me.FattoreCc.Name = "FattoreCc"
        Me.FattoreCc.Size = New System.Drawing.Size(55, 22)
        Me.FattoreCc.TabIndex = 1
        Me.FattoreCc.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCc, "Fattore di correzione per corrosione  Ctrl + C")
        '
        'FattoreCs
        '
        Me.FattoreCs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCs.Location = New System.Drawing.Point(58, 46)
        Me.FattoreCs.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCs.Mask = "#,###"
        Me.FattoreCs.Name = "FattoreCs"
        Me.FattoreCs.Size = New System.Drawing.Size(50, 22)
        Me.FattoreCs.TabIndex = 2
        Me.FattoreCs.Text = "1"
        Me.ToolTip1.SetToolTip(Me.FattoreCs, "Fattore di correzione per rugosità superficie Ctrl +S")
        '
        'FattoreCd
        '
        Me.FattoreCd.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.OpzMediaCostante)
        Me.GroupBox3.Controls.Add(Me.OpzMinCostante)
        Me.GroupBox3.Controls.Add(Me.OpzRCostante)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 393)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(253, 67)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tipo grado sicurezza"
        '
        'OpzMediaCostante
        '
        Me.OpzMediaCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzMediaCostante.BackColor = System.Drawing.SystemColors.Control
        Me.OpzMediaCostante.Checked = True
        Me.OpzMediaCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzMediaCostante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzMediaCostante.Location = New System.Drawing.Point(4, 17)
        Me.OpzMediaCostante.Margin = New System.Windows.Forms.Padding(0)
        Me.OpzMediaCostante.Name = "OpzMediaCostante"
        Me.OpzMediaCostante.Size = New System.Drawing.Size(80, 43)
        Me.OpzMediaCostante.TabIndex = 72
        Me.OpzMediaCostante.TabStop = True
        Me.OpzMediaCostante.Text = "σm Costante"
        Me.OpzMediaCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzMediaCostante.UseVisualStyleBackColor = True
        '
        'OpzMinCostante
        '
        Me.OpzMinCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzMinCostante.BackColor = System.Drawing.SystemColors.Control
        Me.OpzMinCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzMinCostante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzMinCostante.Location = New System.Drawing.Point(168, 17)
        Me.OpzMinCostante.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzMinCostante.Name = "OpzMinCostante"
        Me.OpzMinCostante.Size = New System.Drawing.Size(80, 43)
        Me.OpzMinCostante.TabIndex = 73
        Me.OpzMinCostante.Text = "σmin Costante"
        Me.OpzMinCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzMinCostante.UseVisualStyleBackColor = False
        '
        'OpzRCostante
        '
        Me.OpzRCostante.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzRCostante.BackColor = System.Drawing.SystemColors.Control
        Me.OpzRCostante.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzRCostante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzRCostante.Location = New System.Drawing.Point(86, 17)
        Me.OpzRCostante.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.OpzRCostante.Name = "OpzRCostante"
        Me.OpzRCostante.Size = New System.Drawing.Size(80, 43)
        Me.OpzRCostante.TabIndex = 74
        Me.OpzRCostante.Text = "  R   Costante"
        Me.OpzRCostante.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzRCostante.UseVisualStyleBackColor = False
        '
        'TxtCicliFaticaLavoro
        '
        Me.TxtCicliFaticaLavoro.Enabled = False
        Me.TxtCicliFaticaLavoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCicliFaticaLavoro.Location = New System.Drawing.Point(205, 42)
        Me.TxtCicliFaticaLavoro.MaxLength = 4
        Me.TxtCicliFaticaLavoro.Name = "TxtCicliFaticaLavoro"
        Me.TxtCicliFaticaLavoro.Size = New System.Drawing.Size(32, 22)
        Me.TxtCicliFaticaLavoro.TabIndex = 5
        Me.TxtCicliFaticaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtCicliFaticaLavoro.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TxtCicliFaticaLavoro)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.TxtMassimaLavoro)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.TxtMediaLavoro)
        Me.GroupBox5.Controls.Add(Me.RadioButton3)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(5, 158)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(253, 104)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dati Lavoro"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Tipo Tensione"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 15)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Tensione Media"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 15)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Tensione Max"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(166, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 15)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "MPa"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(166, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 15)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "MPa"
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
        Me.GroupBox4.Location = New System.Drawing.Point(5, 265)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(253, 127)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Riduzioni"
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
        Me.FattoreKF.TabIndex = 4
        Me.FattoreKF.Text = "1"
        '
        'EtiForma
        '
        Me.EtiForma.AutoSize = True
        Me.EtiForma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiForma.Location = New System.Drawing.Point(231, 57)
        Me.EtiForma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiForma.Name = "EtiForma"
        Me.EtiForma.Size = New System.Drawing.Size(15, 15)
        Me.EtiForma.TabIndex = 25
        Me.EtiForma.Text = "C"
        '
        'EtiCoefficienteRiduzione
        '
        Me.EtiCoefficienteRiduzione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoefficienteRiduzione.Location = New System.Drawing.Point(171, 79)
        Me.EtiCoefficienteRiduzione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCoefficienteRiduzione.Name = "EtiCoefficienteRiduzione"
        Me.EtiCoefficienteRiduzione.Size = New System.Drawing.Size(55, 21)
        Me.EtiCoefficienteRiduzione.TabIndex = 27
        Me.EtiCoefficienteRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(128, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 15)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Totale"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(142, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Cq"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(142, 32)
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
        'FrmHaigh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 623)
        Me.Controls.Add(Me.CkSminCostante)
        Me.Controls.Add(Me.CkRCostante)
        Me.Controls.Add(Me.CkSmediaCostante)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.CkMedesimoGadoSicurezza)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Grafico)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmHaigh"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramma Haigh"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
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
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents EtiGradoSicurezza As System.Windows.Forms.Label
    Friend WithEvents EtiTensMediaE As System.Windows.Forms.Label
    Friend WithEvents EtiTensAmpiezzaE As System.Windows.Forms.Label
    Friend WithEvents CkMedesimoGadoSicurezza As System.Windows.Forms.CheckBox
    Friend WithEvents CKGradoSicurezzaEffettivo As System.Windows.Forms.CheckBox
    Friend WithEvents OpzTorAlt As System.Windows.Forms.RadioButton
    Friend WithEvents OpzFleRot As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTraCom As System.Windows.Forms.RadioButton
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CkSmediaCostante As System.Windows.Forms.CheckBox
    Friend WithEvents CkRCostante As System.Windows.Forms.CheckBox
    Friend WithEvents CkSminCostante As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtMassimaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents TxtMediaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents TxtCicliFaticaLavoro As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FattoreCq As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CkCalcolaConCoefficienti As System.Windows.Forms.CheckBox
    Friend WithEvents FattoreKF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCs As System.Windows.Forms.MaskedTextBox
    Friend WithEvents FattoreCd As System.Windows.Forms.MaskedTextBox
    Friend WithEvents EtiForma As System.Windows.Forms.Label
    Friend WithEvents EtiCoefficienteRiduzione As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OpzMediaCostante As System.Windows.Forms.RadioButton
    Friend WithEvents OpzMinCostante As System.Windows.Forms.RadioButton
    Friend WithEvents OpzRCostante As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EtiTensAmpiezzaLavoro As System.Windows.Forms.Label
End Class
