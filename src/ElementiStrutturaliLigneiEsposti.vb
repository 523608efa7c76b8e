' The contribution of exposed timber structures to the fire-load density. The timber burns to a
' depth of its charring rate FattLigneo (mm/min: 0.7 glued laminated, 0.8 solid, 0.55 hardwood)
' times the fire-resistance class Classe (minutes) on the exposed surface, and to the given
' charred thickness on the protected surface; at 450 kg/m3 and 17.5 MJ/kg over the area it gives
' DensCarIncLegno. Avanti writes the values to the project's record and goes back to TotaleFormula.
Public Class ElementiStrutturaliLigneiEsposti
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.txtSuperficieLegno = New System.Windows.Forms.TextBox
        Me.CheckProtetta = New System.Windows.Forms.CheckBox
        Me.txtSpessoreLegnoCarb = New System.Windows.Forms.TextBox
        Me.txtSuperficieLegnoProtetto = New System.Windows.Forms.TextBox
        Me.lblClasse = New System.Windows.Forms.Label
        Me.lblDensCarIncLegno = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.cmdAvanti = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.RadioButton1.Location = New System.Drawing.Point(12, 12)
        Me.RadioButton1.Size = New System.Drawing.Size(400, 24)
        Me.RadioButton1.Text = "Legno lamellare incollato (0,7 mm/min)"
        Me.RadioButton2.Location = New System.Drawing.Point(12, 40)
        Me.RadioButton2.Size = New System.Drawing.Size(400, 24)
        Me.RadioButton2.Text = "Legno massiccio (0,8 mm/min)"
        Me.RadioButton4.Location = New System.Drawing.Point(12, 68)
        Me.RadioButton4.Size = New System.Drawing.Size(400, 24)
        Me.RadioButton4.Text = "Legno duro (0,55 mm/min)"
        Me.Label1.Location = New System.Drawing.Point(12, 104)
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.Text = "Superficie di legno esposta (mq)"
        Me.txtSuperficieLegno.Location = New System.Drawing.Point(280, 100)
        Me.CheckProtetta.Location = New System.Drawing.Point(12, 132)
        Me.CheckProtetta.Size = New System.Drawing.Size(400, 24)
        Me.CheckProtetta.Text = "Struttura protetta"
        Me.Label2.Location = New System.Drawing.Point(12, 164)
        Me.Label2.Size = New System.Drawing.Size(260, 20)
        Me.Label2.Text = "Spessore di legno carbonizzato (mm)"
        Me.txtSpessoreLegnoCarb.Location = New System.Drawing.Point(280, 160)
        Me.Label3.Location = New System.Drawing.Point(12, 192)
        Me.Label3.Size = New System.Drawing.Size(260, 20)
        Me.Label3.Text = "Superficie di legno protetta (mq)"
        Me.txtSuperficieLegnoProtetto.Location = New System.Drawing.Point(280, 188)
        Me.lblClasse.Location = New System.Drawing.Point(12, 224)
        Me.lblClasse.Size = New System.Drawing.Size(200, 20)
        Me.lblDensCarIncLegno.Location = New System.Drawing.Point(280, 224)
        Me.lblDensCarIncLegno.Size = New System.Drawing.Size(130, 20)
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 256)
        Me.cmdIndietro.Text = "Indietro"
        Me.cmdAvanti.Location = New System.Drawing.Point(337, 256)
        Me.cmdAvanti.Text = "Avanti"
        Me.ClientSize = New System.Drawing.Size(424, 290)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton4, Me.Label1, Me.txtSuperficieLegno, Me.CheckProtetta,
            Me.Label2, Me.txtSpessoreLegnoCarb, Me.Label3, Me.txtSuperficieLegnoProtetto, Me.lblClasse, Me.lblDensCarIncLegno, Me.cmdIndietro, Me.cmdAvanti})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elementi strutturali lignei esposti"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents RadioButton1, RadioButton2, RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtSuperficieLegno, txtSpessoreLegnoCarb, txtSuperficieLegnoProtetto As System.Windows.Forms.TextBox
    Friend WithEvents CheckProtetta As System.Windows.Forms.CheckBox
    Friend WithEvents lblClasse, lblDensCarIncLegno, Label1, Label2, Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdIndietro As System.Windows.Forms.Button
    Friend WithEvents cmdAvanti As System.Windows.Forms.Button

    ''' <summary>
    ''' Classe is the shared class text that TotaleFormula.CalcoloTotale last set. The label is
    ''' refreshed each time the form is shown or hidden, so it shows the class of the latest total.
    ''' </summary>
    Private Sub ElementiStrutturaliLigneiEsposti_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        lblClasse.Text = Classe
    End Sub

    ''' <summary>
    ''' Reads the form into the shared values and computes DensCarIncLegno.
    ''' </summary>
    Public Sub CalcoloDensCarIncLegno()
        ' At most one radio button is checked, so at most one line sets FattLigneo. When none is
        ' checked, the previous shared value stays, which is why cmdAvanti requires a choice
        ' before calling this.
        If RadioButton1.Checked Then FattLigneo = 0.7
        If RadioButton2.Checked Then FattLigneo = 0.8
        If RadioButton4.Checked Then FattLigneo = 0.55
        ' Val reads only a dot as the decimal mark and stops at the first character it cannot
        ' read, so "12,5" would give 12 without this replacement. Empty or non-numeric text gives
        ' 0.
        SuperficieLegno = Val(Replace(txtSuperficieLegno.Text, ",", "."))
        StrutturaProtetta = If(CheckProtetta.Checked, "SI", "NO")
        If CheckProtetta.Checked Then
            SpessoreLegnoCarb = Val(Replace(txtSpessoreLegnoCarb.Text, ",", "."))
            SuperficieLegnoProtetto = Val(Replace(txtSuperficieLegnoProtetto.Text, ",", "."))
        Else
            ' Zeroing here keeps values typed on an earlier visit out of the sum and out of the
            ' record.
            SpessoreLegnoCarb = 0
            SuperficieLegnoProtetto = 0
        End If
        ' Val turns the class text into minutes. Text that is not a number gives 0, which drops
        ' the exposed term.
        Dim Minuti As Double = Val(Classe)
        ' mq × mm / 1000 gives m3. For example, 20 mq solid (0.8) at class 60 gives 960, plus 10
        ' mq protected × 15 mm gives 150, so 1110 / 1000 = 1.11 m3.
        Dim VolumeCarbonizzato As Double = (SuperficieLegno * FattLigneo * Minuti + SuperficieLegnoProtetto * SpessoreLegnoCarb) / 1000
        ' 1.11 × 450 × 17.5 = 8741.25 MJ, which over an Area of 100 is 87.41 MJ/mq. The test
        ' avoids dividing by a zero area.
        DensCarIncLegno = If(Area > 0, VolumeCarbonizzato * 450 * 17.5 / Area, 0)
        ' TotaleFormula reads this flag to offer editing of the timber contribution.
        PresenzaLegno = If(SuperficieLegno + SuperficieLegnoProtetto > 0, "SI", "NO")
        lblDensCarIncLegno.Text = Format(DensCarIncLegno, "#,##0.00")
    End Sub

    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        If Not (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton4.Checked) Or txtSuperficieLegno.Text = "" Then
            MsgBox("Scegliere il tipo di legno e inserire la superficie esposta")
            Exit Sub
        End If
        CalcoloDensCarIncLegno()
        ' The values must follow the order of the placeholders, because AggiornaRecord binds its ?
        ' parameters by position and appends IdRecordCorr last.
        AggiornaRecord("FattLigneo = ?, SuperficieLegno = ?, StrutturaProtetta = ?, SpessoreLegnoCarb = ?, SuperficieLegnoProtetto = ?, DensCarIncLegno = ?, PresenzaLegno = ?",
            FattLigneo, SuperficieLegno, StrutturaProtetta, SpessoreLegnoCarb, SuperficieLegnoProtetto, DensCarIncLegno, PresenzaLegno)
        ' Showing TotaleFormula runs its CalcoloTotale, so the new DensCarIncLegno enters the
        ' total at once.
        TotaleFormula.Visible = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Nothing is read or written here, so the shared values keep whatever they held before.
    ''' </summary>
    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        TotaleFormula.Visible = True
        Me.Visible = False
    End Sub

End Class
