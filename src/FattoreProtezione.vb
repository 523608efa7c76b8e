' δn, the protection factors: each checked measure gives its factor, each unchecked box 1.
' TotFattProt is their product. Avanti writes them to the project's record and goes on to
' TotaleFormula; Indietro goes back to FattoreRischio2.
Public Class FattoreProtezione
    Inherits System.Windows.Forms.Form

    ' The factor of each measure, Check1 to Check10.
    Private ReadOnly Fattori() As Double = {0.6, 0.8, 0.85, 0.9, 0.9, 0.9, 0.8, 0.9, 0.9, 0.9}
    ''' <summary>
    ''' Misure, Fattori and the boxes from Caselle are matched by index, and loops run 0 To 9, so
    ''' all three need ten entries in the same order.
    ''' </summary>
    Private ReadOnly Misure() As String = {"δn1 Sistemi automatici di estinzione ad acqua", "δn2 Sistemi automatici di estinzione ad altro estinguente",
        "δn3 Sistemi di evacuazione automatica di fumo e calore", "δn4 Sistemi automatici di rivelazione, segnalazione e allarme",
        "δn5 Squadra aziendale dedicata alla lotta antincendio", "δn6 Rete idrica antincendio interna",
        "δn7 Rete idrica antincendio interna ed esterna", "δn8 Percorsi protetti di accesso",
        "δn9 Accessibilità ai mezzi di soccorso dei Vigili del Fuoco", "δn10 Piano di emergenza e personale addestrato"}

    Private Sub InitializeComponent()
        Me.Check1 = New System.Windows.Forms.CheckBox : Me.Check2 = New System.Windows.Forms.CheckBox
        Me.Check3 = New System.Windows.Forms.CheckBox : Me.Check4 = New System.Windows.Forms.CheckBox
        Me.Check5 = New System.Windows.Forms.CheckBox : Me.Check6 = New System.Windows.Forms.CheckBox
        Me.Check7 = New System.Windows.Forms.CheckBox : Me.Check8 = New System.Windows.Forms.CheckBox
        Me.Check9 = New System.Windows.Forms.CheckBox : Me.Check10 = New System.Windows.Forms.CheckBox
        Me.txtdn = New System.Windows.Forms.Label
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.SuspendLayout()
        For i As Integer = 0 To 9
            Caselle(i).Location = New System.Drawing.Point(12, 12 + i * 28)
            Caselle(i).Size = New System.Drawing.Size(500, 24)
            Caselle(i).Text = Misure(i) & " (" & Format(Fattori(i), "0.00") & ")"
            Me.Controls.Add(Caselle(i))
        Next
        Me.txtdn.Location = New System.Drawing.Point(12, 296)
        Me.txtdn.Size = New System.Drawing.Size(200, 24)
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 330)
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdAvanti.Location = New System.Drawing.Point(437, 330)
        Me.cmdAvanti.Text = "Avanti"
        Me.ClientSize = New System.Drawing.Size(524, 365)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtdn, Me.cmdIndietro, Me.cmdAvanti})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fattori di protezione δn"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Check1, Check2, Check3, Check4, Check5, Check6, Check7, Check8, Check9, Check10 As System.Windows.Forms.CheckBox
    Friend WithEvents txtdn As System.Windows.Forms.Label
    Friend WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents cmdAvanti As System.Windows.Forms.Button

    ''' <summary>
    ''' A new array is built on each call. Its order, Check1 to Check10, is the index used by
    ''' Fattori and Misure.
    ''' </summary>
    Private Function Caselle() As System.Windows.Forms.CheckBox()
        Return New System.Windows.Forms.CheckBox() {Check1, Check2, Check3, Check4, Check5, Check6, Check7, Check8, Check9, Check10}
    End Function

    ''' <summary>
    ''' Sets FattProt1 to FattProt10 from the boxes and TotFattProt to their product.
    ''' </summary>
    Public Sub CalcolaFattProt()
        Dim F(9) As Double
        For i As Integer = 0 To 9
            ' An unchecked box gives 1, which leaves the product unchanged.
            F(i) = If(Caselle(i).Checked, Fattori(i), 1)
        Next
        FattProt1 = F(0) : FattProt2 = F(1) : FattProt3 = F(2) : FattProt4 = F(3) : FattProt5 = F(4)
        FattProt6 = F(5) : FattProt7 = F(6) : FattProt8 = F(7) : FattProt9 = F(8) : FattProt10 = F(9)
        ' For example, Check1 and Check4 checked give 0.6 × 0.9 = 0.54. With none checked the
        ' product is 1, and with all ten checked it is about 0.17.
        TotFattProt = FattProt1 * FattProt2 * FattProt3 * FattProt4 * FattProt5 * FattProt6 * FattProt7 * FattProt8 * FattProt9 * FattProt10
        txtdn.Text = "δn = " & Format(TotFattProt, "#,##0.00")
    End Sub

    ''' <summary>
    ''' A single handler covers all ten boxes, so the label and the shared factors follow every tick
    ''' or untick.
    ''' </summary>
    Private Sub Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged, Check2.CheckedChanged, Check3.CheckedChanged, Check4.CheckedChanged, Check5.CheckedChanged, Check6.CheckedChanged, Check7.CheckedChanged, Check8.CheckedChanged, Check9.CheckedChanged, Check10.CheckedChanged
        CalcolaFattProt()
    End Sub

    ''' <summary>
    ''' Running the calculation on load sets the ten factors and the label even if the user never
    ''' touches a box.
    ''' </summary>
    Private Sub FattoreProtezione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CalcolaFattProt()
    End Sub

    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        ' The factors are recomputed from the boxes just before writing, so the record matches
        ' what is on screen.
        CalcolaFattProt()
        ' Only the ten factors are stored. TotaleFormula takes TotFattProt from the shared value
        ' when it recomputes on showing.
        AggiornaRecord("FattProt1 = ?, FattProt2 = ?, FattProt3 = ?, FattProt4 = ?, FattProt5 = ?, FattProt6 = ?, FattProt7 = ?, FattProt8 = ?, FattProt9 = ?, FattProt10 = ?",
            FattProt1, FattProt2, FattProt3, FattProt4, FattProt5, FattProt6, FattProt7, FattProt8, FattProt9, FattProt10)
        ' TotaleFormula recalculates the total as it becomes visible, picking up the new
        ' TotFattProt.
        TotaleFormula.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        FattoreRischio2.Visible = True
        Me.Visible = False
    End Sub

End Class
