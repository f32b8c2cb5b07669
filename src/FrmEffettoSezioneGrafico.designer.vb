<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEffettoSezioneGrafico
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.OpzFleRo = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Eti11 = New System.Windows.Forms.Label()
        Me.Eti33 = New System.Windows.Forms.Label()
        Me.Eti32 = New System.Windows.Forms.Label()
        Me.Eti31 = New System.Windows.Forms.Label()
        Me.Eti23 = New System.Windows.Forms.Label()
        Me.Eti22 = New System.Windows.Forms.Label()
        Me.Eti21 = New System.Windows.Forms.Label()
        Me.Eti13 = New System.Windows.Forms.Label()
        Me.Eti12 = New System.Windows.Forms.Label()
        Me.OpzTorAlt = New System.Windows.Forms.RadioButton()
        Me.OpzTraCO = New System.Windows.Forms.RadioButton()
        Me.OpzRettangolo = New System.Windows.Forms.RadioButton()
        Me.OpzQuadrata = New System.Windows.Forms.RadioButton()
        Me.OpzCircolare = New System.Windows.Forms.RadioButton()
        Me.EtiQuadro = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiValoreK = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(731, 25)
        Me.Panel1.TabIndex = 55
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
        Me.CmdStampa.Visible = False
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
        Me.CmdChiude.Location = New System.Drawing.Point(619, 0)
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
        Me.CmdDisegna.Visible = False
        '
        'OpzFleRo
        '
        Me.OpzFleRo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzFleRo.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzFleRo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzFleRo.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzFleRo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzFleRo.Location = New System.Drawing.Point(5, 5)
        Me.OpzFleRo.Name = "OpzFleRo"
        Me.OpzFleRo.Size = New System.Drawing.Size(180, 30)
        Me.OpzFleRo.TabIndex = 56
        Me.OpzFleRo.TabStop = True
        Me.OpzFleRo.Text = "Flessione Rotante"
        Me.OpzFleRo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzFleRo.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti11, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti33, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti32, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti31, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti23, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti22, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti21, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti13, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Eti12, 1, 0)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(152, 114)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(566, 116)
        Me.TableLayoutPanel1.TabIndex = 57
        '
        'Eti11
        '
        Me.Eti11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Eti11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti11.Location = New System.Drawing.Point(5, 5)
        Me.Eti11.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti11.Name = "Eti11"
        Me.Eti11.Size = New System.Drawing.Size(180, 30)
        Me.Eti11.TabIndex = 58
        Me.Eti11.Text = "1"
        Me.Eti11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti33
        '
        Me.Eti33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti33.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti33.Location = New System.Drawing.Point(381, 81)
        Me.Eti33.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti33.Name = "Eti33"
        Me.Eti33.Size = New System.Drawing.Size(180, 30)
        Me.Eti33.TabIndex = 8
        Me.Eti33.Text = "0,9"
        Me.Eti33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti32
        '
        Me.Eti32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti32.Location = New System.Drawing.Point(193, 81)
        Me.Eti32.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti32.Name = "Eti32"
        Me.Eti32.Size = New System.Drawing.Size(180, 30)
        Me.Eti32.TabIndex = 7
        Me.Eti32.Text = "0,9"
        Me.Eti32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti31
        '
        Me.Eti31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti31.Location = New System.Drawing.Point(5, 81)
        Me.Eti31.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti31.Name = "Eti31"
        Me.Eti31.Size = New System.Drawing.Size(180, 30)
        Me.Eti31.TabIndex = 6
        Me.Eti31.Text = "0,8"
        Me.Eti31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti23
        '
        Me.Eti23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti23.Location = New System.Drawing.Point(381, 43)
        Me.Eti23.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti23.Name = "Eti23"
        Me.Eti23.Size = New System.Drawing.Size(180, 30)
        Me.Eti23.TabIndex = 5
        Me.Eti23.Text = "0,9"
        Me.Eti23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti22
        '
        Me.Eti22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti22.Location = New System.Drawing.Point(193, 43)
        Me.Eti22.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti22.Name = "Eti22"
        Me.Eti22.Size = New System.Drawing.Size(180, 30)
        Me.Eti22.TabIndex = 4
        Me.Eti22.Text = "1"
        Me.Eti22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti21
        '
        Me.Eti21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti21.Location = New System.Drawing.Point(5, 43)
        Me.Eti21.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti21.Name = "Eti21"
        Me.Eti21.Size = New System.Drawing.Size(180, 30)
        Me.Eti21.TabIndex = 3
        Me.Eti21.Text = "0,9"
        Me.Eti21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti13
        '
        Me.Eti13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti13.Location = New System.Drawing.Point(381, 5)
        Me.Eti13.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti13.Name = "Eti13"
        Me.Eti13.Size = New System.Drawing.Size(180, 30)
        Me.Eti13.TabIndex = 2
        Me.Eti13.Text = "1"
        Me.Eti13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eti12
        '
        Me.Eti12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Eti12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Eti12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti12.Location = New System.Drawing.Point(193, 5)
        Me.Eti12.Margin = New System.Windows.Forms.Padding(3)
        Me.Eti12.Name = "Eti12"
        Me.Eti12.Size = New System.Drawing.Size(180, 30)
        Me.Eti12.TabIndex = 1
        Me.Eti12.Text = "1"
        Me.Eti12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpzTorAlt
        '
        Me.OpzTorAlt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzTorAlt.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzTorAlt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzTorAlt.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTorAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzTorAlt.Location = New System.Drawing.Point(381, 5)
        Me.OpzTorAlt.Name = "OpzTorAlt"
        Me.OpzTorAlt.Size = New System.Drawing.Size(180, 30)
        Me.OpzTorAlt.TabIndex = 58
        Me.OpzTorAlt.TabStop = True
        Me.OpzTorAlt.Text = "Torsione Alternata"
        Me.OpzTorAlt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzTorAlt.UseVisualStyleBackColor = False
        '
        'OpzTraCO
        '
        Me.OpzTraCO.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzTraCO.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzTraCO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzTraCO.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzTraCO.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzTraCO.Location = New System.Drawing.Point(193, 5)
        Me.OpzTraCO.Name = "OpzTraCO"
        Me.OpzTraCO.Size = New System.Drawing.Size(180, 30)
        Me.OpzTraCO.TabIndex = 59
        Me.OpzTraCO.TabStop = True
        Me.OpzTraCO.Text = "Trazione Compressione"
        Me.OpzTraCO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzTraCO.UseVisualStyleBackColor = False
        '
        'OpzRettangolo
        '
        Me.OpzRettangolo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzRettangolo.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzRettangolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzRettangolo.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzRettangolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzRettangolo.Location = New System.Drawing.Point(5, 81)
        Me.OpzRettangolo.Name = "OpzRettangolo"
        Me.OpzRettangolo.Size = New System.Drawing.Size(123, 30)
        Me.OpzRettangolo.TabIndex = 60
        Me.OpzRettangolo.TabStop = True
        Me.OpzRettangolo.Text = "Rettangolare"
        Me.OpzRettangolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzRettangolo.UseVisualStyleBackColor = False
        '
        'OpzQuadrata
        '
        Me.OpzQuadrata.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzQuadrata.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzQuadrata.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzQuadrata.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzQuadrata.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzQuadrata.Location = New System.Drawing.Point(5, 43)
        Me.OpzQuadrata.Name = "OpzQuadrata"
        Me.OpzQuadrata.Size = New System.Drawing.Size(123, 30)
        Me.OpzQuadrata.TabIndex = 61
        Me.OpzQuadrata.TabStop = True
        Me.OpzQuadrata.Text = "Quadrata"
        Me.OpzQuadrata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzQuadrata.UseVisualStyleBackColor = False
        '
        'OpzCircolare
        '
        Me.OpzCircolare.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpzCircolare.Appearance = System.Windows.Forms.Appearance.Button
        Me.OpzCircolare.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpzCircolare.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OpzCircolare.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpzCircolare.Location = New System.Drawing.Point(5, 5)
        Me.OpzCircolare.Name = "OpzCircolare"
        Me.OpzCircolare.Size = New System.Drawing.Size(123, 30)
        Me.OpzCircolare.TabIndex = 62
        Me.OpzCircolare.TabStop = True
        Me.OpzCircolare.Text = "Circolare"
        Me.OpzCircolare.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpzCircolare.UseVisualStyleBackColor = False
        '
        'EtiQuadro
        '
        Me.EtiQuadro.AutoSize = True
        Me.EtiQuadro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuadro.Location = New System.Drawing.Point(13, 31)
        Me.EtiQuadro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiQuadro.Name = "EtiQuadro"
        Me.EtiQuadro.Size = New System.Drawing.Size(15, 16)
        Me.EtiQuadro.TabIndex = 63
        Me.EtiQuadro.Text = "1"
        Me.EtiQuadro.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Me.OpzFleRo, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OpzTraCO, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OpzTorAlt, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(152, 70)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(566, 40)
        Me.TableLayoutPanel2.TabIndex = 64
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Me.OpzRettangolo, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.OpzQuadrata, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.OpzCircolare, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(13, 113)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(133, 116)
        Me.TableLayoutPanel3.TabIndex = 65
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(152, 37)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(566, 25)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "Coefficiente Effetto Tipo Sezione"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 16)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Valore Cq"
        '
        'EtiValoreK
        '
        Me.EtiValoreK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EtiValoreK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiValoreK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiValoreK.Location = New System.Drawing.Point(97, 75)
        Me.EtiValoreK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiValoreK.Name = "EtiValoreK"
        Me.EtiValoreK.Size = New System.Drawing.Size(48, 22)
        Me.EtiValoreK.TabIndex = 66
        Me.EtiValoreK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmEffettoSezioneGrafico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(731, 242)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiValoreK)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.EtiQuadro)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEffettoSezioneGrafico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FrmEffettoSezioneGrafico"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents OpzFleRo As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Eti11 As System.Windows.Forms.Label
    Friend WithEvents Eti33 As System.Windows.Forms.Label
    Friend WithEvents Eti32 As System.Windows.Forms.Label
    Friend WithEvents Eti31 As System.Windows.Forms.Label
    Friend WithEvents Eti23 As System.Windows.Forms.Label
    Friend WithEvents Eti22 As System.Windows.Forms.Label
    Friend WithEvents Eti21 As System.Windows.Forms.Label
    Friend WithEvents Eti13 As System.Windows.Forms.Label
    Friend WithEvents Eti12 As System.Windows.Forms.Label
    Friend WithEvents OpzTorAlt As System.Windows.Forms.RadioButton
    Friend WithEvents OpzTraCO As System.Windows.Forms.RadioButton
    Friend WithEvents OpzRettangolo As System.Windows.Forms.RadioButton
    Friend WithEvents OpzQuadrata As System.Windows.Forms.RadioButton
    Friend WithEvents OpzCircolare As System.Windows.Forms.RadioButton
    Friend WithEvents EtiQuadro As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EtiValoreK As System.Windows.Forms.Label
End Class
