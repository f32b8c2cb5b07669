<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class FrmEffettoDimensioneGrafico
    Inherits System.Windows.Forms.Form

    'Form1 esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    'È possibile modificarla utilizzando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GraficoEffetto = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdChiude = New System.Windows.Forms.Button()
        Me.CmdDisegna = New System.Windows.Forms.Button()
        Me.EtiQuadro = New System.Windows.Forms.Label()
        Me.EtiValoreK = New System.Windows.Forms.Label()
        Me.TxtAsseX = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BdsEffettoDatiNumerici = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtsMateriali = New Fatica.DtsMateriali()
        Me.EffettoDatiNumericiTableAdapter = New Fatica.DtsMaterialiTableAdapters.EffettoDatiNumericiTableAdapter()
        Me.BdsEffettoDatiGenerali = New System.Windows.Forms.BindingSource(Me.components)
        Me.EffettoDatiGeneraliTableAdapter = New Fatica.DtsMaterialiTableAdapters.EffettoDatiGeneraliTableAdapter()
        Me.StampaDocumento = New System.Drawing.Printing.PrintDocument()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BdsEffettoDatiNumerici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsMateriali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdsEffettoDatiGenerali, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GraficoEffetto
        '
        Me.GraficoEffetto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GraficoEffetto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GraficoEffetto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GraficoEffetto.Location = New System.Drawing.Point(169, 72)
        Me.GraficoEffetto.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GraficoEffetto.Name = "GraficoEffetto"
        Me.GraficoEffetto.Size = New System.Drawing.Size(600, 500)
        Me.GraficoEffetto.TabIndex = 27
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
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 30)
        Me.Panel1.TabIndex = 26
        '
        'CmdStampa
        '
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Location = New System.Drawing.Point(232, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(116, 28)
        Me.CmdStampa.TabIndex = 3
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = True
        '
        'CmdAggiorna
        '
        Me.CmdAggiorna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiorna.Location = New System.Drawing.Point(116, 0)
        Me.CmdAggiorna.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(116, 28)
        Me.CmdAggiorna.TabIndex = 3
        Me.CmdAggiorna.Text = "Aggiorna"
        Me.CmdAggiorna.UseVisualStyleBackColor = True
        '
        'CmdChiude
        '
        Me.CmdChiude.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiude.Location = New System.Drawing.Point(654, 0)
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
        'EtiQuadro
        '
        Me.EtiQuadro.AutoSize = True
        Me.EtiQuadro.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiQuadro.Location = New System.Drawing.Point(18, 48)
        Me.EtiQuadro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiQuadro.Name = "EtiQuadro"
        Me.EtiQuadro.Size = New System.Drawing.Size(15, 16)
        Me.EtiQuadro.TabIndex = 28
        Me.EtiQuadro.Text = "1"
        Me.EtiQuadro.Visible = False
        '
        'EtiValoreK
        '
        Me.EtiValoreK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiValoreK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiValoreK.Location = New System.Drawing.Point(93, 128)
        Me.EtiValoreK.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiValoreK.Name = "EtiValoreK"
        Me.EtiValoreK.Size = New System.Drawing.Size(60, 22)
        Me.EtiValoreK.TabIndex = 29
        Me.EtiValoreK.Text = "Label1"
        Me.EtiValoreK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAsseX
        '
        Me.TxtAsseX.Location = New System.Drawing.Point(93, 93)
        Me.TxtAsseX.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAsseX.Name = "TxtAsseX"
        Me.TxtAsseX.Size = New System.Drawing.Size(60, 22)
        Me.TxtAsseX.TabIndex = 30
        Me.TxtAsseX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Valore Cd"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Diametro"
        '
        'BdsEffettoDatiNumerici
        '
        Me.BdsEffettoDatiNumerici.DataMember = "EffettoDatiNumerici"
        Me.BdsEffettoDatiNumerici.DataSource = Me.DtsMateriali
        '
        'DtsMateriali
        '
        Me.DtsMateriali.DataSetName = "DtsMateriali"
        Me.DtsMateriali.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EffettoDatiNumericiTableAdapter
        '
        Me.EffettoDatiNumericiTableAdapter.ClearBeforeFill = True
        '
        'BdsEffettoDatiGenerali
        '
        Me.BdsEffettoDatiGenerali.DataMember = "EffettoDatiGenerali"
        Me.BdsEffettoDatiGenerali.DataSource = Me.DtsMateriali
        '
        'EffettoDatiGeneraliTableAdapter
        '
        Me.EffettoDatiGeneraliTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(169, 43)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(600, 25)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Coefficiente Effetto Dimensione"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmEffettoDimensioneGrafico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 573)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtAsseX)
        Me.Controls.Add(Me.EtiValoreK)
        Me.Controls.Add(Me.EtiQuadro)
        Me.Controls.Add(Me.GraficoEffetto)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEffettoDimensioneGrafico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grafici Effetto Dimensione"
        CType(Me.GraficoEffetto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BdsEffettoDatiNumerici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsMateriali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdsEffettoDatiGenerali, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GraficoEffetto As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdChiude As System.Windows.Forms.Button
    Friend WithEvents CmdDisegna As System.Windows.Forms.Button
    Friend WithEvents EtiQuadro As System.Windows.Forms.Label
    Friend WithEvents EtiValoreK As System.Windows.Forms.Label
    Friend WithEvents TxtAsseX As System.Windows.Forms.TextBox
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BdsEffettoDatiNumerici As System.Windows.Forms.BindingSource
    Friend WithEvents DtsMateriali As Fatica.DtsMateriali
    Friend WithEvents EffettoDatiNumericiTableAdapter As Fatica.DtsMaterialiTableAdapters.EffettoDatiNumericiTableAdapter
    Friend WithEvents BdsEffettoDatiGenerali As System.Windows.Forms.BindingSource
    Friend WithEvents EffettoDatiGeneraliTableAdapter As Fatica.DtsMaterialiTableAdapters.EffettoDatiGeneraliTableAdapter
    Friend WithEvents StampaDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
