' δq2, the usage factor FattUtilizzo of the activity's risk class: 0.8 low (R1), 1 moderate (R2),
' 1.2 high (R3). Avanti writes it with the class to the project's record and goes on to
' FattoreProtezione; Indietro goes back to FattoreRischio1.
Public Class FattoreRischio2
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.txtdq2 = New System.Windows.Forms.Label
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.RadioButton1.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton1.Size = New System.Drawing.Size(560, 50)
        Me.RadioButton1.Text = "R1 - " & DescrizioneR1
        Me.RadioButton2.Location = New System.Drawing.Point(12, 67)
        Me.RadioButton2.Size = New System.Drawing.Size(560, 50)
        Me.RadioButton2.Text = "R2 - " & DescrizioneR2
        Me.RadioButton3.Location = New System.Drawing.Point(12, 122)
        Me.RadioButton3.Size = New System.Drawing.Size(560, 50)
        Me.RadioButton3.Text = "R3 - " & DescrizioneR3
        Me.txtdq2.Location = New System.Drawing.Point(12, 180)
        Me.txtdq2.Size = New System.Drawing.Size(200, 24)
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 215)
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdAvanti.Location = New System.Drawing.Point(497, 215)
        Me.cmdAvanti.Text = "Avanti"
        Me.ClientSize = New System.Drawing.Size(584, 250)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.txtdq2, Me.cmdIndietro, Me.cmdAvanti})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fattore di rischio δq2"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each description serves both as its radio button's text and as the text stored for the
    ''' class, so screen and record always agree.
    ''' </summary>
    Private Const DescrizioneR1 As String = "Aree che presentano un basso rischio di incendio in termini di probabilità di innesco, velocità di propagazione delle fiamme e possibilità di controllo dell'incendio da parte delle squadre di emergenza"
    Private Const DescrizioneR2 As String = "Aree che presentano un moderato rischio di incendio in termini di probabilità di innesco, velocità di propagazione delle fiamme e possibilità di controllo dell'incendio da parte delle squadre di emergenza"
    Private Const DescrizioneR3 As String = "Aree che presentano un alto rischio di incendio in termini di probabilità di innesco, velocità di propagazione delle fiamme e possibilità di controllo dell'incendio da parte delle squadre di emergenza"

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtdq2 As System.Windows.Forms.Label
    Friend WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents cmdAvanti As System.Windows.Forms.Button

    ''' <summary>
    ''' A change of choice can fire this handler for both the button losing its check and the one
    ''' gaining it. The If chain reads the current checked state, so either call leaves the same
    ''' values. If no button is checked, the previous values stay.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If RadioButton1.Checked Then
            FattUtilizzo = 0.8
            ClasseRischio2 = "R1"
            DescrClasseRischio2 = DescrizioneR1
        ElseIf RadioButton2.Checked Then
            FattUtilizzo = 1
            ClasseRischio2 = "R2"
            DescrClasseRischio2 = DescrizioneR2
        ElseIf RadioButton3.Checked Then
            FattUtilizzo = 1.2
            ClasseRischio2 = "R3"
            DescrClasseRischio2 = DescrizioneR3
        End If
        ' The label shows whatever FattUtilizzo holds, including a value set on an earlier visit.
        txtdq2.Text = "δq2 = " & Format(FattUtilizzo, "#,##0.00")
    End Sub

    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        ' A value of 0 means no class has been picked. The shared Double only becomes nonzero
        ' through the handler above.
        If FattUtilizzo = 0 Then
            MsgBox("Scegliere la classe di rischio")
            Exit Sub
        End If
        ' The three values follow the order of their placeholders, as AggiornaRecord binds them by
        ' position.
        AggiornaRecord("FattUtilizzo = ?, ClasseRischio2 = ?, DescrClasseRischio2 = ?", FattUtilizzo, ClasseRischio2, DescrClasseRischio2)
        FattoreProtezione.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        ' Going back leaves the chosen class in the shared values.
        FattoreRischio1.Visible = True
        Me.Visible = False
    End Sub

End Class
