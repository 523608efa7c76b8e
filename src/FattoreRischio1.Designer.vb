<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FattoreRischio1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FattoreRischio1))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.deltaq1 = New System.Windows.Forms.Label()
        Me.q1 = New System.Windows.Forms.Label()
        Me.cmdChiudi = New System.Windows.Forms.Button()
        Me.cmdAvanti = New System.Windows.Forms.Button()
        Me.cmdIndietro = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.deltan = New System.Windows.Forms.Label()
        Me.deltaq2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.punto1 = New System.Windows.Forms.Label()
        Me.uguale = New System.Windows.Forms.Label()
        Me.fd = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.q2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Valoreqf = New System.Windows.Forms.Label()
        Me.txtdq1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Swis721 BlkEx BT", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(21, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(483, 42)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Fattore di rischio di incendio in relazione alla dimensione del Compartimento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.deltaq1)
        Me.GroupBox1.Controls.Add(Me.q1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(80, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(373, 230)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "          Superficie in pianta del Compartimento A (mq)                  "
        '
        'RadioButton6
        '
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(76, 193)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(195, 31)
        Me.RadioButton6.TabIndex = 53
        Me.RadioButton6.Text = "        A  ≥  10.000"
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton5
        '
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(76, 160)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(229, 27)
        Me.RadioButton5.TabIndex = 52
        Me.RadioButton5.Text = "        5.000  ≤  A  <  10.000"
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(76, 126)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(229, 28)
        Me.RadioButton4.TabIndex = 51
        Me.RadioButton4.Text = "        2.500  ≤  A  <  5.000"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(76, 94)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(213, 27)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "        1.000  ≤  A  <  2.500"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(76, 61)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(195, 27)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "        500  ≤  A  <  1.000"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(76, 33)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(195, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "        A  <  500"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'deltaq1
        '
        Me.deltaq1.BackColor = System.Drawing.Color.Transparent
        Me.deltaq1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq1.Location = New System.Drawing.Point(307, -5)
        Me.deltaq1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq1.Name = "deltaq1"
        Me.deltaq1.Size = New System.Drawing.Size(16, 31)
        Me.deltaq1.TabIndex = 49
        Me.deltaq1.Text = "δ"
        '
        'q1
        '
        Me.q1.AutoSize = True
        Me.q1.BackColor = System.Drawing.Color.Transparent
        Me.q1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q1.Location = New System.Drawing.Point(321, 0)
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(24, 20)
        Me.q1.TabIndex = 50
        Me.q1.Text = "q1"
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(514, -2)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 32
        Me.cmdChiudi.Text = "X"
        Me.cmdChiudi.UseVisualStyleBackColor = False
        '
        'cmdAvanti
        '
        Me.cmdAvanti.BackColor = System.Drawing.Color.Transparent
        Me.cmdAvanti.BackgroundImage = Global.AlleTec.My.Resources.Resources.sfondo
        Me.cmdAvanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAvanti.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAvanti.Font = New System.Drawing.Font("Swis721 Lt BT", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAvanti.Location = New System.Drawing.Point(465, 362)
        Me.cmdAvanti.Name = "cmdAvanti"
        Me.cmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAvanti.Size = New System.Drawing.Size(53, 26)
        Me.cmdAvanti.TabIndex = 86
        Me.cmdAvanti.Text = "Avanti"
        Me.cmdAvanti.UseVisualStyleBackColor = False
        '
        'cmdIndietro
        '
        Me.cmdIndietro.BackColor = System.Drawing.Color.Transparent
        Me.cmdIndietro.BackgroundImage = Global.AlleTec.My.Resources.Resources.sfondo
        Me.cmdIndietro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdIndietro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIndietro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdIndietro.Font = New System.Drawing.Font("Swis721 Lt BT", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIndietro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 362)
        Me.cmdIndietro.Name = "cmdIndietro"
        Me.cmdIndietro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIndietro.Size = New System.Drawing.Size(53, 26)
        Me.cmdIndietro.TabIndex = 87
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdIndietro.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(415, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 26)
        Me.Label9.TabIndex = 103
        Me.Label9.Text = "n"
        '
        'deltan
        '
        Me.deltan.BackColor = System.Drawing.Color.Transparent
        Me.deltan.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltan.Location = New System.Drawing.Point(388, 320)
        Me.deltan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltan.Name = "deltan"
        Me.deltan.Size = New System.Drawing.Size(30, 42)
        Me.deltan.TabIndex = 102
        Me.deltan.Text = "δ"
        '
        'deltaq2
        '
        Me.deltaq2.BackColor = System.Drawing.Color.Transparent
        Me.deltaq2.Font = New System.Drawing.Font("Times New Roman", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deltaq2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.deltaq2.Location = New System.Drawing.Point(324, 321)
        Me.deltaq2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.deltaq2.Name = "deltaq2"
        Me.deltaq2.Size = New System.Drawing.Size(30, 42)
        Me.deltaq2.TabIndex = 100
        Me.deltaq2.Text = "δ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(197, 314)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 46)
        Me.Label12.TabIndex = 97
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(373, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 40)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(308, 311)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 46)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "."
        '
        'punto1
        '
        Me.punto1.BackColor = System.Drawing.Color.Transparent
        Me.punto1.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.punto1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.punto1.Location = New System.Drawing.Point(246, 311)
        Me.punto1.Name = "punto1"
        Me.punto1.Size = New System.Drawing.Size(29, 46)
        Me.punto1.TabIndex = 94
        Me.punto1.Text = "."
        '
        'uguale
        '
        Me.uguale.AutoSize = True
        Me.uguale.BackColor = System.Drawing.Color.Transparent
        Me.uguale.Font = New System.Drawing.Font("Arial Narrow", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uguale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.uguale.Location = New System.Drawing.Point(128, 333)
        Me.uguale.Name = "uguale"
        Me.uguale.Size = New System.Drawing.Size(27, 31)
        Me.uguale.TabIndex = 91
        Me.uguale.Text = "="
        '
        'fd
        '
        Me.fd.AutoSize = True
        Me.fd.BackColor = System.Drawing.Color.Transparent
        Me.fd.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.fd.Location = New System.Drawing.Point(96, 336)
        Me.fd.Name = "fd"
        Me.fd.Size = New System.Drawing.Size(32, 26)
        Me.fd.TabIndex = 90
        Me.fd.Text = "f,d"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(70, 312)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 46)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "q"
        '
        'q2
        '
        Me.q2.AutoSize = True
        Me.q2.BackColor = System.Drawing.Color.Transparent
        Me.q2.Font = New System.Drawing.Font("Arial Narrow", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.q2.Location = New System.Drawing.Point(348, 333)
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(32, 26)
        Me.q2.TabIndex = 101
        Me.q2.Text = "q2"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(446, 338)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 25)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "[MJ/m²]"
        '
        'Valoreqf
        '
        Me.Valoreqf.BackColor = System.Drawing.Color.Transparent
        Me.Valoreqf.Font = New System.Drawing.Font("Maiandra GD", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valoreqf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.Valoreqf.Location = New System.Drawing.Point(143, 333)
        Me.Valoreqf.Name = "Valoreqf"
        Me.Valoreqf.Size = New System.Drawing.Size(114, 28)
        Me.Valoreqf.TabIndex = 104
        Me.Valoreqf.Text = "val1"
        Me.Valoreqf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtdq1
        '
        Me.txtdq1.BackColor = System.Drawing.Color.Transparent
        Me.txtdq1.Font = New System.Drawing.Font("Maiandra GD", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdq1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(124, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.txtdq1.Location = New System.Drawing.Point(263, 332)
        Me.txtdq1.Name = "txtdq1"
        Me.txtdq1.Size = New System.Drawing.Size(56, 28)
        Me.txtdq1.TabIndex = 105
        Me.txtdq1.Text = "val2"
        Me.txtdq1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FattoreRischio1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.AlleTec.My.Resources.Resources.sfondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(536, 400)
        Me.Controls.Add(Me.txtdq1)
        Me.Controls.Add(Me.Valoreqf)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.deltan)
        Me.Controls.Add(Me.deltaq2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.punto1)
        Me.Controls.Add(Me.uguale)
        Me.Controls.Add(Me.fd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.q2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.cmdAvanti)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FattoreRischio1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FattoreRischio1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents deltaq1 As System.Windows.Forms.Label
    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents cmdChiudi As System.Windows.Forms.Button
    Public WithEvents cmdAvanti As System.Windows.Forms.Button
    Public WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents deltan As System.Windows.Forms.Label
    Friend WithEvents deltaq2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents punto1 As System.Windows.Forms.Label
    Friend WithEvents uguale As System.Windows.Forms.Label
    Friend WithEvents fd As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Valoreqf As System.Windows.Forms.Label
    Friend WithEvents txtdq1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
End Class
