<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaricaProgetto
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaricaProgetto))
        Me.DataSet51 = New AlleTec.DataSet5()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdRecordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeProgettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataProgettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfessionistaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TipoCalcoloDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblRecordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TblRecordsTableAdapter = New AlleTec.DataSet5TableAdapters.tblRecordsTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmdIndietro = New System.Windows.Forms.Button()
        CType(Me.DataSet51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRecordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet51
        '
        Me.DataSet51.DataSetName = "DataSet5"
        Me.DataSet51.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdRecordDataGridViewTextBoxColumn, Me.NomeProgettoDataGridViewTextBoxColumn, Me.DataProgettoDataGridViewTextBoxColumn, Me.ProfessionistaDataGridViewTextBoxColumn, Me.TipoCalcoloDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblRecordsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(27, 22)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(611, 289)
        Me.DataGridView1.TabIndex = 0
        '
        'IdRecordDataGridViewTextBoxColumn
        '
        Me.IdRecordDataGridViewTextBoxColumn.DataPropertyName = "idRecord"
        Me.IdRecordDataGridViewTextBoxColumn.HeaderText = "idRecord"
        Me.IdRecordDataGridViewTextBoxColumn.Name = "IdRecordDataGridViewTextBoxColumn"
        Me.IdRecordDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdRecordDataGridViewTextBoxColumn.Width = 5
        '
        'NomeProgettoDataGridViewTextBoxColumn
        '
        Me.NomeProgettoDataGridViewTextBoxColumn.DataPropertyName = "NomeProgetto"
        Me.NomeProgettoDataGridViewTextBoxColumn.HeaderText = "NomeProgetto"
        Me.NomeProgettoDataGridViewTextBoxColumn.MinimumWidth = 300
        Me.NomeProgettoDataGridViewTextBoxColumn.Name = "NomeProgettoDataGridViewTextBoxColumn"
        Me.NomeProgettoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomeProgettoDataGridViewTextBoxColumn.Width = 300
        '
        'DataProgettoDataGridViewTextBoxColumn
        '
        Me.DataProgettoDataGridViewTextBoxColumn.DataPropertyName = "DataProgetto"
        Me.DataProgettoDataGridViewTextBoxColumn.HeaderText = "DataProgetto"
        Me.DataProgettoDataGridViewTextBoxColumn.Name = "DataProgettoDataGridViewTextBoxColumn"
        Me.DataProgettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProfessionistaDataGridViewTextBoxColumn
        '
        Me.ProfessionistaDataGridViewTextBoxColumn.DataPropertyName = "Professionista"
        Me.ProfessionistaDataGridViewTextBoxColumn.HeaderText = "Professionista"
        Me.ProfessionistaDataGridViewTextBoxColumn.Name = "ProfessionistaDataGridViewTextBoxColumn"
        Me.ProfessionistaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TipoCalcoloDataGridViewTextBoxColumn
        '
        Me.TipoCalcoloDataGridViewTextBoxColumn.DataPropertyName = "TipoCalcolo"
        Me.TipoCalcoloDataGridViewTextBoxColumn.HeaderText = "TipoCalcolo"
        Me.TipoCalcoloDataGridViewTextBoxColumn.Name = "TipoCalcoloDataGridViewTextBoxColumn"
        Me.TipoCalcoloDataGridViewTextBoxColumn.ReadOnly = True
        Me.TipoCalcoloDataGridViewTextBoxColumn.Width = 30
        '
        'TblRecordsBindingSource
        '
        Me.TblRecordsBindingSource.DataMember = "tblRecords"
        Me.TblRecordsBindingSource.DataSource = Me.DataSet51
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.sfondo
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(234, 316)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 27)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Carica progetto"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TblRecordsTableAdapter
        '
        Me.TblRecordsTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.sfondo
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(340, 316)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 27)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Elimina progetto"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmdIndietro
        '
        Me.cmdIndietro.BackColor = System.Drawing.Color.Transparent
        Me.cmdIndietro.BackgroundImage = CType(resources.GetObject("cmdIndietro.BackgroundImage"), System.Drawing.Image)
        Me.cmdIndietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIndietro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIndietro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdIndietro.Font = New System.Drawing.Font("Swis721 Lt BT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIndietro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIndietro.Location = New System.Drawing.Point(27, 318)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIndietro.Size = New System.Drawing.Size(53, 26)
        Me.cmdIndietro.TabIndex = 64
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdIndietro.UseVisualStyleBackColor = False
        '
        'CaricaProgetto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(668, 371)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CaricaProgetto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CaricaProgetto"
        CType(Me.DataSet51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRecordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet51 As AlleTec.DataSet5
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TblRecordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRecordsTableAdapter As AlleTec.DataSet5TableAdapters.tblRecordsTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents IdRecordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeProgettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataProgettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProfessionistaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TipoCalcoloDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
End Class
