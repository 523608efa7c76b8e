<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisualizzaArredoMerci
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VisualizzaArredoMerci))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.tblRecordsDettaglio_idDettaglio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tblRecords_idRecord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ArredoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValorePerPezzoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtaArredoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MaterialeInDepositoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValorePerM3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtaMerceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Imballo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AreaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QryRecordsDettaglioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlleTecDataSet1 = New AlleTec.AlleTecDataSet1
        Me.Button3 = New System.Windows.Forms.Button
        Me.QryRecordsDettaglioTableAdapter = New AlleTec.AlleTecDataSet1TableAdapters.qryRecordsDettaglioTableAdapter
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryRecordsDettaglioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlleTecDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tblRecordsDettaglio_idDettaglio, Me.tblRecords_idRecord, Me.ArredoDataGridViewTextBoxColumn, Me.ValorePerPezzoDataGridViewTextBoxColumn, Me.QtaArredoDataGridViewTextBoxColumn, Me.MaterialeInDepositoDataGridViewTextBoxColumn, Me.ValorePerM3DataGridViewTextBoxColumn, Me.QtaMerceDataGridViewTextBoxColumn, Me.Imballo, Me.AreaDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.QryRecordsDettaglioBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(747, 296)
        Me.DataGridView1.TabIndex = 1
        '
        'tblRecordsDettaglio_idDettaglio
        '
        Me.tblRecordsDettaglio_idDettaglio.DataPropertyName = "tblRecordsDettaglio_idDettaglio"
        Me.tblRecordsDettaglio_idDettaglio.Frozen = True
        Me.tblRecordsDettaglio_idDettaglio.HeaderText = "idDettaglio"
        Me.tblRecordsDettaglio_idDettaglio.Name = "tblRecordsDettaglio_idDettaglio"
        Me.tblRecordsDettaglio_idDettaglio.ReadOnly = True
        Me.tblRecordsDettaglio_idDettaglio.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.tblRecordsDettaglio_idDettaglio.Width = 5
        '
        'tblRecords_idRecord
        '
        Me.tblRecords_idRecord.DataPropertyName = "tblRecords_idRecord"
        Me.tblRecords_idRecord.Frozen = True
        Me.tblRecords_idRecord.HeaderText = "idRecord"
        Me.tblRecords_idRecord.Name = "tblRecords_idRecord"
        Me.tblRecords_idRecord.ReadOnly = True
        Me.tblRecords_idRecord.Visible = False
        '
        'ArredoDataGridViewTextBoxColumn
        '
        Me.ArredoDataGridViewTextBoxColumn.DataPropertyName = "Arredo"
        Me.ArredoDataGridViewTextBoxColumn.HeaderText = "Arredo"
        Me.ArredoDataGridViewTextBoxColumn.Name = "ArredoDataGridViewTextBoxColumn"
        Me.ArredoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValorePerPezzoDataGridViewTextBoxColumn
        '
        Me.ValorePerPezzoDataGridViewTextBoxColumn.DataPropertyName = "ValorePerPezzo"
        Me.ValorePerPezzoDataGridViewTextBoxColumn.HeaderText = "ValorePerPezzo"
        Me.ValorePerPezzoDataGridViewTextBoxColumn.Name = "ValorePerPezzoDataGridViewTextBoxColumn"
        Me.ValorePerPezzoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtaArredoDataGridViewTextBoxColumn
        '
        Me.QtaArredoDataGridViewTextBoxColumn.DataPropertyName = "QtaArredo"
        Me.QtaArredoDataGridViewTextBoxColumn.HeaderText = "QtaArredo"
        Me.QtaArredoDataGridViewTextBoxColumn.Name = "QtaArredoDataGridViewTextBoxColumn"
        Me.QtaArredoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MaterialeInDepositoDataGridViewTextBoxColumn
        '
        Me.MaterialeInDepositoDataGridViewTextBoxColumn.DataPropertyName = "MaterialeInDeposito"
        Me.MaterialeInDepositoDataGridViewTextBoxColumn.HeaderText = "MaterialeInDeposito"
        Me.MaterialeInDepositoDataGridViewTextBoxColumn.Name = "MaterialeInDepositoDataGridViewTextBoxColumn"
        Me.MaterialeInDepositoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValorePerM3DataGridViewTextBoxColumn
        '
        Me.ValorePerM3DataGridViewTextBoxColumn.DataPropertyName = "ValorePerM3"
        Me.ValorePerM3DataGridViewTextBoxColumn.HeaderText = "ValorePerM3"
        Me.ValorePerM3DataGridViewTextBoxColumn.Name = "ValorePerM3DataGridViewTextBoxColumn"
        Me.ValorePerM3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtaMerceDataGridViewTextBoxColumn
        '
        Me.QtaMerceDataGridViewTextBoxColumn.DataPropertyName = "QtaMerce"
        Me.QtaMerceDataGridViewTextBoxColumn.HeaderText = "QtaMerce"
        Me.QtaMerceDataGridViewTextBoxColumn.Name = "QtaMerceDataGridViewTextBoxColumn"
        Me.QtaMerceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Imballo
        '
        Me.Imballo.DataPropertyName = "Imballo"
        Me.Imballo.HeaderText = "Imballo"
        Me.Imballo.Name = "Imballo"
        Me.Imballo.ReadOnly = True
        '
        'AreaDataGridViewTextBoxColumn
        '
        Me.AreaDataGridViewTextBoxColumn.DataPropertyName = "Area"
        Me.AreaDataGridViewTextBoxColumn.HeaderText = "Area"
        Me.AreaDataGridViewTextBoxColumn.Name = "AreaDataGridViewTextBoxColumn"
        Me.AreaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QryRecordsDettaglioBindingSource
        '
        Me.QryRecordsDettaglioBindingSource.DataMember = "qryRecordsDettaglio"
        Me.QryRecordsDettaglioBindingSource.DataSource = Me.AlleTecDataSet1
        Me.QryRecordsDettaglioBindingSource.Filter = ""
        '
        'AlleTecDataSet1
        '
        Me.AlleTecDataSet1.DataSetName = "AlleTecDataSet1"
        Me.AlleTecDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(317, 317)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 32)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Cancella Record"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'QryRecordsDettaglioTableAdapter
        '
        Me.QryRecordsDettaglioTableAdapter.ClearBeforeFill = True
        '
        'VisualizzaArredoMerci
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 361)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VisualizzaArredoMerci"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco arredi e merci  in  sommatoria"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryRecordsDettaglioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlleTecDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AlleTecDataSet1 As AlleTec.AlleTecDataSet1
    Friend WithEvents QryRecordsDettaglioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryRecordsDettaglioTableAdapter As AlleTec.AlleTecDataSet1TableAdapters.qryRecordsDettaglioTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents tblRecordsDettaglio_idDettaglio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tblRecords_idRecord As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArredoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorePerPezzoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtaArredoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialeInDepositoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValorePerM3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtaMerceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Imballo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
