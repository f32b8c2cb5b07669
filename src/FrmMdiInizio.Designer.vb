<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMdiInizio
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdWohler = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdHaigh = New System.Windows.Forms.Button()
        Me.CmdMateriali = New System.Windows.Forms.Button()
        Me.CmdGoodmann = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Data = New System.Windows.Forms.StatusBarPanel()
        Me.NomeMateriale = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel()
        Me.Stato = New System.Windows.Forms.StatusBarPanel()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.OpzHaigh = New System.Windows.Forms.RadioButton()
        Me.OpzGoodmann = New System.Windows.Forms.RadioButton()
        Me.OpzWohler = New System.Windows.Forms.RadioButton()
        Me.GbrTipoGraficoW = New System.Windows.Forms.GroupBox()
        Me.OpzLogaritmico = New System.Windows.Forms.RadioButton()
        Me.OpzSEmilogaritmico = New System.Windows.Forms.RadioButton()
        Me.OpzNormale = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EffettiRiduzioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDimensioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRugositàSuperficiale = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSezione = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCorrosione = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuWohler = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGraficoGoodmann = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGraficoHaigh = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuFine = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrpDatiMateriale = New System.Windows.Forms.GroupBox()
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
        Me.Panel1.SuspendLayout()
        CType(Me.Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomeMateriale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GbrTipoGraficoW.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GrpDatiMateriale.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdWohler)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CmdHaigh)
        Me.Panel1.Controls.Add(Me.CmdMateriali)
        Me.Panel1.Controls.Add(Me.CmdGoodmann)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1273, 25)
        Me.Panel1.TabIndex = 6
        '
        'CmdWohler
        '
        Me.CmdWohler.BackColor = System.Drawing.SystemColors.Control
        Me.CmdWohler.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdWohler.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdWohler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdWohler.ForeColor = System.Drawing.Color.Black
        Me.CmdWohler.Location = New System.Drawing.Point(776, 0)
        Me.CmdWohler.Name = "CmdWohler"
        Me.CmdWohler.Size = New System.Drawing.Size(99, 23)
        Me.CmdWohler.TabIndex = 9
        Me.CmdWohler.Text = " Wöhler"
        Me.CmdWohler.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(875, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Ros"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CmdHaigh
        '
        Me.CmdHaigh.BackColor = System.Drawing.SystemColors.Control
        Me.CmdHaigh.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdHaigh.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdHaigh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdHaigh.ForeColor = System.Drawing.Color.Black
        Me.CmdHaigh.Location = New System.Drawing.Point(974, 0)
        Me.CmdHaigh.Name = "CmdHaigh"
        Me.CmdHaigh.Size = New System.Drawing.Size(99, 23)
        Me.CmdHaigh.TabIndex = 7
        Me.CmdHaigh.Text = "Haigh"
        Me.CmdHaigh.UseVisualStyleBackColor = False
        '
        'CmdMateriali
        '
        Me.CmdMateriali.BackColor = System.Drawing.SystemColors.Control
        Me.CmdMateriali.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdMateriali.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdMateriali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdMateriali.ForeColor = System.Drawing.Color.Black
        Me.CmdMateriali.Location = New System.Drawing.Point(0, 0)
        Me.CmdMateriali.Name = "CmdMateriali"
        Me.CmdMateriali.Size = New System.Drawing.Size(99, 23)
        Me.CmdMateriali.TabIndex = 6
        Me.CmdMateriali.Text = "Materiali"
        Me.CmdMateriali.UseVisualStyleBackColor = False
        '
        'CmdGoodmann
        '
        Me.CmdGoodmann.BackColor = System.Drawing.SystemColors.Control
        Me.CmdGoodmann.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdGoodmann.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdGoodmann.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdGoodmann.ForeColor = System.Drawing.Color.Black
        Me.CmdGoodmann.Location = New System.Drawing.Point(1073, 0)
        Me.CmdGoodmann.Name = "CmdGoodmann"
        Me.CmdGoodmann.Size = New System.Drawing.Size(99, 23)
        Me.CmdGoodmann.TabIndex = 6
        Me.CmdGoodmann.Text = "Goodmann"
        Me.CmdGoodmann.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(1172, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(99, 23)
        Me.CmdChiudi.TabIndex = 0
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Data
        '
        Me.Data.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Data.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Data.Name = "Data"
        '
        'NomeMateriale
        '
        Me.NomeMateriale.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.NomeMateriale.Name = "NomeMateriale"
        Me.NomeMateriale.Width = 150
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        '
        'Stato
        '
        Me.Stato.Name = "Stato"
        Me.Stato.Text = "Pronto"
        Me.Stato.Width = 500
        '
        'BarraStato
        '
        Me.BarraStato.Location = New System.Drawing.Point(0, 678)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Stato, Me.StatusBarPanel3, Me.NomeMateriale, Me.Data})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(1273, 30)
        Me.BarraStato.TabIndex = 7
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        Me.TopToolStripPanel.UseWaitCursor = True
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(100, 150)
        '
        'OpzHaigh
        '
        Me.OpzHaigh.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzHaigh.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzHaigh.Checked = True
        Me.OpzHaigh.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzHaigh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzHaigh.Location = New System.Drawing.Point(12, 155)
        Me.OpzHaigh.Name = "OpzHaigh"
        Me.OpzHaigh.Size = New System.Drawing.Size(95, 30)
        Me.OpzHaigh.TabIndex = 14
        Me.OpzHaigh.TabStop = True
        Me.OpzHaigh.Text = "Haigh"
        Me.OpzHaigh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzHaigh.UseVisualStyleBackColor = False
        Me.OpzHaigh.Visible = False
        '
        'OpzGoodmann
        '
        Me.OpzGoodmann.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzGoodmann.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzGoodmann.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzGoodmann.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzGoodmann.Location = New System.Drawing.Point(12, 123)
        Me.OpzGoodmann.Name = "OpzGoodmann"
        Me.OpzGoodmann.Size = New System.Drawing.Size(95, 30)
        Me.OpzGoodmann.TabIndex = 15
        Me.OpzGoodmann.Text = "Goodmann"
        Me.OpzGoodmann.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzGoodmann.UseVisualStyleBackColor = False
        Me.OpzGoodmann.Visible = False
        '
        'OpzWohler
        '
        Me.OpzWohler.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzWohler.BackColor = System.Drawing.Color.Gainsboro
        Me.OpzWohler.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpzWohler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpzWohler.Location = New System.Drawing.Point(12, 91)
        Me.OpzWohler.Name = "OpzWohler"
        Me.OpzWohler.Size = New System.Drawing.Size(95, 30)
        Me.OpzWohler.TabIndex = 13
        Me.OpzWohler.Text = "Wöhler"
        Me.OpzWohler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzWohler.UseVisualStyleBackColor = False
        Me.OpzWohler.Visible = False
        '
        'GbrTipoGraficoW
        '
        Me.GbrTipoGraficoW.Controls.Add(Me.OpzLogaritmico)
        Me.GbrTipoGraficoW.Controls.Add(Me.OpzSEmilogaritmico)
        Me.GbrTipoGraficoW.Controls.Add(Me.OpzNormale)
        Me.GbrTipoGraficoW.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbrTipoGraficoW.Location = New System.Drawing.Point(12, 210)
        Me.GbrTipoGraficoW.Name = "GbrTipoGraficoW"
        Me.GbrTipoGraficoW.Size = New System.Drawing.Size(135, 125)
        Me.GbrTipoGraficoW.TabIndex = 17
        Me.GbrTipoGraficoW.TabStop = False
        Me.GbrTipoGraficoW.Text = "Tipo Grafico"
        Me.GbrTipoGraficoW.Visible = False
        '
        'OpzLogaritmico
        '
        Me.OpzLogaritmico.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzLogaritmico.BackColor = System.Drawing.SystemColors.Control
        Me.OpzLogaritmico.Checked = True
        Me.OpzLogaritmico.Location = New System.Drawing.Point(10, 20)
        Me.OpzLogaritmico.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzLogaritmico.Name = "OpzLogaritmico"
        Me.OpzLogaritmico.Size = New System.Drawing.Size(115, 31)
        Me.OpzLogaritmico.TabIndex = 49
        Me.OpzLogaritmico.TabStop = True
        Me.OpzLogaritmico.Text = "Logaritmico"
        Me.OpzLogaritmico.UseVisualStyleBackColor = False
        '
        'OpzSEmilogaritmico
        '
        Me.OpzSEmilogaritmico.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzSEmilogaritmico.BackColor = System.Drawing.SystemColors.Control
        Me.OpzSEmilogaritmico.Location = New System.Drawing.Point(10, 54)
        Me.OpzSEmilogaritmico.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzSEmilogaritmico.Name = "OpzSEmilogaritmico"
        Me.OpzSEmilogaritmico.Size = New System.Drawing.Size(115, 31)
        Me.OpzSEmilogaritmico.TabIndex = 51
        Me.OpzSEmilogaritmico.Text = "Semilogaritmico"
        Me.OpzSEmilogaritmico.UseVisualStyleBackColor = False
        '
        'OpzNormale
        '
        Me.OpzNormale.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzNormale.BackColor = System.Drawing.SystemColors.Control
        Me.OpzNormale.Location = New System.Drawing.Point(10, 87)
        Me.OpzNormale.Margin = New System.Windows.Forms.Padding(4)
        Me.OpzNormale.Name = "OpzNormale"
        Me.OpzNormale.Size = New System.Drawing.Size(115, 31)
        Me.OpzNormale.TabIndex = 50
        Me.OpzNormale.Text = "Normale"
        Me.OpzNormale.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1273, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EffettiRiduzioneToolStripMenuItem, Me.ToolStripMenuItem1, Me.MnuWohler, Me.MnuGraficoGoodmann, Me.MnuGraficoHaigh, Me.ToolStripMenuItem2, Me.MnuFine})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EffettiRiduzioneToolStripMenuItem
        '
        Me.EffettiRiduzioneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDimensioni, Me.MnuRugositàSuperficiale, Me.MnuSezione, Me.MnuCorrosione})
        Me.EffettiRiduzioneToolStripMenuItem.Name = "EffettiRiduzioneToolStripMenuItem"
        Me.EffettiRiduzioneToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.EffettiRiduzioneToolStripMenuItem.Text = "Effetti Riduzione"
        '
        'MnuDimensioni
        '
        Me.MnuDimensioni.Name = "MnuDimensioni"
        Me.MnuDimensioni.Size = New System.Drawing.Size(174, 22)
        Me.MnuDimensioni.Text = "Dimensione"
        '
        'MnuRugositàSuperficiale
        '
        Me.MnuRugositàSuperficiale.Name = "MnuRugositàSuperficiale"
        Me.MnuRugositàSuperficiale.Size = New System.Drawing.Size(174, 22)
        Me.MnuRugositàSuperficiale.Text = "Rugosità Superficiale"
        '
        'MnuSezione
        '
        Me.MnuSezione.Name = "MnuSezione"
        Me.MnuSezione.Size = New System.Drawing.Size(174, 22)
        Me.MnuSezione.Text = "Sezione"
        '
        'MnuCorrosione
        '
        Me.MnuCorrosione.Name = "MnuCorrosione"
        Me.MnuCorrosione.Size = New System.Drawing.Size(174, 22)
        Me.MnuCorrosione.Text = "Corrosione"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 6)
        '
        'MnuWohler
        '
        Me.MnuWohler.Name = "MnuWohler"
        Me.MnuWohler.Size = New System.Drawing.Size(162, 22)
        Me.MnuWohler.Text = "Grafico Wöhler"
        '
        'MnuGraficoGoodmann
        '
        Me.MnuGraficoGoodmann.Name = "MnuGraficoGoodmann"
        Me.MnuGraficoGoodmann.Size = New System.Drawing.Size(162, 22)
        Me.MnuGraficoGoodmann.Text = "Grafico Goodmann"
        '
        'MnuGraficoHaigh
        '
        Me.MnuGraficoHaigh.Name = "MnuGraficoHaigh"
        Me.MnuGraficoHaigh.Size = New System.Drawing.Size(162, 22)
        Me.MnuGraficoHaigh.Text = "Grafico Haigh"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(159, 6)
        '
        'MnuFine
        '
        Me.MnuFine.Name = "MnuFine"
        Me.MnuFine.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.MnuFine.Size = New System.Drawing.Size(162, 22)
        Me.MnuFine.Text = "Fine"
        '
        'GrpDatiMateriale
        '
        Me.GrpDatiMateriale.BackColor = System.Drawing.SystemColors.Control
        Me.GrpDatiMateriale.Controls.Add(Me.MTxtCicliLimiteFatica)
        Me.GrpDatiMateriale.Controls.Add(Me.Label14)
        Me.GrpDatiMateriale.Controls.Add(Me.Label8)
        Me.GrpDatiMateriale.Controls.Add(Me.Label7)
        Me.GrpDatiMateriale.Controls.Add(Me.MtxtFatica)
        Me.GrpDatiMateriale.Controls.Add(Me.MtxtRottura)
        Me.GrpDatiMateriale.Controls.Add(Me.MtxtSnervamento)
        Me.GrpDatiMateriale.Controls.Add(Me.EtiNomeMateriale)
        Me.GrpDatiMateriale.Controls.Add(Me.Label5)
        Me.GrpDatiMateriale.Controls.Add(Me.Label4)
        Me.GrpDatiMateriale.Controls.Add(Me.Label3)
        Me.GrpDatiMateriale.Controls.Add(Me.Label2)
        Me.GrpDatiMateriale.Controls.Add(Me.Label1)
        Me.GrpDatiMateriale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpDatiMateriale.Location = New System.Drawing.Point(12, 342)
        Me.GrpDatiMateriale.Margin = New System.Windows.Forms.Padding(4)
        Me.GrpDatiMateriale.Name = "GrpDatiMateriale"
        Me.GrpDatiMateriale.Padding = New System.Windows.Forms.Padding(4)
        Me.GrpDatiMateriale.Size = New System.Drawing.Size(265, 144)
        Me.GrpDatiMateriale.TabIndex = 21
        Me.GrpDatiMateriale.TabStop = False
        Me.GrpDatiMateriale.Text = "Dati Materiali"
        Me.GrpDatiMateriale.Visible = False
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
        Me.EtiNomeMateriale.Location = New System.Drawing.Point(57, 25)
        Me.EtiNomeMateriale.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNomeMateriale.Name = "EtiNomeMateriale"
        Me.EtiNomeMateriale.Size = New System.Drawing.Size(200, 26)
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
        'FrmMdiInizio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.ClientSize = New System.Drawing.Size(1273, 708)
        Me.Controls.Add(Me.GrpDatiMateriale)
        Me.Controls.Add(Me.GbrTipoGraficoW)
        Me.Controls.Add(Me.OpzHaigh)
        Me.Controls.Add(Me.OpzGoodmann)
        Me.Controls.Add(Me.OpzWohler)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FrmMdiInizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fatica Materiali"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomeMateriale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stato, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GbrTipoGraficoW.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GrpDatiMateriale.ResumeLayout(False)
        Me.GrpDatiMateriale.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents CmdChiudi As System.Windows.Forms.Button
    Private WithEvents CmdGoodmann As System.Windows.Forms.Button
    Private WithEvents Data As System.Windows.Forms.StatusBarPanel
    Private WithEvents NomeMateriale As System.Windows.Forms.StatusBarPanel
    Public WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Public WithEvents Stato As System.Windows.Forms.StatusBarPanel
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Private WithEvents CmdMateriali As System.Windows.Forms.Button
    Private WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents CmdHaigh As System.Windows.Forms.Button
    Private WithEvents CmdWohler As System.Windows.Forms.Button
    Friend WithEvents OpzHaigh As System.Windows.Forms.RadioButton
    Friend WithEvents OpzGoodmann As System.Windows.Forms.RadioButton
    Friend WithEvents OpzWohler As System.Windows.Forms.RadioButton
    Friend WithEvents GbrTipoGraficoW As System.Windows.Forms.GroupBox
    Friend WithEvents OpzLogaritmico As System.Windows.Forms.RadioButton
    Friend WithEvents OpzSEmilogaritmico As System.Windows.Forms.RadioButton
    Friend WithEvents OpzNormale As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EffettiRiduzioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDimensioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRugositàSuperficiale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSezione As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuCorrosione As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuWohler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuGraficoGoodmann As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuGraficoHaigh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuFine As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrpDatiMateriale As System.Windows.Forms.GroupBox
    Friend WithEvents MTxtCicliLimiteFatica As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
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
End Class
