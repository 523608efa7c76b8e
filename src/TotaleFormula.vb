' The design fire load q = (DensCarInc + DensCarIncLegno) x TotFattProt x FattDim x FattUtilizzo
' and the fire-resistance class Classe (minutes) that it calls for. Label14 and Button2 lead to
' the timber elements, Button1 to the print preview of the calculation type (SceltaForm).
Public Class TotaleFormula
    Inherits System.Windows.Forms.Form

    ' Upper bounds of the fire load (MJ/mq) and their class, from 0 to 240 minutes.
    Private ReadOnly Limiti() As Double = {100, 200, 300, 450, 600, 900, 1200, 1800, 2400}
    ''' <summary>
    ''' Classi has one entry more than Limiti: Classi(i) belongs to loads up to Limiti(i), and the
    ''' last, "240", to any load above 2400.
    ''' </summary>
    Private ReadOnly Classi() As String = {"0", "15", "20", "30", "45", "60", "90", "120", "180", "240"}

    Private Sub InitializeComponent()
        Me.lblFormula = New System.Windows.Forms.Label
        Me.lblTotale = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdIndietro = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lblFormula.Location = New System.Drawing.Point(12, 12)
        Me.lblFormula.Size = New System.Drawing.Size(460, 60)
        Me.lblTotale.Location = New System.Drawing.Point(12, 80)
        Me.lblTotale.Size = New System.Drawing.Size(460, 40)
        Me.lblTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(12, 130)
        Me.Label14.Size = New System.Drawing.Size(400, 20)
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Text = "Inserisci il contributo di elementi strutturali lignei"
        Me.Label8.Location = New System.Drawing.Point(12, 156)
        Me.Label8.Size = New System.Drawing.Size(300, 20)
        Me.Label8.Visible = False
        Me.Button2.Location = New System.Drawing.Point(320, 152)
        Me.Button2.Size = New System.Drawing.Size(90, 26)
        Me.Button2.Text = "Modifica"
        Me.Button2.Visible = False
        Me.cmdIndietro.Location = New System.Drawing.Point(12, 195)
        Me.cmdIndietro.Text = "Indietro"
        Me.Button1.Location = New System.Drawing.Point(322, 195)
        Me.Button1.Size = New System.Drawing.Size(150, 26)
        Me.Button1.Text = "Anteprima di stampa"
        Me.ClientSize = New System.Drawing.Size(484, 232)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFormula, Me.lblTotale, Me.Label14, Me.Label8, Me.Button2, Me.cmdIndietro, Me.Button1})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carico d'incendio specifico di progetto"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents lblFormula, lblTotale, Label14, Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1, Button2, cmdIndietro As System.Windows.Forms.Button

    ''' <summary>
    ''' Computes TotCaricoIncendio and Classe, shows them and writes Classe to the record.
    ''' </summary>
    Public Sub CalcoloTotale()
        TotCaricoIncendio = (DensCarInc + DensCarIncLegno) * TotFattProt * FattDim * FattUtilizzo
        ' Starts from the top class and takes the first bound the load does not exceed; for
        ' example 324 passes 100, 200 and 300 and stops at 450, index 3, class "30", while 3000
        ' exceeds all nine bounds and keeps "240".
        Classe = Classi(Classi.Length - 1)
        For i As Integer = 0 To Limiti.Length - 1
            If TotCaricoIncendio <= Limiti(i) Then
                Classe = Classi(i)
                Exit For
            End If
        Next
        lblFormula.Text = "qf,d = (" & Format(DensCarInc, "#,##0.00") & " + " & Format(DensCarIncLegno, "#,##0.00") & ") x " & Format(TotFattProt, "#,##0.00") &
            " x " & Format(FattDim, "#,##0.00") & " x " & Format(FattUtilizzo, "#,##0.00")
        lblTotale.Text = "qf,d = " & Format(TotCaricoIncendio, "#,##0.00") & " MJ/mq   Classe " & Classe
        Label8.Text = "Elementi lignei: " & Format(DensCarIncLegno, "#,##0.00") & " MJ/mq"
        AggiornaRecord("Classe = ?", Classe)
    End Sub

    ''' <summary>
    ''' The total is recomputed each time the form becomes visible, so values changed on other forms
    ''' while it was hidden are used; hiding it does nothing.
    ''' </summary>
    Private Sub TotaleFormula_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        If PresenzaLegno = "SI" Then
            Label14.Text = "Modifica il contributo di elementi strutturali lignei"
            Label8.Visible = True
            Button2.Visible = True
        End If
        CalcoloTotale()
    End Sub

    ''' <summary>
    ''' Label14 and Button2 share this handler: both open the timber form and hide this one, which
    ''' recalculates when shown again.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click, Button2.Click
        ElementiStrutturaliLigneiEsposti.Visible = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' A SceltaForm other than 1, 2 or 3 hides this form without opening any preview.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SceltaForm = 1 Then AnteprimaStampaAttivita.Visible = True
        If SceltaForm = 2 Then AnteprimaStampaArredoMerci.Visible = True
        If SceltaForm = 3 Then AnteprimaStampaMateriali.Visible = True
        Me.Visible = False
    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        FattoreProtezione.Visible = True
        Me.Visible = False
    End Sub

End Class
