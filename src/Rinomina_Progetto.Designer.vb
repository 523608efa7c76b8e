<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rinomina_Progetto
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rinomina_Progetto))
        Me.TblProfessionistiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New AlleTec.DataSet2
        Me.DataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblProfessionistiTableAdapter = New AlleTec.DataSet2TableAdapters.tblProfessionistiTableAdapter
        Me.TblCittaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New AlleTec.DataSet3
        Me.TblRagioneSocialeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet4 = New AlleTec.DataSet4
        Me.TblRagioneSocialeTableAdapter = New AlleTec.DataSet4TableAdapters.tblRagioneSocialeTableAdapter
        Me.TblCittaTableAdapter = New AlleTec.DataSet3TableAdapters.tblCittaTableAdapter
        Me.Button2 = New System.Windows.Forms.Button
        Me.cmdChiudi = New System.Windows.Forms.Button
        Me.ComboAnagrafica = New System.Windows.Forms.ComboBox
        Me.ComboCitta = New System.Windows.Forms.ComboBox
        Me.ComboProfessionista = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNomeProgetto = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.TblProfessionistiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCittaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRagioneSocialeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblProfessionistiBindingSource1
        '
        Me.TblProfessionistiBindingSource1.DataMember = "tblProfessionisti"
        Me.TblProfessionistiBindingSource1.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSet2BindingSource
        '
        Me.DataSet2BindingSource.DataSource = Me.DataSet2
        Me.DataSet2BindingSource.Position = 0
        '
        'TblProfessionistiTableAdapter
        '
        Me.TblProfessionistiTableAdapter.ClearBeforeFill = True
        '
        'TblCittaBindingSource
        '
        Me.TblCittaBindingSource.DataMember = "tblCitta"
        Me.TblCittaBindingSource.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblRagioneSocialeBindingSource
        '
        Me.TblRagioneSocialeBindingSource.DataMember = "tblRagioneSociale"
        Me.TblRagioneSocialeBindingSource.DataSource = Me.DataSet4
        '
        'DataSet4
        '
        Me.DataSet4.DataSetName = "DataSet4"
        Me.DataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblRagioneSocialeTableAdapter
        '
        Me.TblRagioneSocialeTableAdapter.ClearBeforeFill = True
        '
        'TblCittaTableAdapter
        '
        Me.TblCittaTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(0, 306)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 25)
        Me.Button2.TabIndex = 147
        Me.Button2.Text = "Indietro"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(452, 31)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 146
        Me.cmdChiudi.Text = "X"
        Me.cmdChiudi.UseVisualStyleBackColor = False
        '
        'ComboAnagrafica
        '
        Me.ComboAnagrafica.BackColor = System.Drawing.Color.MistyRose
        Me.ComboAnagrafica.DataSource = Me.TblRagioneSocialeBindingSource
        Me.ComboAnagrafica.DisplayMember = "RagioneSociale"
        Me.ComboAnagrafica.DropDownHeight = 200
        Me.ComboAnagrafica.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!)
        Me.ComboAnagrafica.FormattingEnabled = True
        Me.ComboAnagrafica.IntegralHeight = False
        Me.ComboAnagrafica.Location = New System.Drawing.Point(114, 255)
        Me.ComboAnagrafica.Name = "ComboAnagrafica"
        Me.ComboAnagrafica.Size = New System.Drawing.Size(311, 23)
        Me.ComboAnagrafica.TabIndex = 145
        Me.ComboAnagrafica.ValueMember = "RagioneSociale"
        '
        'ComboCitta
        '
        Me.ComboCitta.BackColor = System.Drawing.Color.MistyRose
        Me.ComboCitta.DataSource = Me.TblCittaBindingSource
        Me.ComboCitta.DisplayMember = "Citta"
        Me.ComboCitta.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!)
        Me.ComboCitta.FormattingEnabled = True
        Me.ComboCitta.Location = New System.Drawing.Point(114, 214)
        Me.ComboCitta.Name = "ComboCitta"
        Me.ComboCitta.Size = New System.Drawing.Size(312, 23)
        Me.ComboCitta.TabIndex = 144
        Me.ComboCitta.ValueMember = "Citta"
        '
        'ComboProfessionista
        '
        Me.ComboProfessionista.BackColor = System.Drawing.Color.MistyRose
        Me.ComboProfessionista.DataSource = Me.TblProfessionistiBindingSource1
        Me.ComboProfessionista.DisplayMember = "NomeProfessionista"
        Me.ComboProfessionista.DropDownHeight = 150
        Me.ComboProfessionista.DropDownWidth = 312
        Me.ComboProfessionista.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProfessionista.FormattingEnabled = True
        Me.ComboProfessionista.IntegralHeight = False
        Me.ComboProfessionista.Location = New System.Drawing.Point(114, 176)
        Me.ComboProfessionista.Name = "ComboProfessionista"
        Me.ComboProfessionista.Size = New System.Drawing.Size(311, 23)
        Me.ComboProfessionista.TabIndex = 143
        Me.ComboProfessionista.ValueMember = "NomeProfessionista"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(-3, 247)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 35)
        Me.Label4.TabIndex = 142
        Me.Label4.Text = "Ragione Sociale (piè pagina)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(-3, 206)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 35)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Città"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Italic)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(-3, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 35)
        Me.Label6.TabIndex = 140
        Me.Label6.Text = "Nome Professionista"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(-3, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "Nome Progetto"
        '
        'txtNomeProgetto
        '
        Me.txtNomeProgetto.BackColor = System.Drawing.Color.MistyRose
        Me.txtNomeProgetto.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeProgetto.Location = New System.Drawing.Point(114, 101)
        Me.txtNomeProgetto.Multiline = True
        Me.txtNomeProgetto.Name = "txtNomeProgetto"
        Me.txtNomeProgetto.Size = New System.Drawing.Size(312, 57)
        Me.txtNomeProgetto.TabIndex = 138
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(397, 306)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 25)
        Me.Button1.TabIndex = 137
        Me.Button1.Text = "Avanti"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Swis721 BlkEx BT", 14.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(141, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 22)
        Me.Label1.TabIndex = 136
        Me.Label1.Text = "Rinomina Progetto"
        '
        'Rinomina_Progetto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 362)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.ComboAnagrafica)
        Me.Controls.Add(Me.ComboCitta)
        Me.Controls.Add(Me.ComboProfessionista)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNomeProgetto)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Rinomina_Progetto"
        Me.Text = "Rinomina_Progetto"
        CType(Me.TblProfessionistiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCittaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRagioneSocialeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblProfessionistiBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2 As AlleTec.DataSet2
    Friend WithEvents DataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblProfessionistiTableAdapter As AlleTec.DataSet2TableAdapters.tblProfessionistiTableAdapter
    Friend WithEvents TblCittaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet3 As AlleTec.DataSet3
    Friend WithEvents TblRagioneSocialeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet4 As AlleTec.DataSet4
    Friend WithEvents TblRagioneSocialeTableAdapter As AlleTec.DataSet4TableAdapters.tblRagioneSocialeTableAdapter
    Friend WithEvents TblCittaTableAdapter As AlleTec.DataSet3TableAdapters.tblCittaTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents ComboAnagrafica As System.Windows.Forms.ComboBox
    Friend WithEvents ComboCitta As System.Windows.Forms.ComboBox
    Friend WithEvents ComboProfessionista As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNomeProgetto As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
