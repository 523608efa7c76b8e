' Where a project starts: the calculation type (TipoCalcolo 1 activity, 2 furnishings and goods,
' 3 materials) chosen here leads NuovoProgetto to its input form; a stored project is loaded or
' deleted in CaricaProgetto and renamed in Rinomina_Progetto.
Public Class DensitaCarico
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.cmdNuovo = New System.Windows.Forms.Button
        Me.cmdCarica = New System.Windows.Forms.Button
        Me.cmdRinomina = New System.Windows.Forms.Button
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.RadioButton1.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton1.Size = New System.Drawing.Size(360, 24)
        Me.RadioButton1.Text = "Densità di carico per attività"
        Me.RadioButton2.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton2.Size = New System.Drawing.Size(360, 24)
        Me.RadioButton2.Text = "Densità di carico per arredi e merci"
        Me.RadioButton3.Location = New System.Drawing.Point(12, 72)
        Me.RadioButton3.Size = New System.Drawing.Size(360, 24)
        Me.RadioButton3.Text = "Densità di carico per materiali"
        Me.cmdNuovo.Location = New System.Drawing.Point(12, 110)
        Me.cmdNuovo.Size = New System.Drawing.Size(110, 28)
        Me.cmdNuovo.Text = "Nuovo progetto"
        Me.cmdCarica.Location = New System.Drawing.Point(132, 110)
        Me.cmdCarica.Size = New System.Drawing.Size(110, 28)
        Me.cmdCarica.Text = "Carica / elimina"
        Me.cmdRinomina.Location = New System.Drawing.Point(252, 110)
        Me.cmdRinomina.Size = New System.Drawing.Size(110, 28)
        Me.cmdRinomina.Text = "Rinomina"
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 150)
        Me.cmdIndietro.Text = "Indietro"
        Me.ClientSize = New System.Drawing.Size(384, 190)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3, Me.cmdNuovo, Me.cmdCarica, Me.cmdRinomina, Me.cmdIndietro})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Densità di carico d'incendio"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdNuovo As System.Windows.Forms.Button
    Friend WithEvents cmdCarica As System.Windows.Forms.Button
    Friend WithEvents cmdRinomina As System.Windows.Forms.Button
    Friend WithEvents cmdIndietro As System.Windows.Forms.Button

    ''' <summary>
    ''' One handler serves all three buttons and also fires when a button is unchecked. Because it
    ''' reads the current Checked states, TipoCalcolo ends as the checked button's number, and
    ''' SceltaForm copies it.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If RadioButton1.Checked Then TipoCalcolo = 1
        If RadioButton2.Checked Then TipoCalcolo = 2
        If RadioButton3.Checked Then TipoCalcolo = 3
        SceltaForm = TipoCalcolo
    End Sub

    Private Sub cmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuovo.Click
        ' NuovoProgetto is reached only after a button is checked, so TipoCalcolo has been set by
        ' the handler above.
        If Not (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked) Then
            MsgBox("Scegliere il tipo di calcolo")
            Exit Sub
        End If
        ' Setting IdRecordCorr to 0 drops the id of any record loaded earlier before the new
        ' project form appears.
        IdRecordCorr = 0
        ' Each button shows the next form first and then hides this one instead of closing it, so
        ' the radio choice remains when it is shown again.
        NuovoProgetto.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdCarica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCarica.Click
        CaricaProgetto.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdRinomina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRinomina.Click
        Rinomina_Progetto.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        FormulaCaricoIncendio.Visible = True
        Me.Visible = False
    End Sub

End Class
