<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValorePerAttivita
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ValorePerAttivita))
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboAttivita = New System.Windows.Forms.ComboBox
        Me.AlleTecDataSet = New AlleTec.AlleTecDataSet
        Me.TblAttivitaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtValoreMJm2 = New System.Windows.Forms.TextBox
        Me.ComboFrattile = New System.Windows.Forms.ComboBox
        Me.txtAreaComp = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Command3 = New System.Windows.Forms.Button
        Me.cmdAggAttivitaAlDB = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdChiudi = New System.Windows.Forms.Button
        Me.Valoreqf = New System.Windows.Forms.Label
        Me.TblAttivitaTableAdapter = New AlleTec.AlleTecDataSetTableAdapters.tblAttivitaTableAdapter
        Me.Nota = New System.Windows.Forms.Label
        Me.qfd = New System.Windows.Forms.Label
        Me.fd = New System.Windows.Forms.Label
        Me.uguale = New System.Windows.Forms.Label
        Me.qf = New System.Windows.Forms.Label
        Me.f = New System.Windows.Forms.Label
        Me.punto1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.deltaq1 = New System.Windows.Forms.Label
        Me.q1 = New System.Windows.Forms.Label
        Me.q2 = New System.Windows.Forms.Label
        Me.deltaq2 = New System.Windows.Forms.Label
        Me.deltan = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtFrattile = New System.Windows.Forms.TextBox
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAttivitaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Swis721 BlkEx BT", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(66, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(461, 53)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Carico d'incendio specifico orientativo per tipo di attività"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboAttivita
        '
        Me.ComboAttivita.BackColor = System.Drawing.Color.MistyRose
        Me.ComboAttivita.DataSource = Me.TblAttivitaBindingSource
        Me.ComboAttivita.DisplayMember = "Attivita"
        Me.ComboAttivita.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAttivita.FormattingEnabled = True
        Me.ComboAttivita.Location = New System.Drawing.Point(33, 120)
        Me.ComboAttivita.Name = "ComboAttivita"
        Me.ComboAttivita.Size = New System.Drawing.Size(437, 28)
        Me.ComboAttivita.TabIndex = 1
        Me.ComboAttivita.ValueMember = "idAttivita"
        '
        'AlleTecDataSet
        '
        Me.AlleTecDataSet.DataSetName = "AlleTecDataSet"
        Me.AlleTecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAttivitaBindingSource
        '
        Me.TblAttivitaBindingSource.DataMember = "tblAttivita"
        Me.TblAttivitaBindingSource.DataSource = Me.AlleTecDataSet
        Me.TblAttivitaBindingSource.Filter = ""
        '
        'txtValoreMJm2
        '
        Me.txtValoreMJm2.BackColor = System.Drawing.Color.MistyRose
        Me.txtValoreMJm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValoreMJm2.Location = New System.Drawing.Point(495, 121)
        Me.txtValoreMJm2.Name = "txtValoreMJm2"
        Me.txtValoreMJm2.Size = New System.Drawing.Size(95, 26)
        Me.txtValoreMJm2.TabIndex = 2
        Me.txtValoreMJm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboFrattile
        '
        Me.ComboFrattile.BackColor = System.Drawing.Color.MistyRose
        Me.ComboFrattile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFrattile.FormattingEnabled = True
        Me.ComboFrattile.Items.AddRange(New Object() {"1", "1,05", "1,1", "1,15", "1,2", "1,25", "1,3", "1,35", "1,4", "1,45", "1,5", "1,55", "1,6", "1,65", "1,7", "1,75", "1,8", "1,85", "1,9", "1,95", "2"})
        Me.ComboFrattile.Location = New System.Drawing.Point(12, 310)
        Me.ComboFrattile.Name = "ComboFrattile"
        Me.ComboFrattile.Size = New System.Drawing.Size(82, 28)
        Me.ComboFrattile.TabIndex = 18
        Me.ComboFrattile.Visible = False
        '
        'txtAreaComp
        '
        Me.txtAreaComp.BackColor = System.Drawing.Color.MistyRose
        Me.txtAreaComp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAreaComp.Location = New System.Drawing.Point(33, 268)
        Me.txtAreaComp.Name = "txtAreaComp"
        Me.txtAreaComp.Size = New System.Drawing.Size(119, 26)
        Me.txtAreaComp.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Command3)
        Me.Panel1.Controls.Add(Me.cmdAggAttivitaAlDB)
        Me.Panel1.Location = New System.Drawing.Point(233, 191)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 86)
        Me.Panel1.TabIndex = 20
        Me.Panel1.Tag = "Personalizza il database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Swis721 LtEx BT", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(52, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(239, 19)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Elimina tipologia selezionata"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Swis721 LtEx BT", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(52, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 19)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Aggiungi nuova tipologia"
        '
        'Command3
        '
        Me.Command3.BackgroundImage = CType(resources.GetObject("Command3.BackgroundImage"), System.Drawing.Image)
        Me.Command3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command3.Location = New System.Drawing.Point(24, 49)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(22, 19)
        Me.Command3.TabIndex = 1
        Me.Command3.UseVisualStyleBackColor = True
        '
        'cmdAggAttivitaAlDB
        '
        Me.cmdAggAttivitaAlDB.BackgroundImage = CType(resources.GetObject("cmdAggAttivitaAlDB.BackgroundImage"), System.Drawing.Image)
        Me.cmdAggAttivitaAlDB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAggAttivitaAlDB.Location = New System.Drawing.Point(24, 14)
        Me.cmdAggAttivitaAlDB.Name = "cmdAggAttivitaAlDB"
        Me.cmdAggAttivitaAlDB.Size = New System.Drawing.Size(22, 19)
        Me.cmdAggAttivitaAlDB.TabIndex = 0
        Me.cmdAggAttivitaAlDB.UseVisualStyleBackColor = True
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
        Me.cmdAvanti.Location = New System.Drawing.Point(537, 396)
        Me.cmdAvanti.Name = "cmdAvanti"
        Me.cmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAvanti.Size = New System.Drawing.Size(53, 26)
        Me.cmdAvanti.TabIndex = 5
        Me.cmdAvanti.Text = "Avanti"
        Me.cmdAvanti.UseVisualStyleBackColor = False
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
        Me.cmdIndietro.Location = New System.Drawing.Point(33, 396)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIndietro.Size = New System.Drawing.Size(53, 26)
        Me.cmdIndietro.TabIndex = 23
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdIndietro.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(32, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Tipologia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(514, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 15)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "MJ/m²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(32, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Frattile 80%"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(32, 242)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 25)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Area"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(442, 361)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(95, 25)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "[MJ/m²]"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(589, 0)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 31
        Me.cmdChiudi.Text = "X"
        Me.cmdChiudi.UseVisualStyleBackColor = False
        '
        'Valoreqf
        '
        Me.Valoreqf.BackColor = System.Drawing.Color.Transparent
        Me.Valoreqf.Font = New System.Drawing.Font("Maiandra GD", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valoreqf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Valoreqf.Location = New System.Drawing.Point(147, 359)
        Me.Valoreqf.Name = "Valoreqf"
        Me.Valoreqf.Size = New System.Drawing.Size(96, 31)
        Me.Valoreqf.TabIndex = 32
        Me.Valoreqf.Text = "Valoreqf"
        Me.Valoreqf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Valoreqf.Visible = False
        '
        'TblAttivitaTableAdapter
        '
        Me.TblAttivitaTableAdapter.ClearBeforeFill = True
        '
        'Nota
        '
        Me.Nota.AutoSize = True
        Me.Nota.Location = New System.Drawing.Point(169, 159)
        Me.Nota.Name = "Nota"
        Me.Nota.Size = New System.Drawing.Size(0, 13)
        Me.Nota.TabIndex = 36
        '
        'qfd
        '
        Me.qfd.AutoSize = True
        Me.qfd.BackColor = System.Drawing.Color.Transparent
        Me.qfd.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qfd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qfd.Location = New System.Drawing.Point(75, 338)
        Me.qfd.Name = "qfd"
        Me.qfd.Size = New System.Drawing.Size(40, 46)
        Me.qfd.TabIndex = 38
        Me.qfd.Text = "q"
        '
        'fd
        '
        Me.fd.AutoSize = True
        Me.fd.BackColor = System.Drawing.Color.Transparent
        Me.fd.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.fd.Location = New System.Drawing.Point(103, 362)
        Me.fd.Name = "fd"
        Me.fd.Size = New System.Drawing.Size(32, 26)
        Me.fd.TabIndex = 39
        Me.fd.Text = "f,d"
        '
        'uguale
        '
        Me.uguale.AutoSize = True
        Me.uguale.BackColor = System.Drawing.Color.Transparent
        Me.uguale.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uguale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.uguale.Location = New System.Drawing.Point(128, 359)
        Me.uguale.Name = "uguale"
        Me.uguale.Size = New System.Drawing.Size(27, 31)
        Me.uguale.TabIndex = 40
        Me.uguale.Text = "="
        '
        'qf
        '
        Me.qf.AutoSize = True
        Me.qf.BackColor = System.Drawing.Color.Transparent
        Me.qf.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.qf.Location = New System.Drawing.Point(157, 343)
        Me.qf.Name = "qf"
        Me.qf.Size = New System.Drawing.Size(40, 46)
        Me.qf.TabIndex = 41
        Me.qf.Text = "q"
        '
        'f
        '
        Me.f.AutoSize = True
        Me.f.BackColor = System.Drawing.Color.Transparent
        Me.f.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.f.Location = New System.Drawing.Point(180, 360)
        Me.f.Name = "f"
        Me.f.Size = New System.Drawing.Size(17, 26)
        Me.f.TabIndex = 42
        Me.f.Text = "f"
        '
        'punto1
        '
        Me.punto1.AutoSize = True
        Me.punto1.BackColor = System.Drawing.Color.Transparent
        Me.punto1.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punto1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.punto1.Location = New System.Drawing.Point(239, 337)
        Me.punto1.Name = "punto1"
        Me.punto1.Size = New System.Drawing.Size(29, 46)
        Me.punto1.TabIndex = 43
        Me.punto1.Text = "."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(303, 337)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 46)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "."
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(368, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 40)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(243, 340)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 46)
        Me.Label12.TabIndex = 46
        '
        'deltaq1
        '
        Me.deltaq1.BackColor = System.Drawing.Color.Transparent
        Me.deltaq1.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq1.Location = New System.Drawing.Point(255, 345)
        Me.deltaq1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq1.Name = "deltaq1"
        Me.deltaq1.Size = New System.Drawing.Size(31, 45)
        Me.deltaq1.TabIndex = 47
        Me.deltaq1.Text = "δ"
        '
        'q1
        '
        Me.q1.AutoSize = True
        Me.q1.BackColor = System.Drawing.Color.Transparent
        Me.q1.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q1.Location = New System.Drawing.Point(280, 357)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(32, 26)
        Me.q1.TabIndex = 48
        Me.q1.Text = "q1"
        '
        'q2
        '
        Me.q2.AutoSize = True
        Me.q2.BackColor = System.Drawing.Color.Transparent
        Me.q2.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q2.Location = New System.Drawing.Point(343, 358)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(32, 26)
        Me.q2.TabIndex = 50
        Me.q2.Text = "q2"
        '
        'deltaq2
        '
        Me.deltaq2.BackColor = System.Drawing.Color.Transparent
        Me.deltaq2.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq2.Location = New System.Drawing.Point(319, 346)
        Me.deltaq2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq2.Name = "deltaq2"
        Me.deltaq2.Size = New System.Drawing.Size(30, 42)
        Me.deltaq2.TabIndex = 49
        Me.deltaq2.Text = "δ"
        '
        'deltan
        '
        Me.deltan.BackColor = System.Drawing.Color.Transparent
        Me.deltan.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltan.Location = New System.Drawing.Point(383, 345)
        Me.deltan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltan.Name = "deltan"
        Me.deltan.Size = New System.Drawing.Size(30, 42)
        Me.deltan.TabIndex = 51
        Me.deltan.Text = "δ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(410, 357)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 26)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "n"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Centaur", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(242, 179)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(169, 18)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "personalizza il database"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Swis721 LtEx BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(158, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 15)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "m²"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(119, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 34)
        Me.Button1.TabIndex = 56
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'txtFrattile
        '
        Me.txtFrattile.BackColor = System.Drawing.Color.MistyRose
        Me.txtFrattile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrattile.Location = New System.Drawing.Point(33, 201)
        Me.txtFrattile.Name = "txtFrattile"
        Me.txtFrattile.Size = New System.Drawing.Size(82, 26)
        Me.txtFrattile.TabIndex = 3
        Me.txtFrattile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ValorePerAttivita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(611, 434)
        Me.Controls.Add(Me.txtFrattile)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label14)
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
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.cmdAvanti)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtAreaComp)
        Me.Controls.Add(Me.ComboFrattile)
        Me.Controls.Add(Me.txtValoreMJm2)
        Me.Controls.Add(Me.ComboAttivita)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.q1)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ValorePerAttivita"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ValorePerAttivita"
        CType(Me.AlleTecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAttivitaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboAttivita As System.Windows.Forms.ComboBox
    Friend WithEvents txtValoreMJm2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboFrattile As System.Windows.Forms.ComboBox
    Friend WithEvents txtAreaComp As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents cmdAggAttivitaAlDB As System.Windows.Forms.Button
    Public WithEvents cmdAvanti As System.Windows.Forms.Button
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Valoreqf As System.Windows.Forms.Label
    Friend WithEvents TblAttivitaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAttivitaTableAdapter As AlleTec.AlleTecDataSetTableAdapters.tblAttivitaTableAdapter
    Private WithEvents AlleTecDataSet As AlleTec.AlleTecDataSet
    Friend WithEvents Nota As System.Windows.Forms.Label
    Friend WithEvents qfd As System.Windows.Forms.Label
    Friend WithEvents fd As System.Windows.Forms.Label
    Friend WithEvents uguale As System.Windows.Forms.Label
    Friend WithEvents qf As System.Windows.Forms.Label
    Friend WithEvents f As System.Windows.Forms.Label
    Friend WithEvents punto1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents deltaq1 As System.Windows.Forms.Label
    Friend WithEvents q1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Friend WithEvents deltaq2 As System.Windows.Forms.Label
    Friend WithEvents deltan As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtFrattile As System.Windows.Forms.TextBox
End Class
