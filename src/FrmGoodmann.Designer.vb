<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGoodmann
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
        Me.MtxtFatica = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtRottura = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtSnervamento = New System.Windows.Forms.MaskedTextBox()
        Me.Grafico = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CkTorsioneAlternata = New System.Windows.Forms.CheckBox()
        Me.CkFlessioneRotante = New System.Windows.Forms.CheckBox()
        Me.CkTrazioneCompressione = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OpzTorAlt = New System.Windows.Forms.RadioButton()
        Me.OpzFleRot = New System.Windows.Forms.RadioButton()
        Me.OpzTraCom = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.MtxtMassimaLavoro = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtMediaLavoro = New System.Windows.Forms.MaskedTextBox()
        Me.EtiPosix = New System.Windows.Forms.Label()
        Me.EtiPosiy = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FattoreCq = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCc = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCs = New System.Windows.Forms.MaskedTextBox()
        Me.FattoreCd = New System.Windows.Forms.MaskedTextBox()
        Me.EtiTensMaxE = New System.Windows.Forms.Label()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MTxtCicliLimiteFatica = New System.Windows.Forms.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.EtiNomeMateriale = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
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
        Me.EtiTensMedE = New System.Windows.Forms.Label()
        Me.EtiGradoSicurezza = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CKGradoSicurezzaEffettivo = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CkMedesimoGadoSicurezza = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Risultati = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Risultati.SuspendLayout()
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
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1017, 25)
        Me.Panel1.TabIndex = 7
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(174, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 23)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = True
        '
        'CmdMateriale
        '
        Me.CmdMateriale.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdMateriale.Location = New System.Drawing.Point(87, 0)
        Me.CmdMateriale.Name = "CmdMateriale"
        Me.CmdMateriale.Size = New System.Drawing.Size(87, 23)
        Me.CmdMateriale.TabIndex = 2
        Me.CmdMateriale.Text = "Materiale"
        Me.CmdMateriale.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(928, 0)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(87, 23)
        Me.CmdChiude.TabIndex = 0
        Me.CmdChiude.Text = "Chiude"
        Me.CmdChiude.UseVisualStyleBackColor = True
        '
        'CmdDisegna
        '
        Me.CmdDisegna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdDisegna.Location = New System.Drawing.Point(0, 0)
        Me.CmdDisegna.Name = "CmdDisegna"
        Me.CmdDisegna.Size = New System.Drawing.Size(87, 23)
        Me.CmdDisegna.TabIndex = 1
        Me.CmdDisegna.Text = "Disegna"
        Me.CmdDisegna.UseVisualStyleBackColor = True
        '
        'MtxtFatica
        '
        Me.MtxtFatica.Location = New System.Drawing.Point(90, 115)
        Me.MtxtFatica.Name = "MtxtFatica"
        Me.MtxtFatica.Size = New System.Drawing.Size(50, 21)
        Me.MtxtFatica.TabIndex = 2
        Me.MtxtFatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MtxtRottura
        '
        Me.MtxtRottura.Location = New System.Drawing.Point(90, 61)
        Me.MtxtRottura.Name = "MtxtRottura"
        Me.MtxtRottura.Size = New System.Drawing.Size(50, 21)
        Me.MtxtRottura.TabIndex = 0
        Me.MtxtRottura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MtxtSnervamento
        '
        Me.MtxtSnervamento.Location = New System.Drawing.Point(90, 87)
        Me.MtxtSnervamento.Name = "MtxtSnervamento"
        Me.MtxtSnervamento.Size = New System.Drawing.Size(50, 21)
        Me.MtxtSnervamento.TabIndex = 1
        Me.MtxtSnervamento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Grafico
        '
        Me.Grafico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grafico.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grafico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Grafico.Location = New System.Drawing.Point(263, 38)
        Me.Grafico.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grafico.Name = "Grafico"
        Me.Grafico.Size = New System.Drawing.Size(750, 600)
        Me.Grafico.TabIndex = 25
        Me.Grafico.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CkTorsioneAlternata)
        Me.GroupBox2.Controls.Add(Me.CkFlessioneRotante)
        Me.GroupBox2.Controls.Add(Me.CkTrazioneCompressione)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 414)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(247, 98)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo Grafico"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Location = New System.Drawing.Point(93, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "▬▬▬▬▬▬▬▬"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(93, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 20)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "▬▬▬▬▬▬▬▬"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label11.Location = New System.Drawing.Point(93, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 20)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "▬▬▬▬▬▬▬▬"
        '
        'CkTorsioneAlternata
        '
        Me.CkTorsioneAlternata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkTorsioneAlternata.Location = New System.Drawing.Point(10, 73)
        Me.CkTorsioneAlternata.Name = "CkTorsioneAlternata"
        Me.CkTorsioneAlternata.Size = New System.Drawing.Size(89, 21)
        Me.CkTorsioneAlternata.TabIndex = 2
        Me.CkTorsioneAlternata.Text = "Tor. Alt."
        Me.ToolTip1.SetToolTip(Me.CkTorsioneAlternata, "Torsione Alternata")
        Me.CkTorsioneAlternata.UseVisualStyleBackColor = True
        '
        'CkFlessioneRotante
        '
        Me.CkFlessioneRotante.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFlessioneRotante.Location = New System.Drawing.Point(10, 48)
        Me.CkFlessioneRotante.Name = "CkFlessioneRotante"
        Me.CkFlessioneRotante.Size = New System.Drawing.Size(89, 21)
        Me.CkFlessioneRotante.TabIndex = 1
        Me.CkFlessioneRotante.Text = "Fle. Rot. "
        Me.ToolTip1.SetToolTip(Me.CkFlessioneRotante, "Flessione Rotante")
        Me.CkFlessioneRotante.UseVisualStyleBackColor = True
        '
        'CkTrazioneCompressione
        '
        Me.CkTrazioneCompressione.Checked = True
        Me.CkTrazioneCompressione.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkTrazioneCompressione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkTrazioneCompressione.Location = New System.Drawing.Point(10, 23)
        Me.CkTrazioneCompressione.Name = "CkTrazioneCompressione"
        Me.CkTrazioneCompressione.Size = New System.Drawing.Size(89, 21)
        Me.CkTrazioneCompressione.TabIndex = 0
        Me.CkTrazioneCompressione.Text = "Tra. Com"
        Me.ToolTip1.SetToolTip(Me.CkTrazioneCompressione, "Trazione Compressione")
        Me.CkTrazioneCompressione.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.OpzTorAlt)
        Me.GroupBox3.Controls.Add(Me.OpzFleRot)
        Me.GroupBox3.Controls.Add(Me.OpzTraCom)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.MtxtMassimaLavoro)
        Me.GroupBox3.Controls.Add(Me.MtxtMediaLavoro)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 177)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(247, 104)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dati Lavoro"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Tipo Tensione"
        '
        'OpzTorAlt
        '
        Me.OpzTorAlt.AutoSize = True
        Me.OpzTorAlt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTorAlt.Enabled = False
        Me.OpzTorAlt.Location = New System.Drawing.Point(198, 79)
        Me.OpzTorAlt.Name = "OpzTorAlt"
        Me.OpzTorAlt.Size = New System.Drawing.Size(39, 19)
        Me.OpzTorAlt.TabIndex = 4
        Me.OpzTorAlt.Text = "TA"
        Me.ToolTip1.SetToolTip(Me.OpzTorAlt, "Torsione alternata")
        Me.OpzTorAlt.UseVisualStyleBackColor = False
        '
        'OpzFleRot
        '
        Me.OpzFleRot.AutoSize = True
        Me.OpzFleRot.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzFleRot.Enabled = False
        Me.OpzFleRot.Location = New System.Drawing.Point(151, 78)
        Me.OpzFleRot.Name = "OpzFleRot"
        Me.OpzFleRot.Size = New System.Drawing.Size(41, 19)
        Me.OpzFleRot.TabIndex = 3
        Me.OpzFleRot.Text = "FR"
        Me.ToolTip1.SetToolTip(Me.OpzFleRot, "Flessione rotante")
        Me.OpzFleRot.UseVisualStyleBackColor = False
        '
        'OpzTraCom
        '
        Me.OpzTraCom.AutoSize = True
        Me.OpzTraCom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTraCom.Checked = True
        Me.OpzTraCom.Location = New System.Drawing.Point(105, 77)
        Me.OpzTraCom.Name = "OpzTraCom"
        Me.OpzTraCom.Size = New System.Drawing.Size(40, 19)
        Me.OpzTraCom.TabIndex = 2
        Me.OpzTraCom.TabStop = True
        Me.OpzTraCom.Text = "TC"
        Me.ToolTip1.SetToolTip(Me.OpzTraCom, "Trazione compressione")
        Me.OpzTraCom.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 15)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Tensione Media"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 15)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Tensione Max"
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
        'MtxtMassimaLavoro
        '
        Me.MtxtMassimaLavoro.Location = New System.Drawing.Point(109, 47)
        Me.MtxtMassimaLavoro.Name = "MtxtMassimaLavoro"
        Me.MtxtMassimaLavoro.Size = New System.Drawing.Size(50, 21)
        Me.MtxtMassimaLavoro.TabIndex = 1
        Me.MtxtMassimaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MtxtMassimaLavoro, "Tensione massima applicata")
        '
        'MtxtMediaLavoro
        '
        Me.MtxtMediaLavoro.Location = New System.Drawing.Point(109, 20)
        Me.MtxtMediaLavoro.Name = "MtxtMediaLavoro"
        Me.MtxtMediaLavoro.Size = New System.Drawing.Size(50, 21)
        Me.MtxtMediaLavoro.TabIndex = 0
        Me.MtxtMediaLavoro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MtxtMediaLavoro, "Tensione media applicata")
        '
        'EtiPosix
        '
        Me.EtiPosix.BackColor = System.Drawing.Color.Transparent
        Me.EtiPosix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPosix.Location = New System.Drawing.Point(275, 620)
        Me.EtiPosix.Name = "EtiPosix"
        Me.EtiPosix.Size = New System.Drawing.Size(69, 15)
        Me.EtiPosix.TabIndex = 28
        Me.EtiPosix.Text = "Label6"
        Me.EtiPosix.Visible = False
        '
        'EtiPosiy
        '
        Me.EtiPosiy.BackColor = System.Drawing.Color.Transparent
        Me.EtiPosiy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiPosiy.Location = New System.Drawing.Point(936, 619)
        Me.EtiPosiy.Name = "EtiPosiy"
        Me.EtiPosiy.Size = New System.Drawing.Size(69, 15)
        Me.EtiPosiy.TabIndex = 29
        Me.EtiPosiy.Text = "Label6"
        Me.EtiPosiy.Visible = False
        '
        'FattoreCq
        '
        Me.FattoreCq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreCq.Location = New System.Drawing.Point(161, 52)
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
        Me.FattoreCc.Location = New System.Drawing.Point(161, 25)
        Me.FattoreCc.Margin = New System.Windows.Forms.Padding(4)
        Me.FattoreCc.Mask = "#,###"
        Me.FattoreCc.Name = "FattoreCc"
        Me.FattoreCc.Size = New System.Drawing.Size(55, 22)
        Me.FattoreCc.TabIndex = 3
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
        Me.FattoreCs.TabIndex = 1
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
        'EtiTensMaxE
        '
        Me.EtiTensMaxE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTensMaxE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensMaxE.Location = New System.Drawing.Point(142, 17)
        Me.EtiTensMaxE.Name = "EtiTensMaxE"
        Me.EtiTensMaxE.Size = New System.Drawing.Size(60, 21)
        Me.EtiTensMaxE.TabIndex = 13
        Me.EtiTensMaxE.Text = "Label6"
        Me.EtiTensMaxE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.EtiTensMaxE, "Tensione massima applicabile")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MTxtCicliLimiteFatica)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.MtxtFatica)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.MtxtRottura)
        Me.GroupBox5.Controls.Add(Me.MtxtSnervamento)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.EtiNomeMateriale)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(7, 30)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(247, 144)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dati Materiali"
        '
        'MTxtCicliLimiteFatica
        '
        Me.MTxtCicliLimiteFatica.Enabled = False
        Me.MTxtCicliLimiteFatica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtCicliLimiteFatica.Location = New System.Drawing.Point(176, 114)
        Me.MTxtCicliLimiteFatica.Margin = New System.Windows.Forms.Padding(4)
        Me.MTxtCicliLimiteFatica.Name = "MTxtCicliLimiteFatica"
        Me.MTxtCicliLimiteFatica.Size = New System.Drawing.Size(31, 22)
        Me.MTxtCicliLimiteFatica.TabIndex = 3
        Me.MTxtCicliLimiteFatica.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MTxtCicliLimiteFatica.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(205, 119)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 15)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Mcicli"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(141, 119)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 15)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "MPa"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(141, 90)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 15)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "MPa"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiNomeMateriale
        '
        Me.EtiNomeMateriale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNomeMateriale.Location = New System.Drawing.Point(59, 26)
        Me.EtiNomeMateriale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNomeMateriale.Name = "EtiNomeMateriale"
        Me.EtiNomeMateriale.Size = New System.Drawing.Size(180, 26)
        Me.EtiNomeMateriale.TabIndex = 5
        Me.EtiNomeMateriale.Text = "Materiale"
        Me.EtiNomeMateriale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(141, 64)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 15)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "MPa"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 120)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(77, 15)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Limite Fatica"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 64)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 15)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Rottura"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 91)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 15)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Snervamento"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 31)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Nome"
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
        Me.GroupBox4.Location = New System.Drawing.Point(7, 284)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(247, 127)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Riduzioni"
        '
        'CkCalcolaConCoefficienti
        '
        Me.CkCalcolaConCoefficienti.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CkCalcolaConCoefficienti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCalcolaConCoefficienti.Location = New System.Drawing.Point(31, 102)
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
        'EtiForma
        '
        Me.EtiForma.AutoSize = True
        Me.EtiForma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiForma.Location = New System.Drawing.Point(222, 57)
        Me.EtiForma.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiForma.Name = "EtiForma"
        Me.EtiForma.Size = New System.Drawing.Size(15, 15)
        Me.EtiForma.TabIndex = 25
        Me.EtiForma.Text = "C"
        '
        'EtiCoefficienteRiduzione
        '
        Me.EtiCoefficienteRiduzione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiCoefficienteRiduzione.Location = New System.Drawing.Point(161, 79)
        Me.EtiCoefficienteRiduzione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiCoefficienteRiduzione.Name = "EtiCoefficienteRiduzione"
        Me.EtiCoefficienteRiduzione.Size = New System.Drawing.Size(55, 21)
        Me.EtiCoefficienteRiduzione.TabIndex = 27
        Me.EtiCoefficienteRiduzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(118, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 15)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Totale"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(132, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Cq"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(132, 32)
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
        'EtiTensMedE
        '
        Me.EtiTensMedE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTensMedE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiTensMedE.Location = New System.Drawing.Point(142, 43)
        Me.EtiTensMedE.Name = "EtiTensMedE"
        Me.EtiTensMedE.Size = New System.Drawing.Size(60, 21)
        Me.EtiTensMedE.TabIndex = 14
        Me.EtiTensMedE.Text = "Label6"
        Me.EtiTensMedE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGradoSicurezza
        '
        Me.EtiGradoSicurezza.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGradoSicurezza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiGradoSicurezza.Location = New System.Drawing.Point(142, 68)
        Me.EtiGradoSicurezza.Name = "EtiGradoSicurezza"
        Me.EtiGradoSicurezza.Size = New System.Drawing.Size(60, 21)
        Me.EtiGradoSicurezza.TabIndex = 15
        Me.EtiGradoSicurezza.Text = "Label6"
        Me.EtiGradoSicurezza.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(205, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 15)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "MPa"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(205, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(33, 15)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "MPa"
        '
        'CKGradoSicurezzaEffettivo
        '
        Me.CKGradoSicurezzaEffettivo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CKGradoSicurezzaEffettivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKGradoSicurezzaEffettivo.Location = New System.Drawing.Point(8, 94)
        Me.CKGradoSicurezzaEffettivo.Name = "CKGradoSicurezzaEffettivo"
        Me.CKGradoSicurezzaEffettivo.Size = New System.Drawing.Size(89, 21)
        Me.CKGradoSicurezzaEffettivo.TabIndex = 11
        Me.CKGradoSicurezzaEffettivo.Text = "Effettivo"
        Me.CKGradoSicurezzaEffettivo.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 15)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Tensione Max E"
        '
        'CkMedesimoGadoSicurezza
        '
        Me.CkMedesimoGadoSicurezza.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CkMedesimoGadoSicurezza.Enabled = False
        Me.CkMedesimoGadoSicurezza.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkMedesimoGadoSicurezza.Location = New System.Drawing.Point(113, 95)
        Me.CkMedesimoGadoSicurezza.Name = "CkMedesimoGadoSicurezza"
        Me.CkMedesimoGadoSicurezza.Size = New System.Drawing.Size(89, 21)
        Me.CkMedesimoGadoSicurezza.TabIndex = 12
        Me.CkMedesimoGadoSicurezza.Text = "Uguale"
        Me.CkMedesimoGadoSicurezza.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 49)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(107, 15)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Tensione Media E"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 15)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Grado Sicurezza"
        '
        'Risultati
        '
        Me.Risultati.Controls.Add(Me.Label1)
        Me.Risultati.Controls.Add(Me.Label25)
        Me.Risultati.Controls.Add(Me.Label24)
        Me.Risultati.Controls.Add(Me.CkMedesimoGadoSicurezza)
        Me.Risultati.Controls.Add(Me.Label23)
        Me.Risultati.Controls.Add(Me.CKGradoSicurezzaEffettivo)
        Me.Risultati.Controls.Add(Me.Label19)
        Me.Risultati.Controls.Add(Me.Label18)
        Me.Risultati.Controls.Add(Me.EtiGradoSicurezza)
        Me.Risultati.Controls.Add(Me.EtiTensMedE)
        Me.Risultati.Controls.Add(Me.EtiTensMaxE)
        Me.Risultati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Risultati.Location = New System.Drawing.Point(7, 515)
        Me.Risultati.Name = "Risultati"
        Me.Risultati.Size = New System.Drawing.Size(247, 120)
        Me.Risultati.TabIndex = 65
        Me.Risultati.TabStop = False
        Me.Risultati.Text = "Risultati"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(204, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 15)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "MPa"
        '
        'FrmGoodmann
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1017, 643)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Risultati)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.EtiPosix)
        Me.Controls.Add(Me.EtiPosiy)
        Me.Controls.Add(Me.Grafico)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmGoodmann"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagramma Goodmann"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Risultati.ResumeLayout(False)
        Me.Risultati.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents CmdMateriale As System.Windows.Forms.Button
    Friend WithEvents MtxtSnervamento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtFatica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtRottura As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Grafico As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CkTrazioneCompressione As System.Windows.Forms.CheckBox
    Friend WithEvents CkTorsioneAlternata As System.Windows.Forms.CheckBox
    Friend WithEvents CkFlessioneRotante As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OpzTorAlt As System.Windows.Forms.RadioButton
    Friend WithEvents OpzFleRot As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTraCom As System.Windows.Forms.RadioButton
    Friend WithEvents EtiPosix As System.Windows.Forms.Label
    Friend WithEvents EtiPosiy As System.Windows.Forms.Label
    Friend WithEvents MtxtMediaLavoro As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtMassimaLavoro As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents MTxtCicliLimiteFatica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents EtiNomeMateriale As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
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
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EtiTensMaxE As System.Windows.Forms.Label
    Friend WithEvents EtiTensMedE As System.Windows.Forms.Label
    Friend WithEvents EtiGradoSicurezza As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CKGradoSicurezzaEffettivo As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CkMedesimoGadoSicurezza As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Risultati As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
