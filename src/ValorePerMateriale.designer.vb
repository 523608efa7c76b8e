<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValorePerMateriale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValorePerMateriale))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdChiudi = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtValorePerKg = New System.Windows.Forms.TextBox()
        Me.ComboMat = New System.Windows.Forms.ComboBox()
        Me.TblMaterialeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlleTecDataSet = New AlleTec.AlleTecDataSet()
        Me.TblMaterialeTableAdapter = New AlleTec.AlleTecDataSetTableAdapters.tblMaterialeTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQta = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FattorePsi = New System.Windows.Forms.ComboBox()
        Me.FattoreM = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Nota = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Command3 = New System.Windows.Forms.Button()
        Me.cmdAggAttivitaAlDB = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAreaComp = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Valoreqf = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.deltan = New System.Windows.Forms.Label()
        Me.deltaq2 = New System.Windows.Forms.Label()
        Me.deltaq1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.punto1 = New System.Windows.Forms.Label()
        Me.f = New System.Windows.Forms.Label()
        Me.qf = New System.Windows.Forms.Label()
        Me.uguale = New System.Windows.Forms.Label()
        Me.fd = New System.Windows.Forms.Label()
        Me.qfd = New System.Windows.Forms.Label()
        Me.cmdIndietro = New System.Windows.Forms.Button()
        Me.cmdAvanti = New System.Windows.Forms.Button()
        Me.q1 = New System.Windows.Forms.Label()
        Me.q2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        CType(Me.TblMaterialeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Swis721 BlkEx BT", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(25, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(534, 27)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Carico d'incendio specifico per più materiali"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(575, 0)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 32
        Me.cmdChiudi.Text = "X"
        Me.cmdChiudi.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(343, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 15)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "[MJ/Kg]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Tipo di materiale"
        '
        'txtValorePerKg
        '
        Me.txtValorePerKg.BackColor = System.Drawing.Color.MistyRose
        Me.txtValorePerKg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValorePerKg.Location = New System.Drawing.Point(337, 95)
        Me.txtValorePerKg.Multiline = True
        Me.txtValorePerKg.Name = "txtValorePerKg"
        Me.txtValorePerKg.Size = New System.Drawing.Size(68, 28)
        Me.txtValorePerKg.TabIndex = 34
        Me.txtValorePerKg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboMat
        '
        Me.ComboMat.BackColor = System.Drawing.Color.MistyRose
        Me.ComboMat.DataSource = Me.TblMaterialeBindingSource
        Me.ComboMat.DisplayMember = "Materiale"
        Me.ComboMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboMat.FormattingEnabled = True
        Me.ComboMat.Location = New System.Drawing.Point(12, 95)
        Me.ComboMat.Name = "ComboMat"
        Me.ComboMat.Size = New System.Drawing.Size(322, 28)
        Me.ComboMat.TabIndex = 33
        Me.ComboMat.ValueMember = "IdMateriale"
        '
        'TblMaterialeBindingSource
        '
        Me.TblMaterialeBindingSource.DataMember = "tblMateriale"
        Me.TblMaterialeBindingSource.DataSource = Me.AlleTecDataSet
        '
        'AlleTecDataSet
        '
        Me.AlleTecDataSet.DataSetName = "AlleTecDataSet"
        Me.AlleTecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblMaterialeTableAdapter
        '
        Me.TblMaterialeTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(415, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Qtà[Kg]"
        '
        'txtQta
        '
        Me.txtQta.BackColor = System.Drawing.Color.MistyRose
        Me.txtQta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQta.Location = New System.Drawing.Point(408, 95)
        Me.txtQta.Multiline = True
        Me.txtQta.Name = "txtQta"
        Me.txtQta.Size = New System.Drawing.Size(66, 28)
        Me.txtQta.TabIndex = 37
        Me.txtQta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(495, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 16)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Y"
        '
        'FattorePsi
        '
        Me.FattorePsi.BackColor = System.Drawing.Color.MistyRose
        Me.FattorePsi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattorePsi.FormattingEnabled = True
        Me.FattorePsi.Items.AddRange(New Object() {"0", "0,85", "1"})
        Me.FattorePsi.Location = New System.Drawing.Point(477, 95)
        Me.FattorePsi.Name = "FattorePsi"
        Me.FattorePsi.Size = New System.Drawing.Size(56, 28)
        Me.FattorePsi.TabIndex = 39
        '
        'FattoreM
        '
        Me.FattoreM.BackColor = System.Drawing.Color.MistyRose
        Me.FattoreM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FattoreM.FormattingEnabled = True
        Me.FattoreM.Items.AddRange(New Object() {"1", "0,8"})
        Me.FattoreM.Location = New System.Drawing.Point(535, 95)
        Me.FattoreM.Name = "FattoreM"
        Me.FattoreM.Size = New System.Drawing.Size(47, 28)
        Me.FattoreM.TabIndex = 41
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(548, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 14)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "m"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Centaur", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(49, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(169, 18)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "personalizza il database"
        '
        'Nota
        '
        Me.Nota.AutoSize = True
        Me.Nota.Location = New System.Drawing.Point(174, 219)
        Me.Nota.Name = "Nota"
        Me.Nota.Size = New System.Drawing.Size(0, 13)
        Me.Nota.TabIndex = 89
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Command3)
        Me.Panel1.Controls.Add(Me.cmdAggAttivitaAlDB)
        Me.Panel1.Location = New System.Drawing.Point(40, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(228, 64)
        Me.Panel1.TabIndex = 88
        Me.Panel1.Tag = "Personalizza il database"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(35, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(190, 15)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Elimina tipologia selezionata"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(35, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 15)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Aggiungi nuova tipologia"
        '
        'Command3
        '
        Me.Command3.BackgroundImage = My.Resources.Resources.sfondo
        Me.Command3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command3.Location = New System.Drawing.Point(7, 34)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(22, 19)
        Me.Command3.TabIndex = 1
        Me.Command3.UseVisualStyleBackColor = True
        '
        'cmdAggAttivitaAlDB
        '
        Me.cmdAggAttivitaAlDB.BackgroundImage = My.Resources.Resources.sfondo
        Me.cmdAggAttivitaAlDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAggAttivitaAlDB.Location = New System.Drawing.Point(7, 11)
        Me.cmdAggAttivitaAlDB.Name = "cmdAggAttivitaAlDB"
        Me.cmdAggAttivitaAlDB.Size = New System.Drawing.Size(22, 19)
        Me.cmdAggAttivitaAlDB.TabIndex = 0
        Me.cmdAggAttivitaAlDB.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(330, 192)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(204, 15)
        Me.Label24.TabIndex = 109
        Me.Label24.Text = "Visualizza/Modifica dati inseriti"
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.sfondo
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(302, 191)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(22, 19)
        Me.Button5.TabIndex = 108
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(330, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(248, 15)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Aggiungi materiale nella sommatoria"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.sfondo
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(303, 157)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(21, 28)
        Me.Button2.TabIndex = 106
        Me.Button2.Text = "+"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(171, 238)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 13)
        Me.Label19.TabIndex = 113
        '
        'txtAreaComp
        '
        Me.txtAreaComp.BackColor = System.Drawing.Color.MistyRose
        Me.txtAreaComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComp.Location = New System.Drawing.Point(40, 254)
        Me.txtAreaComp.Name = "txtAreaComp"
        Me.txtAreaComp.Size = New System.Drawing.Size(139, 22)
        Me.txtAreaComp.TabIndex = 110
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(39, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 25)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Area"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(183, 257)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(41, 16)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "[m²]"
        '
        'Valoreqf
        '
        Me.Valoreqf.BackColor = System.Drawing.Color.Transparent
        Me.Valoreqf.Font = New System.Drawing.Font("Maiandra GD", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valoreqf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Valoreqf.Location = New System.Drawing.Point(160, 298)
        Me.Valoreqf.Name = "Valoreqf"
        Me.Valoreqf.Size = New System.Drawing.Size(117, 31)
        Me.Valoreqf.TabIndex = 117
        Me.Valoreqf.Text = "Valoreqf"
        Me.Valoreqf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Valoreqf.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(437, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 26)
        Me.Label11.TabIndex = 132
        Me.Label11.Text = "n"
        '
        'deltan
        '
        Me.deltan.BackColor = System.Drawing.Color.Transparent
        Me.deltan.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltan.Location = New System.Drawing.Point(410, 284)
        Me.deltan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltan.Name = "deltan"
        Me.deltan.Size = New System.Drawing.Size(30, 42)
        Me.deltan.TabIndex = 131
        Me.deltan.Text = "δ"
        '
        'deltaq2
        '
        Me.deltaq2.BackColor = System.Drawing.Color.Transparent
        Me.deltaq2.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq2.Location = New System.Drawing.Point(346, 285)
        Me.deltaq2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq2.Name = "deltaq2"
        Me.deltaq2.Size = New System.Drawing.Size(30, 42)
        Me.deltaq2.TabIndex = 129
        Me.deltaq2.Text = "δ"
        '
        'deltaq1
        '
        Me.deltaq1.BackColor = System.Drawing.Color.Transparent
        Me.deltaq1.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq1.Location = New System.Drawing.Point(282, 284)
        Me.deltaq1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq1.Name = "deltaq1"
        Me.deltaq1.Size = New System.Drawing.Size(31, 45)
        Me.deltaq1.TabIndex = 127
        Me.deltaq1.Text = "δ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(220, 279)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 46)
        Me.Label12.TabIndex = 126
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(395, 276)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 40)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(330, 276)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 46)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "."
        '
        'punto1
        '
        Me.punto1.AutoSize = True
        Me.punto1.BackColor = System.Drawing.Color.Transparent
        Me.punto1.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punto1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.punto1.Location = New System.Drawing.Point(267, 276)
        Me.punto1.Name = "punto1"
        Me.punto1.Size = New System.Drawing.Size(29, 46)
        Me.punto1.TabIndex = 123
        Me.punto1.Text = "."
        '
        'f
        '
        Me.f.AutoSize = True
        Me.f.BackColor = System.Drawing.Color.Transparent
        Me.f.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.f.Location = New System.Drawing.Point(205, 301)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(17, 26)
        Me.f.TabIndex = 122
        Me.f.Text = "f"
        '
        'qf
        '
        Me.qf.AutoSize = True
        Me.qf.BackColor = System.Drawing.Color.Transparent
        Me.qf.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qf.Location = New System.Drawing.Point(174, 283)
        Me.qf.Name = "qf"
        Me.qf.Size = New System.Drawing.Size(40, 46)
        Me.qf.TabIndex = 121
        Me.qf.Text = "q"
        '
        'uguale
        '
        Me.uguale.AutoSize = True
        Me.uguale.BackColor = System.Drawing.Color.Transparent
        Me.uguale.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uguale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.uguale.Location = New System.Drawing.Point(141, 298)
        Me.uguale.Name = "uguale"
        Me.uguale.Size = New System.Drawing.Size(27, 31)
        Me.uguale.TabIndex = 120
        Me.uguale.Text = "="
        '
        'fd
        '
        Me.fd.AutoSize = True
        Me.fd.BackColor = System.Drawing.Color.Transparent
        Me.fd.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.fd.Location = New System.Drawing.Point(118, 301)
        Me.fd.Name = "fd"
        Me.fd.Size = New System.Drawing.Size(32, 26)
        Me.fd.TabIndex = 119
        Me.fd.Text = "f,d"
        '
        'qfd
        '
        Me.qfd.AutoSize = True
        Me.qfd.BackColor = System.Drawing.Color.Transparent
        Me.qfd.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qfd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qfd.Location = New System.Drawing.Point(90, 277)
        Me.qfd.Name = "qfd"
        Me.qfd.Size = New System.Drawing.Size(40, 46)
        Me.qfd.TabIndex = 118
        Me.qfd.Text = "q"
        '
        'cmdIndietro
        '
        Me.cmdIndietro.BackColor = System.Drawing.Color.Transparent
        Me.cmdIndietro.BackgroundImage = My.Resources.Resources.sfondo
        Me.cmdIndietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIndietro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIndietro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdIndietro.Font = New System.Drawing.Font("Swis721 Lt BT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIndietro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 327)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIndietro.Size = New System.Drawing.Size(53, 26)
        Me.cmdIndietro.TabIndex = 115
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdIndietro.UseVisualStyleBackColor = False
        '
        'cmdAvanti
        '
        Me.cmdAvanti.BackColor = System.Drawing.Color.Transparent
        Me.cmdAvanti.BackgroundImage = My.Resources.Resources.sfondo
        Me.cmdAvanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAvanti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAvanti.Font = New System.Drawing.Font("Swis721 Lt BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAvanti.Location = New System.Drawing.Point(535, 327)
        Me.cmdAvanti.Name = "cmdAvanti"
        Me.cmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAvanti.Size = New System.Drawing.Size(53, 26)
        Me.cmdAvanti.TabIndex = 114
        Me.cmdAvanti.Text = "Avanti"
        Me.cmdAvanti.UseVisualStyleBackColor = False
        '
        'q1
        '
        Me.q1.AutoSize = True
        Me.q1.BackColor = System.Drawing.Color.Transparent
        Me.q1.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q1.Location = New System.Drawing.Point(307, 296)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(32, 26)
        Me.q1.TabIndex = 128
        Me.q1.Text = "q1"
        '
        'q2
        '
        Me.q2.AutoSize = True
        Me.q2.BackColor = System.Drawing.Color.Transparent
        Me.q2.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q2.Location = New System.Drawing.Point(370, 297)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(32, 26)
        Me.q2.TabIndex = 130
        Me.q2.Text = "q2"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(469, 300)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(95, 25)
        Me.Label17.TabIndex = 116
        Me.Label17.Text = "[MJ/m²]"
        '
        'ValorePerMateriale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(596, 365)
        Me.Controls.Add(Me.Valoreqf)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.deltan)
        Me.Controls.Add(Me.deltaq2)
        Me.Controls.Add(Me.deltaq1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.punto1)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.qf)
        Me.Controls.Add(Me.uguale)
        Me.Controls.Add(Me.fd)
        Me.Controls.Add(Me.qfd)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.cmdAvanti)
        Me.Controls.Add(Me.q1)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtAreaComp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Nota)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.FattoreM)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.FattorePsi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtQta)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtValorePerKg)
        Me.Controls.Add(Me.ComboMat)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ValorePerMateriale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValorePerMateriale"
        CType(Me.TblMaterialeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtValorePerKg As System.Windows.Forms.TextBox
    Friend WithEvents ComboMat As System.Windows.Forms.ComboBox
    Friend WithEvents AlleTecDataSet As AlleTec.AlleTecDataSet
    Friend WithEvents TblMaterialeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMaterialeTableAdapter As AlleTec.AlleTecDataSetTableAdapters.tblMaterialeTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQta As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FattorePsi As System.Windows.Forms.ComboBox
    Friend WithEvents FattoreM As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents cmdAggAttivitaAlDB As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAreaComp As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Valoreqf As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents deltan As System.Windows.Forms.Label
    Friend WithEvents deltaq2 As System.Windows.Forms.Label
    Friend WithEvents deltaq1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents punto1 As System.Windows.Forms.Label
    Friend WithEvents f As System.Windows.Forms.Label
    Friend WithEvents qf As System.Windows.Forms.Label
    Friend WithEvents uguale As System.Windows.Forms.Label
    Friend WithEvents fd As System.Windows.Forms.Label
    Friend WithEvents qfd As System.Windows.Forms.Label
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
    Public WithEvents cmdAvanti As System.Windows.Forms.Button
    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label

End Class
