' Loads the current record's furniture rows, stored-goods rows and project data from
' qryRecordsDettaglio into three separate DataSets, then copies shared calculation values into the
' form's labels and works out the total fire load. Printing runs through PrintDocument1: the print
' button shows the print dialog and then the preview, BeginPrint resets the shared counters i and
' pagina, and each PrintPage call continues from where i stopped on the previous page. The page
' handler treats furniture and goods as one running index, using J to shift into the goods table,
' and reads the project header and footer from the first row of the project-data table.

' Declares the state of a Windows Forms print-preview form: a constructor that builds the
' controls, a Dispose override that releases the component container, and the labels, buttons,
' printing components and data objects that the form's other members work with. The labels carry
' the captions and computed values, and PrintDocument1, PrintPreviewDialog1 and PrintDialog1
' produce the output. The Arredo, Merce and DatiProg suffixes each group a SQL string, a DataSet,
' an OleDbDataAdapter and a BindingSource. The strings and adapters start as Nothing and must be
' assigned before any fill, while the DataSets and BindingSources exist from construction.
Imports System.Data.OleDb

Imports System.Drawing.Printing
Imports System.Drawing.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnteprimaStampaArredoMerci
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches the form, because every Friend
    ''' WithEvents control field below stays Nothing until it is assigned there, and reading a
    ''' label's Text earlier would throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class is disposed even if releasing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is released only on an explicit
            ' Dispose. It is also skipped when no component needed a container and components
            ' stayed Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Must always run, because it is the base Form that releases the window handle and the
            ' child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents q1 As System.Windows.Forms.Label
    Friend WithEvents q2 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page until the handler sets HasMorePages to False.
    ''' The two dialogs only choose a printer or show the pages, and the actual drawing is done by
    ''' whatever handles that event.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt10 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblLegno As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cmdStampaDettaglio As System.Windows.Forms.Button

    ''' <summary>
    ''' Public and not initialised, so each query text is Nothing until a caller assigns it. It must
    ''' be set before an adapter built on it is used to fill a DataSet.
    ''' </summary>
    Public sqlArredo As String
    Public sqlMerce As String
    Public sqlDatiProg As String

    ''' <summary>
    ''' Created by field initialisers, which run before the constructor body, so these DataSets are
    ''' never Nothing. Filling the same table again without clearing it adds the rows a second time
    ''' unless a primary key lets them merge.
    ''' </summary>
    Public dtsArredo As New DataSet
    Public dtsMerce As New DataSet
    Public dtsDatiProg As New DataSet

    ''' <summary>
    ''' Unlike the DataSets, the adapters are not instantiated. Each stays Nothing until it is
    ''' created, normally from the matching SQL string, and calling Fill on it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Public dtpArredo As OleDbDataAdapter
    Public dtpMerce As OleDbDataAdapter
    Public dtpDatiProg As OleDbDataAdapter

    ''' <summary>
    ''' Each BindingSource starts empty and exposes no rows until its DataSource, and usually its
    ''' DataMember, points at a table. Its Position and Current then track one row that bound
    ''' controls follow.
    ''' </summary>
    Public bdsArredo As New BindingSource
    Public bdsMerce As New BindingSource
    Public bdsDatiProg As New BindingSource

    Public i As Integer
    ''' <summary>
    ''' An Integer field starts at 0 and keeps its value for as long as the form instance lives. Any
    ''' count kept in it across print runs carries over unless it is reset before each run.
    ''' </summary>
    Public pagina As Integer



    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents lblAreaProtetta As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents lblLegnoCar As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label

    Private Sub AnteprimaStampaArredoMerci_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'text box popolate da query appena effettuata

        ''''''''''''''''''''''

        Connessione()
        ' All three adapters share this one open connection; Fill leaves an already open
        ' connection open, so the single Close after the third Fill is what closes it.
        Dim conn As New OleDbConnection(ConnString)
        conn.Open()

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '''''''''''''''''''
        'arredo
        ''''''''''''''''''''''''''''''
        sqlArredo = "SELECT Arredo,ValorePerPezzo, QtaArredo FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ? AND tblDettaglio.Arredo<>''" 'guarda nel database e in qryRecords svolgi F(prendimi dal database il source)
        dtsArredo = New DataSet("qryRecordsDettaglio") 'creo oggetto dtsfiglio come derivato del dataset che ho creato nel form
        dtpArredo = New OleDbDataAdapter(sqlArredo, conn) 'determina come al BindingSource qua tutto il resto
        dtpArredo.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)

        ' The table name given here is the one PrintPage uses to read rows by position: column 0
        ' name, 1 value, 2 quantity.
        dtpArredo.Fill(dtsArredo, "qryRecordsDettaglio")
        'creazione bindingSource
        bdsArredo = New BindingSource
        ' PrintPage uses bdsArredo.Count as the number of furniture rows to list.
        bdsArredo.DataSource = dtsArredo
        bdsArredo.DataMember = "qryRecordsDettaglio" 'bersaglio set data
        '''''''''''''''''''''
        'merce
        ''''''''''''''''''''''''''''''
        sqlMerce = "SELECT MaterialeInDeposito,ValorePerM3, QtaMerce,Imballo FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ? AND tblDettaglio.MaterialeInDeposito<>''" 'guarda nel database e in qryRecords svolgi F(prendimi dal database il source)
        dtsMerce = New DataSet("qryRecordsDettaglio") 'creo oggetto dtsfiglio come derivato del dataset che ho creato nel form
        dtpMerce = New OleDbDataAdapter(sqlMerce, conn) 'determina come al BindingSource qua tutto il resto
        dtpMerce.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)

        dtpMerce.Fill(dtsMerce, "qryRecordsDettaglio")
        'creazione bindingSource
        bdsMerce = New BindingSource
        bdsMerce.DataSource = dtsMerce
        bdsMerce.DataMember = "qryRecordsDettaglio" 'bersaglio set data
        ''''''''''''''''''''
        ' Dati progetto
        '''''''''''''''''''''''''
        sqlDatiProg = "SELECT NomeProgetto,Citta,DataProgetto,Professionista,Anagrafica FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ?"
        dtsDatiProg = New DataSet("qryRecordsDettaglio")
        dtpDatiProg = New OleDbDataAdapter(sqlDatiProg, conn)
        dtpDatiProg.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)

        dtpDatiProg.Fill(dtsDatiProg, "qryRecordsDettaglio")
        'creazione bindingSource
        bdsDatiProg = New BindingSource
        bdsDatiProg.DataSource = dtsDatiProg
        bdsDatiProg.DataMember = "qryRecordsDettaglio" 'bersaglio set data
        ''''''''''''''''''''''''''''''
        'Chiudo la connessione
        conn.Close()

        lblArea.Text = Area
        lblSuperficie.Text = Superficie
        lblClasseRischio2.Text = ClasseRischio2
        lblDescrClasseRischio2.Text = DescrClasseRischio2
        ' Each number uses "#,##0.00", so with a comma group separator 1234.5 shows as 1,234.50;
        ' separators follow the current culture.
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
        lblAreaLegno.Text = SuperficieLegno 'Riportare in tutti i campi in cui viene inserita l'area di legno il valore Superficie Legno
        lblVelCarbLegno.Text = FattLigneo
        lblAreaProtetta.Text = SuperficieLegnoProtetto
        lblLegnoCar.Text = SpessoreLegnoCarb
        lblLegno.Text = Format(DensCarIncLegno, "#,##0.00")
        txtValoreQfLegno.Text = Format(DensCarIncLegno, "#,##0.00")
        Valoreqf.Text = Format(DensCarInc, "#,##0.00")
        Valoreqf1.Text = Format(DensCarInc, "#,##0.00")
        txtdq2.Text = Format(FattDim, "#,##0.00")
        dq2.Text = Format(FattUtilizzo, "#,##0.00")
        txtFattProt.Text = Format(TotFattProt, "#,##0.00")
        ' Int floors only the sum of the two densities before the factors multiply: 310.6 + 40.2 =
        ' 350.8 gives 350, and 350 × 0.8 × 1.2 × 1.0 = 336, shown as 336.00.
        TotCaricoIncendio = Int(DensCarInc + DensCarIncLegno) * TotFattProt * FattDim * FattUtilizzo
        txtTotFormula.Text = Format(TotCaricoIncendio, "#,##0.00")
        lblClasse.Text = Classe 'aggiorno classe di rischio

    End Sub

    ''' <summary>
    ''' Runs on every repaint and draws a maroon rule across the form at y = 75, from x = 20 to x =
    ''' 670.
    ''' </summary>
    Private Sub AnteprimaStampaArredoMerci_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'traccio le 2 linee orizzontali
        Dim g As Graphics = Me.CreateGraphics
        'Create a Custom Pen.
        Dim myPen As New Pen(Color.Maroon)
        g.DrawLine(myPen, 20, 75, 670, 75)

    End Sub


    ''' <summary>
    ''' Conn here is not the local conn from the Load handler, which is already closed by then; End
    ''' stops the whole program after Fine and the close.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Fine()
        Conn.Close()
        End
    End Sub

    ''' <summary>
    ''' Makes TotaleFormula visible again before this form closes, so control goes back to that
    ''' screen.
    ''' </summary>
    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        TotaleFormula.Visible = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Progressiv_bar.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'definisco questa parte di apertura connessione, istruzioni mancavano->messaggio erroe
        Connessione()
        Dim conn As New OleDbConnection(ConnString)
        conn.Open()
        ''''''''''''''''''''
        DescrClasseRischio2 = "Aree che presentano un basso rischio di incendio in termini di probabilità di innesco, velocità di propagazione delle fiamme e possibilità di controllo dell'incendio da parte delle squadre di emergenza"
        Dim strSQL As String = "insert into tblRecords (DescrClasseRischio2) values (@c)"
        MsgBox(strSQL)

        Dim cmd As New OleDbCommand(strSQL, conn)
        cmd.Parameters.AddWithValue("@c", DescrClasseRischio2)

        Try
            ' ExecuteNonQuery returns the affected row count, and converting it to Boolean gives
            ' True for 1 and False for 0, so the success message appears only when a row was
            ' inserted.
            Dim record As Boolean = cmd.ExecuteNonQuery
            If record = True Then
                MsgBox("Inserimento effettuato con successo")
                conn.Close()
            End If
        Catch ex As Exception
            MsgBox("Errore: ")
            conn.Close()
        End Try
        ' Closing an already closed OleDbConnection does nothing, so the repeated Close calls on
        ' the success and error paths do not throw.
        conn.Close()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (PrintDialog1.ShowDialog = DialogResult.OK) Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Resets the page counter and the shared row index, so each print or preview run starts at
    ''' page 1 and at the first furniture row.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        pagina = 0 : i = 0
    End Sub

    ''' <summary>
    ''' Each call draws the header, then steps through up to 38 consecutive indexes of i: furniture
    ''' rows first, then goods rows, then the closing block. It leaves i where the next page must
    ''' resume.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim fDett1 As Font = New Font("Swis721 BlkEx BT", 12) 'definizione stile per intestazione
        Dim fDett2 As Font = New Font("Swis721 LtEx BT", 12, FontStyle.Bold) 'definizione stile per etichette
        Dim fDett As Font = New Font("Swis721 LtEx BT", 12, FontStyle.Underline) 'definizione stile sottolineato etichette
        Dim fDett3 As Font = New Font("Arial", 10)
        Dim fDett4 As Font = New Font("Brush Script MT", 18, FontStyle.Italic)
        Dim fDett5 As Font = New Font("Bell MT", 10, FontStyle.Bold)
        Dim fDett7 As Font = New Font("Bell MT", 10, FontStyle.Regular)
        Dim Fdett8 As Font = New Font("Bell MT", 12, FontStyle.Bold)
        ' IntestazioneArredo and IntestazioneMerce record whether the furniture or goods column
        ' headings are on this page yet, so headings repeat on every page where a section appears.
        ' Chiusura keeps the place/date and signature block to one drawing per page.
        Dim IntestazioneArredo, IntestazioneMerce, Chiusura As Boolean
        ' A per-page subtotal, added to SommaMerceArredo at the end of the page.
        Dim TotMerceArredo As Double
        Dim sData As String
        Dim Ypos As Integer = 200
        e.Graphics.DrawString("Classificazione di resistenza al fuoco delle costruzioni", fDett1, Brushes.Black, 80, 40)
        e.Graphics.DrawString("norme tecniche di prevenzione incendi", fDett4, Brushes.Black, 300, 60)

        e.Graphics.DrawString("Progetto: ", fDett3, Brushes.Black, 30, 98)
        e.Graphics.DrawLine(Pens.Black, 30, 115, 780, 115)
        sData = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(0)
        e.Graphics.DrawString(sData, fDett5, Brushes.Black, 100, 98)
        e.Graphics.DrawString("Elenco di arredi e/o merci in deposito inseriti nella sommatoria", fDett2, Brushes.Black, 120, 130)

        IntestazioneMerce = False : IntestazioneArredo = False
        ' The bounds are fixed on entry, so the loop covers i through i+37 and leaves i 38 higher.
        ' With 50 furniture and 10 goods rows, page 1 lists furniture 0–37; page 2 lists furniture
        ' 38–49, goods 0–9, and reaches the closing branch at index 60.
        For i = i To i + 37
            If i < bdsArredo.Count Then
                If IntestazioneArredo = False Then
                    e.Graphics.DrawString("Arredo", fDett, Brushes.Black, 50, Ypos)
                    e.Graphics.DrawString("[MJ/pezzo]", fDett, Brushes.Black, 500, Ypos)
                    e.Graphics.DrawString("Qtà", fDett, Brushes.Black, 650, Ypos)
                    IntestazioneArredo = True : Ypos += fDett3.GetHeight() : Ypos += fDett3.GetHeight()
                End If

                sData = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(0)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 50, Ypos)
                sData = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(1)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 530, Ypos)
                sData = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(2)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 660, Ypos)
                ' sData last held column 2, so the quantity string is converted to Double and
                ' added; quantities 3 and 2 give 5.
                TotMerceArredo += sData
                Ypos += fDett3.GetHeight() : Ypos += fDett3.GetHeight()
                ' After the last furniture row, J equals bdsArredo.Count, so the goods branch
                ' reads goods row i − J; with 12 furniture rows, i = 12 reads goods row 0.
                e.HasMorePages = True : J = i + 1
            ElseIf i < bdsMerce.Count + J Then
                If IntestazioneMerce = False Then
                    ' Two blank line heights separate the goods heading from any furniture already
                    ' listed on the same page.
                    Ypos += fDett3.GetHeight() : Ypos += fDett3.GetHeight()
                    e.Graphics.DrawString("Merci in deposito", fDett, Brushes.Black, 50, Ypos)
                    e.Graphics.DrawString("[MJ/m3]", fDett, Brushes.Black, 500, Ypos)
                    e.Graphics.DrawString("Qtà", fDett, Brushes.Black, 650, Ypos)
                    e.Graphics.DrawString("Imballo", fDett, Brushes.Black, 700, Ypos)
                    IntestazioneMerce = True : Ypos += fDett3.GetHeight() : Ypos += fDett3.GetHeight()
                End If
                sData = dtsMerce.Tables("qryRecordsDettaglio").Rows(i - J).Item(0)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 50, Ypos)
                sData = dtsMerce.Tables("qryRecordsDettaglio").Rows(i - J).Item(1)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 530, Ypos)
                sData = dtsMerce.Tables("qryRecordsDettaglio").Rows(i - J).Item(2)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 660, Ypos)
                sData = dtsMerce.Tables("qryRecordsDettaglio").Rows(i - J).Item(3)
                e.Graphics.DrawString(sData, fDett3, Brushes.Black, 720, Ypos)
                ' sData last held column 3, Imballo, so that value is what gets added here.
                TotMerceArredo += sData
                Ypos += fDett3.GetHeight() : Ypos += fDett3.GetHeight()
                e.HasMorePages = True : Chiusura = False
            Else : e.HasMorePages = False
                If Chiusura = False Then
                    sData = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(1)
                    e.Graphics.DrawString(sData, fDett3, Brushes.Black, 50, 1050)
                    Dim Lenght1 As Integer = TextRenderer.MeasureText(sData, fDett3).Width
                    ' The city starts at x = 50, the comma at 45 + its measured width, and the
                    ' date at 60 + that width; a 80-unit-wide city puts the comma at 125 and the
                    ' date at 140.
                    e.Graphics.DrawString(",", fDett3, Brushes.Black, 45 + Lenght1, 1050)
                    sData = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(2)
                    e.Graphics.DrawString(sData, fDett3, Brushes.Black, 60 + Lenght1, 1050)
                    e.Graphics.DrawString("Il professionista", fDett3, Brushes.Black, 600, 1025)
                    Dim Lenght2 As Integer = TextRenderer.MeasureText("il professionista", fDett3).Width
                    sData = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(3)
                    Dim Lenght3 As Integer = TextRenderer.MeasureText(sData, Fdett8).Width
                    ' Centres the name under the "Il professionista" caption drawn at x = 600.
                    ' With a caption 90 wide and a name 150 wide, Delta = 75 − 45 = 30, so the
                    ' name starts at 570 and both centres fall at 645.
                    Dim Delta As Double = Lenght3 / 2 - Lenght2 / 2
                    e.Graphics.DrawString(sData, Fdett8, Brushes.Black, 600 - Delta, 1050)
                    Chiusura = True
                End If
            End If
        Next
        If i > bdsArredo.Count Then 'ha già stampato tutti gli arredi, comincia a stampare le merci
        End If
        ' The footer rule, the footer text and the page number are drawn on every page, whatever
        ' the list branches did.
        e.Graphics.DrawLine(Pens.Black, 20, 1090, 800, 1090)


        sData = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(4)
        e.Graphics.DrawString(sData, fDett7, Brushes.Black, 20, 1090)

        ' pagina counts PrintPage calls since BeginPrint, so the first page prints as "Pagina 1".
        pagina = pagina + 1 ''''''''''''''''''''
        e.Graphics.DrawString("Pagina " & pagina, fDett7, Brushes.Black, 730, 1120)

        ' Each page adds once, so a complete run adds the quantities and Imballo values of every
        ' listed row.
        SommaMerceArredo += TotMerceArredo
    End Sub
    ''' <summary>
    ''' Returns the size TextRenderer measures for the text in the given font.
    ''' </summary>
    Public Shared Function MeasureText(ByVal text As String, ByVal font As Font) As System.Drawing.Size
        Return TextRenderer.MeasureText(text, font)

    End Function

    Private Sub MeasureText1(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Set up variables
        Dim msg As String = "Measure this text"
        Dim fnt As Font = New Font("Arial", 12)
        ' Measure the text
        Dim sz As Size = TextRenderer.MeasureText(msg, fnt)

    End Sub

    ''' <summary>
    ''' Shows in a message box the width TextRenderer measures for a sample string in the heading
    ''' font.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fDett As Font = New Font("Swis721 BlkEx BT", 12)
        Dim msg As String = "Misura questo testo"

        MsgBox(TextRenderer.MeasureText(msg, fDett).Width)

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    ''' <summary>
    ''' The print dialog only gates the preview: on OK, the preview dialog renders PrintDocument1,
    ''' which raises BeginPrint and then PrintPage until HasMorePages is False.
    ''' </summary>
    Private Sub cmdStampaDettaglio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampaDettaglio.Click
        If (PrintDialog1.ShowDialog = DialogResult.OK) Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub


End Class
