<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Avvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Avvio))
        Me.cmdAvanti = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PbxLogoMinistero = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdChiudi = New System.Windows.Forms.Button()
        CType(Me.PbxLogoMinistero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.cmdAvanti.Location = New System.Drawing.Point(494, 352)
        Me.cmdAvanti.Name = "cmdAvanti"
        Me.cmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAvanti.Size = New System.Drawing.Size(53, 23)
        Me.cmdAvanti.TabIndex = 0
        Me.cmdAvanti.Text = "Avanti"
        Me.cmdAvanti.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Monotype Corsiva", 26.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 43)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "i"
        '
        'PbxLogoMinistero
        '
        Me.PbxLogoMinistero.BackColor = System.Drawing.Color.Transparent
        Me.PbxLogoMinistero.Image = My.Resources.Resources.LogoMinistero
        Me.PbxLogoMinistero.InitialImage = CType(resources.GetObject("PbxLogoMinistero.InitialImage"), System.Drawing.Image)
        Me.PbxLogoMinistero.Location = New System.Drawing.Point(21, 165)
        Me.PbxLogoMinistero.Name = "PbxLogoMinistero"
        Me.PbxLogoMinistero.Size = New System.Drawing.Size(90, 70)
        Me.PbxLogoMinistero.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbxLogoMinistero.TabIndex = 2
        Me.PbxLogoMinistero.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(102, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'cmdChiudi
        '
        Me.cmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChiudi.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChiudi.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdChiudi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdChiudi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChiudi.Image = CType(resources.GetObject("cmdChiudi.Image"), System.Drawing.Image)
        Me.cmdChiudi.Location = New System.Drawing.Point(553, 1)
        Me.cmdChiudi.Name = "cmdChiudi"
        Me.cmdChiudi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChiudi.Size = New System.Drawing.Size(22, 19)
        Me.cmdChiudi.TabIndex = 4
        Me.cmdChiudi.Text = "X"
        Me.cmdChiudi.UseVisualStyleBackColor = False
        '
        'Avvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sfondoAvvio
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(575, 404)
        Me.Controls.Add(Me.cmdChiudi)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PbxLogoMinistero)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAvanti)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(98, 140)
        Me.Name = "Avvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avvio"
        CType(Me.PbxLogoMinistero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdAvanti As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PbxLogoMinistero As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents cmdChiudi As System.Windows.Forms.Button

End Class
