<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScegliMateriale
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScegliMateriale))
        Me.EtiQuadro = New System.Windows.Forms.Label()
        Me.GrdDatiMateriali = New System.Windows.Forms.DataGridView()
        Me.C_NomeMateriale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_NomeTrattamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NormaUNI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DimensioneIniziale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DimensioneFinale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaricoSnervamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaricoRottura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimiteDiFatica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdnDatiMateriali = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdScegli = New System.Windows.Forms.Button()
        Me.BdsDatiMateriali = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsMateriali = New Fatica.DtsMateriali()
        Me.CodiceNomeMaterialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceTrattamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NormaUNIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DimensioneInizialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DimensioneFinaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaricoRotturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaricoSnervamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimiteDiFaticaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNomeMaterialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CNomeTrattamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CTipoTrattamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceDatiMaterialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableAdapterManager = New Fatica.DtsMaterialiTableAdapters.TableAdapterManager()
        Me.NomiMaterialiTableAdapter = New Fatica.DtsMaterialiTableAdapters.NomiMaterialiTableAdapter()
        Me.DatiMaterialiTableAdapter = New Fatica.DtsMaterialiTableAdapters.DatiMaterialiTableAdapter()
        Me.TipoTrattamentoTableAdapter = New Fatica.DtsMaterialiTableAdapters.TipoTrattamentoTableAdapter()
        Me.TipoTrattamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_NomeMateriale_Trattamento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GrdDatiMateriali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdnDatiMateriali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnDatiMateriali.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.BdsDatiMateriali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsMateriali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoTrattamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EtiQuadro
        '
        Me.EtiQuadro.AutoSize = True
        Me.EtiQuadro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuadro.Location = New System.Drawing.Point(892, 34)
        Me.EtiQuadro.Name = "EtiQuadro"
        Me.EtiQuadro.Size = New System.Drawing.Size(18, 20)
        Me.EtiQuadro.TabIndex = 1
        Me.EtiQuadro.Text = "1"
        '
        'GrdDatiMateriali
        '
        Me.GrdDatiMateriali.AllowUserToAddRows = False
        Me.GrdDatiMateriali.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.GrdDatiMateriali.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GrdDatiMateriali.AutoGenerateColumns = False
        Me.GrdDatiMateriali.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDatiMateriali.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiMateriali.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_NomeMateriale, Me.C_NomeTrattamento, Me.NormaUNI, Me.DimensioneIniziale, Me.DimensioneFinale, Me.CaricoSnervamento, Me.CaricoRottura, Me.LimiteDiFatica, Me.CodiceNomeMaterialeDataGridViewTextBoxColumn, Me.CodiceTrattamentoDataGridViewTextBoxColumn, Me.NormaUNIDataGridViewTextBoxColumn, Me.DimensioneInizialeDataGridViewTextBoxColumn, Me.DimensioneFinaleDataGridViewTextBoxColumn, Me.CaricoRotturaDataGridViewTextBoxColumn, Me.CaricoSnervamentoDataGridViewTextBoxColumn, Me.LimiteDiFaticaDataGridViewTextBoxColumn, Me.CNomeMaterialeDataGridViewTextBoxColumn, Me.CNomeTrattamentoDataGridViewTextBoxColumn, Me.CTipoTrattamentoDataGridViewTextBoxColumn, Me.CodiceDatiMaterialeDataGridViewTextBoxColumn, Me.C_NomeMateriale_Trattamento})
        Me.GrdDatiMateriali.DataSource = Me.BdsDatiMateriali
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdDatiMateriali.DefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDatiMateriali.Location = New System.Drawing.Point(12, 53)
        Me.GrdDatiMateriali.MultiSelect = False
        Me.GrdDatiMateriali.Name = "GrdDatiMateriali"
        Me.GrdDatiMateriali.Size = New System.Drawing.Size(895, 492)
        Me.GrdDatiMateriali.TabIndex = 3
        '
        'C_NomeMateriale
        '
        Me.C_NomeMateriale.DataPropertyName = "C_NomeMateriale"
        Me.C_NomeMateriale.HeaderText = "Nome Materiale"
        Me.C_NomeMateriale.Name = "C_NomeMateriale"
        Me.C_NomeMateriale.ReadOnly = True
        '
        'C_NomeTrattamento
        '
        Me.C_NomeTrattamento.DataPropertyName = "C_NomeTrattamento"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C_NomeTrattamento.DefaultCellStyle = DataGridViewCellStyle2
        Me.C_NomeTrattamento.HeaderText = "Trattamento"
        Me.C_NomeTrattamento.Name = "C_NomeTrattamento"
        Me.C_NomeTrattamento.ReadOnly = True
        Me.C_NomeTrattamento.Width = 110
        '
        'NormaUNI
        '
        Me.NormaUNI.DataPropertyName = "NormaUNI"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NormaUNI.DefaultCellStyle = DataGridViewCellStyle6
        Me.NormaUNI.HeaderText = "Norma UNI"
        Me.NormaUNI.Name = "NormaUNI"
        '
        'DimensioneIniziale
        '
        Me.DimensioneIniziale.DataPropertyName = "DimensioneIniziale"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DimensioneIniziale.DefaultCellStyle = DataGridViewCellStyle7
        Me.DimensioneIniziale.HeaderText = "Dimensione Iniziale"
        Me.DimensioneIniziale.Name = "DimensioneIniziale"
        '
        'DimensioneFinale
        '
        Me.DimensioneFinale.DataPropertyName = "DimensioneFinale"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DimensioneFinale.DefaultCellStyle = DataGridViewCellStyle8
        Me.DimensioneFinale.HeaderText = "Dimensione Finale"
        Me.DimensioneFinale.Name = "DimensioneFinale"
        '
        'CaricoSnervamento
        '
        Me.CaricoSnervamento.DataPropertyName = "CaricoSnervamento"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CaricoSnervamento.DefaultCellStyle = DataGridViewCellStyle9
        Me.CaricoSnervamento.HeaderText = "Carico Snervamento"
        Me.CaricoSnervamento.Name = "CaricoSnervamento"
        '
        'CaricoRottura
        '
        Me.CaricoRottura.DataPropertyName = "CaricoRottura"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.CaricoRottura.DefaultCellStyle = DataGridViewCellStyle3
        Me.CaricoRottura.HeaderText = "Carico Rottura"
        Me.CaricoRottura.Name = "CaricoRottura"
        '
        'LimiteDiFatica
        '
        Me.LimiteDiFatica.DataPropertyName = "LimiteDiFatica"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.LimiteDiFatica.DefaultCellStyle = DataGridViewCellStyle5
        Me.LimiteDiFatica.HeaderText = "Limite di Fatica"
        Me.LimiteDiFatica.Name = "LimiteDiFatica"
        '
        'BdnDatiMateriali
        '
        Me.BdnDatiMateriali.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnDatiMateriali.BindingSource = Me.BdsDatiMateriali
        Me.BdnDatiMateriali.CountItem = Me.BindingNavigatorCountItem
        Me.BdnDatiMateriali.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnDatiMateriali.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnDatiMateriali.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BdnDatiMateriali.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BdnDatiMateriali.Location = New System.Drawing.Point(0, 546)
        Me.BdnDatiMateriali.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnDatiMateriali.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnDatiMateriali.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnDatiMateriali.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnDatiMateriali.Name = "BdnDatiMateriali"
        Me.BdnDatiMateriali.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnDatiMateriali.Size = New System.Drawing.Size(915, 27)
        Me.BdnDatiMateriali.TabIndex = 4
        Me.BdnDatiMateriali.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 24)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmdChiude)
        Me.Panel1.Controls.Add(Me.CmdScegli)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(915, 25)
        Me.Panel1.TabIndex = 6
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(826, 0)
        Me.CmdChiude.Name = "CmdChiude"
        Me.CmdChiude.Size = New System.Drawing.Size(87, 23)
        Me.CmdChiude.TabIndex = 1
        Me.CmdChiude.Text = "Chiude"
        Me.CmdChiude.UseVisualStyleBackColor = True
        '
        'CmdScegli
        '
        Me.CmdScegli.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdScegli.Location = New System.Drawing.Point(0, 0)
        Me.CmdScegli.Name = "CmdScegli"
        Me.CmdScegli.Size = New System.Drawing.Size(87, 23)
        Me.CmdScegli.TabIndex = 0
        Me.CmdScegli.Text = "Scegli"
        Me.CmdScegli.UseVisualStyleBackColor = True
        '
        'BdsDatiMateriali
        '
        Me.BdsDatiMateriali.DataMember = "DatiMateriali"
        Me.BdsDatiMateriali.DataSource = Me.DtsMateriali
        '
        'DtsMateriali
        '
        Me.DtsMateriali.DataSetName = "DtsMateriali"
        Me.DtsMateriali.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodiceNomeMaterialeDataGridViewTextBoxColumn
        '
        Me.CodiceNomeMaterialeDataGridViewTextBoxColumn.DataPropertyName = "CodiceNomeMateriale"
        Me.CodiceNomeMaterialeDataGridViewTextBoxColumn.HeaderText = "CodiceNomeMateriale"
        Me.CodiceNomeMaterialeDataGridViewTextBoxColumn.Name = "CodiceNomeMaterialeDataGridViewTextBoxColumn"
        '
        'CodiceTrattamentoDataGridViewTextBoxColumn
        '
        Me.CodiceTrattamentoDataGridViewTextBoxColumn.DataPropertyName = "CodiceTrattamento"
        Me.CodiceTrattamentoDataGridViewTextBoxColumn.HeaderText = "CodiceTrattamento"
        Me.CodiceTrattamentoDataGridViewTextBoxColumn.Name = "CodiceTrattamentoDataGridViewTextBoxColumn"
        '
        'NormaUNIDataGridViewTextBoxColumn
        '
        Me.NormaUNIDataGridViewTextBoxColumn.DataPropertyName = "NormaUNI"
        Me.NormaUNIDataGridViewTextBoxColumn.HeaderText = "NormaUNI"
        Me.NormaUNIDataGridViewTextBoxColumn.Name = "NormaUNIDataGridViewTextBoxColumn"
        '
        'DimensioneInizialeDataGridViewTextBoxColumn
        '
        Me.DimensioneInizialeDataGridViewTextBoxColumn.DataPropertyName = "DimensioneIniziale"
        Me.DimensioneInizialeDataGridViewTextBoxColumn.HeaderText = "DimensioneIniziale"
        Me.DimensioneInizialeDataGridViewTextBoxColumn.Name = "DimensioneInizialeDataGridViewTextBoxColumn"
        '
        'DimensioneFinaleDataGridViewTextBoxColumn
        '
        Me.DimensioneFinaleDataGridViewTextBoxColumn.DataPropertyName = "DimensioneFinale"
        Me.DimensioneFinaleDataGridViewTextBoxColumn.HeaderText = "DimensioneFinale"
        Me.DimensioneFinaleDataGridViewTextBoxColumn.Name = "DimensioneFinaleDataGridViewTextBoxColumn"
        '
        'CaricoRotturaDataGridViewTextBoxColumn
        '
        Me.CaricoRotturaDataGridViewTextBoxColumn.DataPropertyName = "CaricoRottura"
        Me.CaricoRotturaDataGridViewTextBoxColumn.HeaderText = "CaricoRottura"
        Me.CaricoRotturaDataGridViewTextBoxColumn.Name = "CaricoRotturaDataGridViewTextBoxColumn"
        '
        'CaricoSnervamentoDataGridViewTextBoxColumn
        '
        Me.CaricoSnervamentoDataGridViewTextBoxColumn.DataPropertyName = "CaricoSnervamento"
        Me.CaricoSnervamentoDataGridViewTextBoxColumn.HeaderText = "CaricoSnervamento"
        Me.CaricoSnervamentoDataGridViewTextBoxColumn.Name = "CaricoSnervamentoDataGridViewTextBoxColumn"
        '
        'LimiteDiFaticaDataGridViewTextBoxColumn
        '
        Me.LimiteDiFaticaDataGridViewTextBoxColumn.DataPropertyName = "LimiteDiFatica"
        Me.LimiteDiFaticaDataGridViewTextBoxColumn.HeaderText = "LimiteDiFatica"
        Me.LimiteDiFaticaDataGridViewTextBoxColumn.Name = "LimiteDiFaticaDataGridViewTextBoxColumn"
        '
        'CNomeMaterialeDataGridViewTextBoxColumn
        '
        Me.CNomeMaterialeDataGridViewTextBoxColumn.DataPropertyName = "C_NomeMateriale"
        Me.CNomeMaterialeDataGridViewTextBoxColumn.HeaderText = "C_NomeMateriale"
        Me.CNomeMaterialeDataGridViewTextBoxColumn.Name = "CNomeMaterialeDataGridViewTextBoxColumn"
        Me.CNomeMaterialeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CNomeTrattamentoDataGridViewTextBoxColumn
        '
        Me.CNomeTrattamentoDataGridViewTextBoxColumn.DataPropertyName = "C_NomeTrattamento"
        Me.CNomeTrattamentoDataGridViewTextBoxColumn.HeaderText = "C_NomeTrattamento"
        Me.CNomeTrattamentoDataGridViewTextBoxColumn.Name = "CNomeTrattamentoDataGridViewTextBoxColumn"
        Me.CNomeTrattamentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CTipoTrattamentoDataGridViewTextBoxColumn
        '
        Me.CTipoTrattamentoDataGridViewTextBoxColumn.DataPropertyName = "C_TipoTrattamento"
        Me.CTipoTrattamentoDataGridViewTextBoxColumn.HeaderText = "C_TipoTrattamento"
        Me.CTipoTrattamentoDataGridViewTextBoxColumn.Name = "CTipoTrattamentoDataGridViewTextBoxColumn"
        Me.CTipoTrattamentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodiceDatiMaterialeDataGridViewTextBoxColumn
        '
        Me.CodiceDatiMaterialeDataGridViewTextBoxColumn.DataPropertyName = "CodiceDatiMateriale"
        Me.CodiceDatiMaterialeDataGridViewTextBoxColumn.HeaderText = "CodiceDatiMateriale"
        Me.CodiceDatiMaterialeDataGridViewTextBoxColumn.Name = "CodiceDatiMaterialeDataGridViewTextBoxColumn"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DatiMaterialiTableAdapter = Nothing
        Me.TableAdapterManager.EffettoDatiGeneraliTableAdapter = Nothing
        Me.TableAdapterManager.EffettoDatiNumericiTableAdapter = Nothing
        Me.TableAdapterManager.NomiMaterialiTableAdapter = Nothing
        Me.TableAdapterManager.TipoTrattamentoTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Fatica.DtsMaterialiTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NomiMaterialiTableAdapter
        '
        Me.NomiMaterialiTableAdapter.ClearBeforeFill = True
        '
        'DatiMaterialiTableAdapter
        '
        Me.DatiMaterialiTableAdapter.ClearBeforeFill = True
        '
        'TipoTrattamentoTableAdapter
        '
        Me.TipoTrattamentoTableAdapter.ClearBeforeFill = True
        '
        'TipoTrattamentoBindingSource
        '
        Me.TipoTrattamentoBindingSource.DataMember = "TipoTrattamento"
        Me.TipoTrattamentoBindingSource.DataSource = Me.DtsMateriali
        '
        'C_NomeMateriale_Trattamento
        '
        Me.C_NomeMateriale_Trattamento.DataPropertyName = "C_NomeMateriale_Trattamento"
        Me.C_NomeMateriale_Trattamento.HeaderText = "C_NomeMateriale_Trattamento"
        Me.C_NomeMateriale_Trattamento.Name = "C_NomeMateriale_Trattamento"
        Me.C_NomeMateriale_Trattamento.ReadOnly = True
        '
        'FrmScegliMateriale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 573)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BdnDatiMateriali)
        Me.Controls.Add(Me.GrdDatiMateriali)
        Me.Controls.Add(Me.EtiQuadro)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FrmScegliMateriale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scegli il Materiale"
        CType(Me.GrdDatiMateriali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdnDatiMateriali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnDatiMateriali.ResumeLayout(False)
        Me.BdnDatiMateriali.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BdsDatiMateriali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsMateriali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoTrattamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EtiQuadro As System.Windows.Forms.Label
    Friend WithEvents DtsMateriali As Fatica.DtsMateriali
    Friend WithEvents TableAdapterManager As Fatica.DtsMaterialiTableAdapters.TableAdapterManager
    Friend WithEvents GrdDatiMateriali As System.Windows.Forms.DataGridView
    Friend WithEvents BdsDatiMateriali As System.Windows.Forms.BindingSource
    Friend WithEvents NomiMaterialiTableAdapter As Fatica.DtsMaterialiTableAdapters.NomiMaterialiTableAdapter
    Friend WithEvents DatiMaterialiTableAdapter As Fatica.DtsMaterialiTableAdapters.DatiMaterialiTableAdapter
    Friend WithEvents BdnDatiMateriali As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TipoTrattamentoTableAdapter As Fatica.DtsMaterialiTableAdapters.TipoTrattamentoTableAdapter
    Friend WithEvents TipoTrattamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodiceDatMaterialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdScegli As System.Windows.Forms.Button
    Friend WithEvents C_NomeMateriale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_NomeTrattamento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NormaUNI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DimensioneIniziale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DimensioneFinale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaricoSnervamento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaricoRottura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimiteDiFatica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceNomeMaterialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceTrattamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NormaUNIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DimensioneInizialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DimensioneFinaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaricoRotturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaricoSnervamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimiteDiFaticaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNomeMaterialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CNomeTrattamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CTipoTrattamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceDatiMaterialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_NomeMateriale_Trattamento As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
