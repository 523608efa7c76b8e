<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValorePerArredo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValorePerArredo))
        Me.Label13 = New System.Windows.Forms.Label
        Me.Valoreqf = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.deltan = New System.Windows.Forms.Label
        Me.deltaq2 = New System.Windows.Forms.Label
        Me.deltaq1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.punto1 = New System.Windows.Forms.Label
        Me.f = New System.Windows.Forms.Label
        Me.qf = New System.Windows.Forms.Label
        Me.uguale = New System.Windows.Forms.Label
        Me.fd = New System.Windows.Forms.Label
        Me.qfd = New System.Windows.Forms.Label
        Me.Nota = New System.Windows.Forms.Label
        Me.cmdChiudi = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Command3 = New System.Windows.Forms.Button
        Me.cmdAggAttivitaAlDB = New System.Windows.Forms.Button
        Me.txtAreaComp = New System.Windows.Forms.TextBox
        Me.txtValoreMJPezzo = New System.Windows.Forms.TextBox
        Me.ComboArredo = New System.Windows.Forms.ComboBox
        Me.TblArredoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlleTecDataSet = New AlleTec.AlleTecDataSet
        Me.Label7 = New System.Windows.Forms.Label
        Me.q1 = New System.Windows.Forms.Label
        Me.q2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtQta = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtQtaMerce = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.txtValoreMJm3 = New System.Windows.Forms.TextBox
        Me.ComboMatDep = New System.Windows.Forms.ComboBox
        Me.TblMaterialeInDepositoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label24 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.AlleTecDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblArredoTableAdapter = New AlleTec.AlleTecDataSetTableAdapters.tblArredoTableAdapter
        Me.TblMaterialeInDepositoTableAdapter = New AlleTec.AlleTecDataSetTableAdapters.tblMaterialeInDepositoTableAdapter
        Me.AlleTecDataSetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckImballo = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        CType(Me.TblArredoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TblMaterialeInDepositoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlleTecDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlleTecDataSetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Centaur", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(35, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(169, 18)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "personalizza il database"
        '
        'Valoreqf
        '
        Me.Valoreqf.BackColor = System.Drawing.Color.Transparent
        Me.Valoreqf.Font = New System.Drawing.Font("Maiandra GD", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valoreqf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Valoreqf.Location = New System.Drawing.Point(168, 432)
        Me.Valoreqf.Name = "Valoreqf"
        Me.Valoreqf.Size = New System.Drawing.Size(103, 31)
        Me.Valoreqf.TabIndex = 70
        Me.Valoreqf.Text = "Valoreqf"
        Me.Valoreqf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Valoreqf.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(436, 431)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 26)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "n"
        '
        'deltan
        '
        Me.deltan.BackColor = System.Drawing.Color.Transparent
        Me.deltan.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltan.Location = New System.Drawing.Point(409, 419)
        Me.deltan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltan.Name = "deltan"
        Me.deltan.Size = New System.Drawing.Size(30, 42)
        Me.deltan.TabIndex = 85
        Me.deltan.Text = "δ"
        '
        'deltaq2
        '
        Me.deltaq2.BackColor = System.Drawing.Color.Transparent
        Me.deltaq2.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq2.Location = New System.Drawing.Point(344, 420)
        Me.deltaq2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq2.Name = "deltaq2"
        Me.deltaq2.Size = New System.Drawing.Size(30, 42)
        Me.deltaq2.TabIndex = 83
        Me.deltaq2.Text = "δ"
        '
        'deltaq1
        '
        Me.deltaq1.BackColor = System.Drawing.Color.Transparent
        Me.deltaq1.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq1.Location = New System.Drawing.Point(278, 419)
        Me.deltaq1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq1.Name = "deltaq1"
        Me.deltaq1.Size = New System.Drawing.Size(31, 45)
        Me.deltaq1.TabIndex = 81
        Me.deltaq1.Text = "δ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(226, 414)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 46)
        Me.Label12.TabIndex = 80
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(394, 411)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 40)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(327, 411)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 46)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "."
        '
        'punto1
        '
        Me.punto1.AutoSize = True
        Me.punto1.BackColor = System.Drawing.Color.Transparent
        Me.punto1.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punto1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.punto1.Location = New System.Drawing.Point(261, 411)
        Me.punto1.Name = "punto1"
        Me.punto1.Size = New System.Drawing.Size(29, 46)
        Me.punto1.TabIndex = 77
        Me.punto1.Text = "."
        '
        'f
        '
        Me.f.AutoSize = True
        Me.f.BackColor = System.Drawing.Color.Transparent
        Me.f.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.f.Location = New System.Drawing.Point(234, 436)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(17, 26)
        Me.f.TabIndex = 76
        Me.f.Text = "f"
        '
        'qf
        '
        Me.qf.AutoSize = True
        Me.qf.BackColor = System.Drawing.Color.Transparent
        Me.qf.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qf.Location = New System.Drawing.Point(203, 416)
        Me.qf.Name = "qf"
        Me.qf.Size = New System.Drawing.Size(40, 46)
        Me.qf.TabIndex = 75
        Me.qf.Text = "q"
        '
        'uguale
        '
        Me.uguale.AutoSize = True
        Me.uguale.BackColor = System.Drawing.Color.Transparent
        Me.uguale.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uguale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.uguale.Location = New System.Drawing.Point(139, 433)
        Me.uguale.Name = "uguale"
        Me.uguale.Size = New System.Drawing.Size(27, 31)
        Me.uguale.TabIndex = 74
        Me.uguale.Text = "="
        '
        'fd
        '
        Me.fd.AutoSize = True
        Me.fd.BackColor = System.Drawing.Color.Transparent
        Me.fd.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.fd.Location = New System.Drawing.Point(111, 436)
        Me.fd.Name = "fd"
        Me.fd.Size = New System.Drawing.Size(32, 26)
        Me.fd.TabIndex = 73
        Me.fd.Text = "f,d"
        '
        'qfd
        '
        Me.qfd.AutoSize = True
        Me.qfd.BackColor = System.Drawing.Color.Transparent
        Me.qfd.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qfd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qfd.Location = New System.Drawing.Point(85, 412)
        Me.qfd.Name = "qfd"
        Me.qfd.Size = New System.Drawing.Size(40, 46)
        Me.qfd.TabIndex = 72
        Me.qfd.Text = "q"
        '
        'Nota
        '
        Me.Nota.AutoSize = True
        Me.Nota.Location = New System.Drawing.Point(160, 201)
        Me.Nota.Name = "Nota"
        Me.Nota.Size = New System.Drawing.Size(0, 13)
        Me.Nota.TabIndex = 71
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(577, -1)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 69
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
        Me.Label3.Location = New System.Drawing.Point(407, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "[MJ/pezzo]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(23, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 15)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "Tipo di arredo"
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
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 455)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIndietro.Size = New System.Drawing.Size(53, 26)
        Me.cmdIndietro.TabIndex = 63
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdIndietro.UseVisualStyleBackColor = False
        '
        'cmdAvanti
        '
        Me.cmdAvanti.BackColor = System.Drawing.Color.Transparent
        Me.cmdAvanti.BackgroundImage = CType(resources.GetObject("cmdAvanti.BackgroundImage"), System.Drawing.Image)
        Me.cmdAvanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAvanti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAvanti.Font = New System.Drawing.Font("Swis721 Lt BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAvanti.Location = New System.Drawing.Point(533, 455)
        Me.cmdAvanti.Name = "cmdAvanti"
        Me.cmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAvanti.Size = New System.Drawing.Size(53, 26)
        Me.cmdAvanti.TabIndex = 62
        Me.cmdAvanti.Text = "Avanti"
        Me.cmdAvanti.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Command3)
        Me.Panel1.Controls.Add(Me.cmdAggAttivitaAlDB)
        Me.Panel1.Location = New System.Drawing.Point(26, 134)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(228, 64)
        Me.Panel1.TabIndex = 61
        Me.Panel1.Tag = "Personalizza il database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(35, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 15)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Elimina tipologia selezionata"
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
        Me.Command3.BackgroundImage = CType(resources.GetObject("Command3.BackgroundImage"), System.Drawing.Image)
        Me.Command3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command3.Location = New System.Drawing.Point(7, 34)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(22, 19)
        Me.Command3.TabIndex = 1
        Me.Command3.UseVisualStyleBackColor = True
        '
        'cmdAggAttivitaAlDB
        '
        Me.cmdAggAttivitaAlDB.BackgroundImage = CType(resources.GetObject("cmdAggAttivitaAlDB.BackgroundImage"), System.Drawing.Image)
        Me.cmdAggAttivitaAlDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAggAttivitaAlDB.Location = New System.Drawing.Point(7, 11)
        Me.cmdAggAttivitaAlDB.Name = "cmdAggAttivitaAlDB"
        Me.cmdAggAttivitaAlDB.Size = New System.Drawing.Size(22, 19)
        Me.cmdAggAttivitaAlDB.TabIndex = 0
        Me.cmdAggAttivitaAlDB.UseVisualStyleBackColor = True
        '
        'txtAreaComp
        '
        Me.txtAreaComp.BackColor = System.Drawing.Color.MistyRose
        Me.txtAreaComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComp.Location = New System.Drawing.Point(26, 389)
        Me.txtAreaComp.Name = "txtAreaComp"
        Me.txtAreaComp.Size = New System.Drawing.Size(139, 22)
        Me.txtAreaComp.TabIndex = 60
        '
        'txtValoreMJPezzo
        '
        Me.txtValoreMJPezzo.BackColor = System.Drawing.Color.MistyRose
        Me.txtValoreMJPezzo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMJPezzo.Location = New System.Drawing.Point(410, 93)
        Me.txtValoreMJPezzo.Name = "txtValoreMJPezzo"
        Me.txtValoreMJPezzo.Size = New System.Drawing.Size(77, 26)
        Me.txtValoreMJPezzo.TabIndex = 58
        Me.txtValoreMJPezzo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboArredo
        '
        Me.ComboArredo.BackColor = System.Drawing.Color.MistyRose
        Me.ComboArredo.DataSource = Me.TblArredoBindingSource
        Me.ComboArredo.DisplayMember = "Arredo"
        Me.ComboArredo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboArredo.FormattingEnabled = True
        Me.ComboArredo.Location = New System.Drawing.Point(26, 91)
        Me.ComboArredo.Name = "ComboArredo"
        Me.ComboArredo.Size = New System.Drawing.Size(373, 28)
        Me.ComboArredo.TabIndex = 57
        Me.ComboArredo.ValueMember = "idArredo"
        '
        'TblArredoBindingSource
        '
        Me.TblArredoBindingSource.DataMember = "tblArredo"
        Me.TblArredoBindingSource.DataSource = Me.AlleTecDataSet
        '
        'AlleTecDataSet
        '
        Me.AlleTecDataSet.DataSetName = "AlleTecDataSet"
        Me.AlleTecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Swis721 BlkEx BT", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(107, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(417, 53)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "      Carico d'incendio specifico         per Arredo e per merci in deposito"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'q1
        '
        Me.q1.AutoSize = True
        Me.q1.BackColor = System.Drawing.Color.Transparent
        Me.q1.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q1.Location = New System.Drawing.Point(303, 431)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(32, 26)
        Me.q1.TabIndex = 82
        Me.q1.Text = "q1"
        '
        'q2
        '
        Me.q2.AutoSize = True
        Me.q2.BackColor = System.Drawing.Color.Transparent
        Me.q2.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q2.Location = New System.Drawing.Point(368, 432)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(32, 26)
        Me.q2.TabIndex = 84
        Me.q2.Text = "q2"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(457, 435)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(95, 25)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "[MJ/m²]"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(25, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 25)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Area"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(169, 392)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(41, 16)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "[m²]"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(510, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 15)
        Me.Label15.TabIndex = 90
        Me.Label15.Text = "Qtà[pezzi]"
        '
        'txtQta
        '
        Me.txtQta.BackColor = System.Drawing.Color.MistyRose
        Me.txtQta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQta.Location = New System.Drawing.Point(513, 93)
        Me.txtQta.Name = "txtQta"
        Me.txtQta.Size = New System.Drawing.Size(62, 26)
        Me.txtQta.TabIndex = 89
        Me.txtQta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(318, 139)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 28)
        Me.Button1.TabIndex = 91
        Me.Button1.Text = "+"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(345, 147)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(230, 15)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Aggiungi arredo nella sommatoria"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(344, 298)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 15)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Aggiungi merce nella sommatoria"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(317, 290)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(21, 28)
        Me.Button2.TabIndex = 102
        Me.Button2.Text = "+"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(517, 215)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 15)
        Me.Label17.TabIndex = 101
        Me.Label17.Text = "Qtà[m³]"
        '
        'txtQtaMerce
        '
        Me.txtQtaMerce.BackColor = System.Drawing.Color.MistyRose
        Me.txtQtaMerce.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtaMerce.Location = New System.Drawing.Point(513, 236)
        Me.txtQtaMerce.Name = "txtQtaMerce"
        Me.txtQtaMerce.Size = New System.Drawing.Size(62, 26)
        Me.txtQtaMerce.TabIndex = 100
        Me.txtQtaMerce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Centaur", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(35, 285)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 18)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "personalizza il database"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(157, 360)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 13)
        Me.Label19.TabIndex = 98
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(422, 215)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 15)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "[MJ/m³]"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(23, 214)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(173, 15)
        Me.Label21.TabIndex = 96
        Me.Label21.Text = "Tipo di merce in deposito"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Location = New System.Drawing.Point(26, 297)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(228, 64)
        Me.Panel2.TabIndex = 95
        Me.Panel2.Tag = "Personalizza il database"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(35, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 15)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Elimina tipologia selezionata"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(35, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 15)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Aggiungi nuova tipologia"
        '
        'Button3
        '
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Location = New System.Drawing.Point(7, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 19)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(7, 11)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(22, 19)
        Me.Button4.TabIndex = 0
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtValoreMJm3
        '
        Me.txtValoreMJm3.BackColor = System.Drawing.Color.MistyRose
        Me.txtValoreMJm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMJm3.Location = New System.Drawing.Point(410, 236)
        Me.txtValoreMJm3.Name = "txtValoreMJm3"
        Me.txtValoreMJm3.Size = New System.Drawing.Size(77, 26)
        Me.txtValoreMJm3.TabIndex = 94
        Me.txtValoreMJm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboMatDep
        '
        Me.ComboMatDep.BackColor = System.Drawing.Color.MistyRose
        Me.ComboMatDep.DataSource = Me.TblMaterialeInDepositoBindingSource
        Me.ComboMatDep.DisplayMember = "MaterialeInDeposito"
        Me.ComboMatDep.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboMatDep.FormattingEnabled = True
        Me.ComboMatDep.Location = New System.Drawing.Point(26, 234)
        Me.ComboMatDep.Name = "ComboMatDep"
        Me.ComboMatDep.Size = New System.Drawing.Size(373, 28)
        Me.ComboMatDep.TabIndex = 93
        Me.ComboMatDep.ValueMember = "idMaterialeInDeposito"
        '
        'TblMaterialeInDepositoBindingSource
        '
        Me.TblMaterialeInDepositoBindingSource.DataMember = "tblMaterialeInDeposito"
        Me.TblMaterialeInDepositoBindingSource.DataSource = Me.AlleTecDataSet
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(345, 343)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(204, 15)
        Me.Label24.TabIndex = 105
        Me.Label24.Text = "Visualizza/Modifica dati inseriti"
        '
        'Button5
        '
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Location = New System.Drawing.Point(317, 342)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(22, 19)
        Me.Button5.TabIndex = 104
        Me.Button5.UseVisualStyleBackColor = True
        '
        'AlleTecDataSetBindingSource
        '
        Me.AlleTecDataSetBindingSource.DataSource = Me.AlleTecDataSet
        Me.AlleTecDataSetBindingSource.Position = 0
        '
        'TblArredoTableAdapter
        '
        Me.TblArredoTableAdapter.ClearBeforeFill = True
        '
        'TblMaterialeInDepositoTableAdapter
        '
        Me.TblMaterialeInDepositoTableAdapter.ClearBeforeFill = True
        '
        'AlleTecDataSetBindingSource1
        '
        Me.AlleTecDataSetBindingSource1.DataSource = Me.AlleTecDataSet
        Me.AlleTecDataSetBindingSource1.Position = 0
        '
        'CheckImballo
        '
        Me.CheckImballo.AutoSize = True
        Me.CheckImballo.BackColor = System.Drawing.Color.Transparent
        Me.CheckImballo.Font = New System.Drawing.Font("Swis721 LtEx BT", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckImballo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.CheckImballo.Location = New System.Drawing.Point(27, 263)
        Me.CheckImballo.Name = "CheckImballo"
        Me.CheckImballo.Size = New System.Drawing.Size(130, 17)
        Me.CheckImballo.TabIndex = 106
        Me.CheckImballo.Text = "Imballaggio merce"
        Me.CheckImballo.UseVisualStyleBackColor = False
        '
        'ValorePerArredo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(599, 498)
        Me.Controls.Add(Me.CheckImballo)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtQtaMerce)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.txtValoreMJm3)
        Me.Controls.Add(Me.ComboMatDep)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtQta)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Valoreqf)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.deltan)
        Me.Controls.Add(Me.deltaq2)
        Me.Controls.Add(Me.deltaq1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.punto1)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.qf)
        Me.Controls.Add(Me.uguale)
        Me.Controls.Add(Me.fd)
        Me.Controls.Add(Me.qfd)
        Me.Controls.Add(Me.Nota)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.cmdAvanti)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtAreaComp)
        Me.Controls.Add(Me.txtValoreMJPezzo)
        Me.Controls.Add(Me.ComboArredo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.q1)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ValorePerArredo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValorePerArredo"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblArredoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TblMaterialeInDepositoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlleTecDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlleTecDataSetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Valoreqf As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents deltan As System.Windows.Forms.Label
    Friend WithEvents deltaq2 As System.Windows.Forms.Label
    Friend WithEvents deltaq1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents punto1 As System.Windows.Forms.Label
    Friend WithEvents f As System.Windows.Forms.Label
    Friend WithEvents qf As System.Windows.Forms.Label
    Friend WithEvents uguale As System.Windows.Forms.Label
    Friend WithEvents fd As System.Windows.Forms.Label
    Friend WithEvents qfd As System.Windows.Forms.Label
    Friend WithEvents Nota As System.Windows.Forms.Label
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
    Public WithEvents cmdAvanti As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents cmdAggAttivitaAlDB As System.Windows.Forms.Button
    Friend WithEvents txtAreaComp As System.Windows.Forms.TextBox
    Friend WithEvents txtValoreMJPezzo As System.Windows.Forms.TextBox
    Friend WithEvents ComboArredo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtQta As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtQtaMerce As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtValoreMJm3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboMatDep As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents AlleTecDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlleTecDataSet As AlleTec.AlleTecDataSet
    Friend WithEvents TblArredoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblArredoTableAdapter As AlleTec.AlleTecDataSetTableAdapters.tblArredoTableAdapter
    Friend WithEvents TblMaterialeInDepositoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblMaterialeInDepositoTableAdapter As AlleTec.AlleTecDataSetTableAdapters.tblMaterialeInDepositoTableAdapter
    Friend WithEvents AlleTecDataSetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CheckImballo As System.Windows.Forms.CheckBox
End Class
