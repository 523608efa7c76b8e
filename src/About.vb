' Tells what the program is; OK goes back to the start screen.
Public Class About
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(360, 80)
        Me.Label1.Text = "AlleTec" & vbCrLf & "Calcolo del carico d'incendio di un edificio per progetto, da attività, arredi, merci e materiali."
        Me.cmdOK.Location = New System.Drawing.Point(297, 100)
        Me.cmdOK.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(384, 135)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informazioni su AlleTec"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Avvio is made visible first, then this form is closed rather than only hidden.
        Avvio.Visible = True
        Me.Close()
    End Sub

End Class
