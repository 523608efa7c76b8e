' Shows the formula of the design fire load; Avanti goes on to DensitaCarico, Indietro back to
' the start screen.
Public Class FormulaCaricoIncendio
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(460, 120)
        Me.Label1.Text = "Carico d'incendio specifico di progetto:" & vbCrLf & vbCrLf & _
            "qf,d = δq1 · δq2 · δn · qf" & vbCrLf & vbCrLf & _
            "δq1: superficie del compartimento   δq2: tipo di attività" & vbCrLf & _
            "δn: misure di protezione   qf: carico d'incendio specifico"
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 145)
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdAvanti.Location = New System.Drawing.Point(397, 145)
        Me.cmdAvanti.Text = "Avanti"
        Me.ClientSize = New System.Drawing.Size(484, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdIndietro)
        Me.Controls.Add(Me.cmdAvanti)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formula del carico d'incendio"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents cmdAvanti As System.Windows.Forms.Button

    ''' <summary>
    ''' This form only navigates: no value is read or written. It is hidden rather than closed
    ''' before the next form appears.
    ''' </summary>
    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        DensitaCarico.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        Avvio.Visible = True
        Me.Visible = False
    End Sub

End Class
