' Fills the preview's labels when the form loads, using values held outside this class, and
' computes the total fire load, storing it in TotCaricoIncendio. The text fields are copied as
' they are, while the numeric factors are formatted to two decimals. The paint handler draws a
' maroon rule across the top of the form. The buttons either return to TotaleFormula, open
' Progressiv_bar, or end the application after calling Fine and closing Conn. A handler with no
' Handles clause inserts a fixed risk-class description into tblRecords through OleDb.
Imports System.Data.OleDb
Imports System.Drawing.Image
Partial Public Class AnteprimaStampaAttivita
    Inherits System.Windows.Forms.Form

    Public WithEvents Label20 As System.Windows.Forms.Label

    ''' <summary>
    ''' Numeric values go through Format with "#,##0.00", which uses the current culture's
    ''' separators, so 1234.5 is shown as 1,234.50 on an English-culture machine.
    ''' </summary>
    Private Sub AnteprimaStampaAttivita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '''''''''''''''''''''''''''''''AnteprimaRapporto stampato

        lblTipologia.Text = TipologiaAttivita
        lblCarIncSpecif.Text = CarIncSpecif

        lblFrattile.Text = Frattile
        lblArea.Text = Area
        lblSuperficie.Text = Superficie

        lblClasseRischio2.Text = ClasseRischio2
        lblDescrClasseRischio2.Text = DescrClasseRischio2

        ' FattDim is shown here and again in txtdq2, and FattUtilizzo is shown in lbldq2 and again
        ' in dq2, so a change to how either value is displayed has to be made in both places.
        lbldq1.Text = Format(FattDim, "#,##0.00")
        lblFattProt1.Text = Format(FattProt1, "#,##0.00")
        lblFattProt2.Text = Format(FattProt2, "#,##0.00")
        lblFattProt3.Text = Format(FattProt3, "#,##0.00")
        lblFattProt4.Text = Format(FattProt4, "#,##0.00")
        lblFattProt5.Text = Format(FattProt5, "#,##0.00")
        lblFattProt6.Text = Format(FattProt6, "#,##0.00")
        lblFattProt7.Text = Format(FattProt7, "#,##0.00")
        lblFattProt8.Text = Format(FattProt8, "#,##0.00")
        lblFattProt9.Text = Format(FattProt9, "#,##0.00")
        lblFattProt10.Text = Format(FattProt10, "#,##0.00")

        lbldq2.Text = Format(FattUtilizzo, "#,##0.00")

        lblSIoNO.Text = PresenzaLegno
        lblAreaLegno.Text = SuperficieLegno
        lblVelCarbLegno.Text = FattLigneo
        lblAreaProtetta.Text = SuperficieLegnoProtetto
        lblLegnoCar.Text = SpessoreLegnoCarb

        ' The same wood fire load density feeds both lblLegno and txtValoreQfLegno, just as
        ' DensCarInc feeds both Valoreqf and Valoreqf1.
        lblLegno.Text = Format(DensCarIncLegno, "#,##0.00")
        txtValoreQfLegno.Text = Format(DensCarIncLegno, "#,##0.00")

        Valoreqf.Text = Format(DensCarInc, "#,##0.00")
        Valoreqf1.Text = Format(DensCarInc, "#,##0.00")
        txtdq2.Text = Format(FattDim, "#,##0.00")
        dq2.Text = Format(FattUtilizzo, "#,##0.00")
        txtFattProt.Text = Format(TotFattProt, "#,##0.00")
        ' The total is the sum of the two densities, multiplied by the protection, size and use
        ' factors. For example, (300 + 50) × 0.8 × 1.2 × 1.0 gives 336. A zero in any factor makes
        ' the total zero. The result is written to the shared TotCaricoIncendio, so code that
        ' reads it after this form loads sees this value.
        TotCaricoIncendio = ((DensCarInc + DensCarIncLegno) * TotFattProt * FattDim * FattUtilizzo)
        txtTotFormula.Text = Format(TotCaricoIncendio, "#,##0.00")

        lblClasse.Text = Classe

    End Sub

    ''' <summary>
    ''' Runs on every repaint of the form, so the line is redrawn whenever the form is invalidated.
    ''' The coordinates are in client pixels: from x 20 to x 670 at y 75.
    ''' </summary>
    Private Sub AnteprimaStampaAttivita_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Questo codice utilizza l'oggetto Grafico per creare una linea
        ' orizzontale
        ' creo una penna di colore Maroon
        Dim p2 As New Pen(Color.Maroon)
        ' disegna una linea usando la penna
        e.Graphics.DrawLine(p2, 20, 75, 670, 75)
        p2.Dispose()

    End Sub

    ''' <summary>
    ''' The End statement stops the whole program straight away. For that reason the form close,
    ''' Fine and Conn.Close must all come before it.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Fine()

        Conn.Close()
        End

    End Sub

    ''' <summary>
    ''' TotaleFormula is made visible before this form closes, so the user lands back on it.
    ''' </summary>
    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click

        TotaleFormula.Visible = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' Show opens the window modelessly, so this preview stays usable while Progressiv_bar is open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Progressiv_bar.Show()
    End Sub

    ''' <summary>
    ''' Empty body, and no Handles clause.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause. It calls Connessione before ConnString is used to open a
    ''' separate connection, cn2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Connessione()

        Dim cn2 As New OleDbConnection(ConnString)
        Dim recordadded As Boolean
        Dim cmd2 As OleDbCommand

        cn2.Open()

        ' This overwrites the shared DescrClasseRischio2 with fixed text, so anything that reads
        ' it later gets this text instead of the value shown on load.
        DescrClasseRischio2 = "Aree che presentano un basso rischio di incendio in termini di probabilità di innesco, velocità di propagazione delle fiamme e possibilità di controllo dell'incendio da parte delle squadre di emergenza"

        ' OleDb binds parameters by position, not by name, so @c only has to be the first
        ' parameter added.
        Dim Str As String = "insert into tblRecords (DescrClasseRischio2) values (@c)"
        cmd2 = New OleDbCommand(Str, cn2)

        cmd2.Parameters.AddWithValue("@c", DescrClasseRischio2)

        Try
            ' ExecuteNonQuery returns the number of rows affected. Assigning it to a Boolean turns
            ' any nonzero count into True, so one inserted row shows the success message, and zero
            ' rows shows nothing.
            recordadded = (cmd2.ExecuteNonQuery)
            If recordadded = True Then
                MsgBox("Inserimento effettuato con successo")
                cn2.Close()
            End If
        Catch ex As Exception
            ' Every exception ends up here with the same generic message, and the exception
            ' details are not shown.
            MsgBox("Errore: ")
            cn2.Close()
        End Try

        ' Closing an OleDbConnection that is already closed has no effect, so cn2 ends up closed
        ' on every path through the Try.
        cn2.Close()
    End Sub
End Class
