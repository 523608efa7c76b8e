' Loads the current record's material rows and project details from the database when the form
' opens, fills its labels from shared fire-load figures and computes the total fire load shown at
' the bottom. The material and project datasets filled in Load are later read by the PrintPage
' handler. That handler draws up to 38 material rows per page, puts the firm details and a page
' number on every page, and adds the place, date and signature on the page where the list ends.
' The counters i and pagina carry the position from one page to the next and are reset in
' BeginPrint, so the datasets must be filled before any printing starts.

' Defines the print-preview window that shows a material's fire-risk class working for review and
' printing. It holds the labels and buttons that present the working, a PrintDocument with its
' three dialogs, and the database objects that feed the window. The labels carry no logic here.
' The constructor only runs InitializeComponent, and Dispose releases the components container
' before handing off to the base Form. The public SQL strings, OleDb adapters, DataSets and
' BindingSources are shared state that callers or other members set and read; the adapters start
' as Nothing, so one must be assigned before any Fill.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnteprimaStampaMateriali
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt7 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt6 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt5 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt4 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt3 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt1 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblFattProt2 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both query strings are public and start as Nothing. They have no effect until passed to an
    ''' OleDbDataAdapter or command, so a caller must set them before the matching data is loaded.
    ''' </summary>
    Public sqlMateriale As String
    Public sqlDatiProg As String
    '-----------------------------------------
    Public dtsMateriale As New DataSet
    Public dtsDatiProg As New DataSet
    ''' <summary>
    ''' The adapters are declared without New, so they hold Nothing until assigned. Calling Fill on
    ''' one before that raises a NullReferenceException, and the adapter's connection and command
    ''' have to come from whoever assigns it.
    ''' </summary>
    Public dtpMateriale As OleDbDataAdapter
    Public dtpDatiProg As OleDbDataAdapter
    '-----------------------------------------
    Public bdsMateriale As New BindingSource
    Public bdsDatiProg As New BindingSource
    Public i As Integer
    ''' <summary>
    ''' pagina is public, starts at 0 and lives as long as the form. A value left in it by one print
    ''' or preview carries into the next unless something resets it.
    ''' </summary>
    Public pagina As Integer

    ''' <summary>
    ''' Nothing in the constructor loads data, sets the SQL strings or assigns the adapters. The
    ''' caller has to do that after New returns and before the form needs the data.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' Form still releases its window handle and child controls.
        Try
            ' disposing is False on the finalizer path, where other managed objects may already be
            ' finalized, so the container is touched only on an explicit Dispose. components can
            ' also be Nothing, which the second test guards against.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call gets the same flag, so Form applies the same explicit-versus-finalizer
            ' rule to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub



    Public WithEvents Label19 As System.Windows.Forms.Label

    Private Sub AnteprimaStampaMateriali_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connessione runs before ConnString is read, so the connection is built only after that
        ' call.
        Connessione()
        Dim ConnMateriale As OleDbConnection = New OleDbConnection(ConnString)
        ' Apertura della connessione
        ConnMateriale.Open()
        'query che contiene TIPO DI MATERIALE, VALORE IN MJ X KG, QTà IN KG, FATTOREPSI 
        sqlMateriale = "SELECT Materiale,ValorePerKg, QtaMat, FattorePsi, FattoreM FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ?"

        ' DataSet
        dtsMateriale = New DataSet("qryRecordsDettaglio")
        ' Both adapters share the one open connection, which is closed only after both Fill calls
        ' have run.
        dtpMateriale = New OleDbDataAdapter(sqlMateriale, ConnMateriale)
        ' OleDb binds parameters by position, not by name, so the single "?" in the query takes
        ' IdRecordCorr.
        dtpMateriale.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)
        ' Nome della tabella nel dataset
        dtpMateriale.Fill(dtsMateriale, "qryRecordsDettaglio")

        ' BindingSource
        bdsMateriale = New BindingSource()
        'dataSource contiene i dati che vengono mappati dalla BindingSource
        bdsMateriale.DataSource = dtsMateriale
        'identifica il nostro recordset
        bdsMateriale.DataMember = "qryRecordsDettaglio"

        'query che contiene Nome progetto,Nome città, data progetto, nome prof. e studio 
        sqlDatiProg = "SELECT NomeProgetto,Citta,DataProgetto,Professionista,Anagrafica FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ?"

        ' DataSet
        dtsDatiProg = New DataSet("qryRecordsDettaglio")
        dtpDatiProg = New OleDbDataAdapter(sqlDatiProg, ConnMateriale)
        dtpDatiProg.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)
        ' Nome della tabella nel dataset
        dtpDatiProg.Fill(dtsDatiProg, "qryRecordsDettaglio")

        ' BindingSource
        bdsDatiProg = New BindingSource()
        'dataSource contiene i dati che vengono mappati dalla BindingSource
        bdsDatiProg.DataSource = dtsDatiProg
        'identifica il nostro recordset
        bdsDatiProg.DataMember = "qryRecordsDettaglio"

        'chiudiamo la connessione
        ConnMateriale.Close()

        ' From here on the labels only copy or format shared values computed elsewhere; nothing on
        ' this form changes them.
        lblArea.Text = Area
        lblSuperficie.Text = Superficie
        lblClasseRischio2.Text = ClasseRischio2
        lblDescrClasseRischio2.Text = DescrClasseRischio2

        ' "#,##0.00" adds thousands grouping and always two decimals, using the current culture's
        ' separators; for example 1234.5 is shown as 1,234.50 under an English culture.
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

        ' The same wood fire-load density feeds two labels, one in its own section and one in the
        ' summary formula.
        lblLegno.Text = Format(DensCarIncLegno, "#,##0.00")
        txtValoreQfLegno.Text = Format(DensCarIncLegno, "#,##0.00")

        ' The same fire-load density feeds two labels, one in its own section and one in the
        ' summary formula.
        Valoreqf.Text = Format(DensCarInc, "#,##0.00")
        Valoreqf1.Text = Format(DensCarInc, "#,##0.00")

        txtdq2.Text = Format(FattDim, "#,##0.00")
        dq2.Text = Format(FattUtilizzo, "#,##0.00")
        txtFattProt.Text = Format(TotFattProt, "#,##0.00")

        ' Int floors the combined density to a whole number before the factors are applied. For
        ' example, 412.7 + 35.6 = 448.3 becomes 448, and 448 × 1.0 × 0.8 × 1.2 gives 430.08.
        TotCaricoIncendio = Int(DensCarInc + DensCarIncLegno) * TotFattProt * FattDim * FattUtilizzo
        txtTotFormula.Text = Format(TotCaricoIncendio, "#,##0.00")
        lblClasse.Text = Classe
    End Sub

    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        ' After closing the form, Fine is called and then the shared Conn is closed, in that
        ' order.
        Me.Close()
        Fine()
        Conn.Close()

    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        ' TotaleFormula is made visible before this form closes.
        TotaleFormula.Visible = True
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Progressiv_bar.Show()
    End Sub

    Private Sub lblTipologia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        End If

    End Sub
    Private c As Integer
    Private d As Double

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resetting here makes every print or preview run start again at row 0 and page 1.
        pagina = 0
        i = 0

    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim linea As Boolean
        Dim fTitolo As New Font("Swis721 BlkEx BT", 12)
        Dim fIntestazione As New Font("Swis721 LtEx BT", 12, FontStyle.Bold)
        Dim fColonne As New Font("Swis721 LtEx BT", 12, FontStyle.Underline)
        Dim arial1 As New Font("Arial", 10)
        Dim fSottotitolo As New Font("Brush Script MT", 18, FontStyle.Italic)
        Dim fProgetto As New Font("Bell MT", 10, FontStyle.Bold)
        Dim fPiede As New Font("Bell MT", 10, FontStyle.Regular)
        Dim fFirma As New Font("Bell MT", 12, FontStyle.Bold)
        Dim somma As Double
        Dim n As String
        ' Rows start at y = 200, below the title, the project line and the list heading. Because y
        ' is an Integer, each font height added to it is rounded.
        Dim y As Integer = 200
        e.Graphics.DrawString("Classificazione di resistenza al fuoco delle costruzioni", fTitolo, Brushes.Black, 80, 40) 'stampa il testo
        e.Graphics.DrawString("norme tecniche di prevenzione incendi", fSottotitolo, Brushes.Black, 300, 60)

        e.Graphics.DrawString("Progetto: ", arial1, Brushes.Black, 30, 98) 'stampa il testo
        e.Graphics.DrawLine(Pens.Black, 30, 115, 780, 115) '  disegna la linea

        ' The project name is read from column 0 of the first row of the project dataset, the
        ' same row used for every footer field.
        n = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(0)
        e.Graphics.DrawString(n, fProgetto, Brushes.Black, 100, 98)

        e.Graphics.DrawString("Elenco di materiali inseriti nella sommatoria", fIntestazione, Brushes.Black, 200, 130)

        ' linea starts False on each page, so the column headings are drawn once, above the first
        ' material row of that page.
        linea = False
        ' The upper bound is evaluated once, when the loop starts, so each page has 38 slots. When
        ' the loop ends, i is one past the bound: page 1 covers rows 0 to 37 and page 2 starts at
        ' row 38.
        For i = i To (i + 37)
            If i < bdsMateriale.Count Then
                If linea = False Then
                    e.Graphics.DrawString("Tipo di materiale", fColonne, Brushes.Black, 50, y)

                    ' ***************************************************************
                    e.Graphics.DrawString("[MJ/Kg]", fColonne, Brushes.Black, 500, y)
                    '**************************************************************
                    e.Graphics.DrawString("Qtà [Kg]", fColonne, Brushes.Black, 650, y)


                    e.Graphics.DrawString("Y", fColonne, Brushes.Black, 660, y)
                    e.Graphics.DrawString("m", fColonne, Brushes.Black, 670, y)

                    linea = True
                    ' Each heading and each material row moves y down by two line heights.
                    y += arial1.GetHeight
                    y += arial1.GetHeight
                End If
                ' Columns 0, 1 and 2 are the material name, the value per kg and the quantity,
                ' printed at x = 50, 530 and 660.
                n = dtsMateriale.Tables("qryRecordsDettaglio").Rows(i).Item(0)
                e.Graphics.DrawString(n, arial1, Brushes.Black, 50, y)
                n = dtsMateriale.Tables("qryRecordsDettaglio").Rows(i).Item(1)
                e.Graphics.DrawString(n, arial1, Brushes.Black, 530, y)
                n = dtsMateriale.Tables("qryRecordsDettaglio").Rows(i).Item(2)
                e.Graphics.DrawString(n, arial1, Brushes.Black, 660, y)
                ' The quantity text is added to somma as a number; somma is added to d at the end
                ' of the page.
                somma = somma + n

                y += arial1.GetHeight
                y += arial1.GetHeight

                ' While rows are still being drawn, another page is requested. If all 38 slots on
                ' this page are filled, that request stands and the next call continues from i.
                e.HasMorePages = True
                c = i + 1
            Else        '************************************************
                '************************************************'
                y += arial1.GetHeight
                y += arial1.GetHeight

                e.HasMorePages = True

                Dim pag As Boolean = False

                ' Once i passes the last row, the page is marked as the final one. Any later pass
                ' of the loop on this page does the same.
                e.HasMorePages = False

                If pag = False Then

                    ' City and date are drawn at the bottom left. The comma sits just after the
                    ' measured width of the city name, and the date follows 15 pixels further
                    ' right.
                    n = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(1)
                    e.Graphics.DrawString(n, arial1, Brushes.Black, 50, 1050)
                    Dim awidth2 As Integer = TextRenderer.MeasureText(n, arial1).Width
                    e.Graphics.DrawString(",", arial1, Brushes.Black, awidth2 + 45, 1050)
                    n = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(2)
                    e.Graphics.DrawString(n, arial1, Brushes.Black, awidth2 + 60, 1050)

                    'utilizzo width per calcolarmi centro testo
                    e.Graphics.DrawString("Il professionista", arial1, Brushes.Black, 600, 1025)    'stampa il testo
                    Dim awidth As Integer = TextRenderer.MeasureText("il professionista", arial1).Width
                    Dim amp As Double
                    n = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(3)
                    Dim awidth1 As Integer = TextRenderer.MeasureText(n, fFirma).Width

                    ' amp is half the width difference, so the name shares its centre with the
                    ' label drawn at x = 600. For example, a label 100 wide and a name 160 wide
                    ' give amp = 30, so the name is drawn at 570, and both are centred on 650.
                    amp = awidth1 / 2 - awidth / 2
                    e.Graphics.DrawString(n, fFirma, Brushes.Black, 600 - amp, 1050)

                    pag = True

                End If
            End If
        Next

        ' A rule and the firm details from column 4 are drawn on every page, whether or not the
        ' list has ended.
        e.Graphics.DrawLine(Pens.Black, 20, 1090, 800, 1090)

        n = dtsDatiProg.Tables("qryRecordsDettaglio").Rows(0).Item(4)
        e.Graphics.DrawString(n, fPiede, Brushes.Black, 20, 1090)

        ' Each page increments pagina before printing it, so numbering starts at 1 after the reset
        ' in BeginPrint.
        pagina = pagina + 1
        e.Graphics.DrawString("Pagina " & pagina, fPiede, Brushes.Black, 730, 1120)    'stampa il testo
        d = d + somma
    End Sub

    Private Sub cmdStampaDettaglio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampaDettaglio.Click
        ' The preview opens only when the print dialog is confirmed with OK. It renders
        ' PrintDocument1, which raises BeginPrint and then one PrintPage per page.
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub


End Class
