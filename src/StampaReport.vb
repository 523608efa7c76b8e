' Loads the furniture and stored-goods rows of one record into two data sets through OleDb
' adapters and binds each to a grid through a binding source. It then prints the furniture list in
' pages. Print progress lives in the fields Pagina and i: BeginPrint resets them before each job,
' and PrintPage advances them, so each page resumes at the row where the previous page stopped.
' Page settings are stored on the shared PrintDocument1, which both preview and direct printing
' run.
Imports System.Drawing.Printing
Imports System.Data.OleDb

Public Class StampaReport

    Public sqlArredo As String
    Public sqlMerce As String
    Public dtsArredo As New DataSet
    Public dtsMerce As New DataSet
    Public dtpArredo As OleDb.OleDbDataAdapter
    Public dtpMerce As OleDb.OleDbDataAdapter
    Public bdsArredo As New BindingSource
    Public bdsMerce As New BindingSource
    Public Pagina As Integer
    Public i As Integer
    Private somma As Double

    Private Sub StampaReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Connessione()

        Dim cn As New OleDb.OleDbConnection(ConnString)
        cn.Open()

        'Comandi SQL per prelevare le info sull'arredo
        sqlArredo = "SELECT Arredo,ValorePerPezzo, QtaArredo FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ? AND tblDettaglio.Arredo<>''"
        dtsArredo = New DataSet("qryRecordsDettaglio")
        dtpArredo = New OleDb.OleDbDataAdapter(sqlArredo, cn)
        ' OleDb parameters are positional, so the "?" name is ignored and the value fills the
        ' single placeholder.
        dtpArredo.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)
        ' Fill creates a table named qryRecordsDettaglio, and PrintPage reads its rows by that
        ' name and by index.
        dtpArredo.Fill(dtsArredo, "qryRecordsDettaglio")
        bdsArredo = New BindingSource()
        bdsArredo.DataSource = dtsArredo
        bdsArredo.DataMember = "qryRecordsDettaglio"
        Me.DataGridView1.DataSource = bdsArredo

        'Comandi SQL per prelevare le info sulla merce
        sqlMerce = "SELECT MaterialeInDeposito,ValorePerM3, QtaMerce,Imballo FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ? AND tblDettaglio.MaterialeInDeposito<>''"
        dtsMerce = New DataSet("qryRecordsDettaglio")
        dtpMerce = New OleDb.OleDbDataAdapter(sqlMerce, cn)
        dtpMerce.SelectCommand.Parameters.AddWithValue("?", IdRecordCorr)
        dtpMerce.Fill(dtsMerce, "qryRecordsDettaglio")
        bdsMerce = New BindingSource()
        bdsMerce.DataSource = dtsMerce
        bdsMerce.DataMember = "qryRecordsDettaglio"
        Me.DataGridView2.DataSource = bdsMerce

        cn.Close()

    End Sub

    Private Sub Impostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Impostazioni.Click
        'apre la finestra impostazioni di pagina
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        If Me.PageSetupDialog1.ShowDialog() = DialogResult.OK Then
            ' Storing the chosen settings as the document defaults makes every later preview and
            ' print use them.
            Me.PrintDocument1.DefaultPageSettings = Me.PageSetupDialog1.PageSettings
        End If
    End Sub

    Private Sub Stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub


    Private Sub Anteprima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anteprima.Click
        If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.PrintPreviewDialog1.Document = Me.PrintDocument1
            ' The preview runs the document, raising BeginPrint and PrintPage, so a later direct
            ' print starts again from the first row.
            Me.PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Without this reset, a second run would start with i past the last row and print only
        ' headers.
        Pagina = 0
        i = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim fn1 As New Font("Swis721 BlkEx BT", 12)
        Dim fn2 As New Font("Swis721 LtEx BT", 12, FontStyle.Regular)
        Dim fn3 As New Font("Arial", 12, FontStyle.Bold)
        Dim fn4 As New Font("Arial", 12)
        Dim totArredo As Double
        Dim righe As String
        Dim pY As Integer = 340

        e.Graphics.DrawString("Classificazione di resistenza al fuoco delle costruzioni", fn1, Brushes.Black, 50, 50)
        e.Graphics.DrawLine(Pens.Red, 50, 150, 750, 150)
        e.Graphics.DrawString("Elenco di arredi e/o merci in deposito inseriti nella sommatoria", fn2, Brushes.Black, 50, 150)

        e.Graphics.DrawString("Arredo", fn3, Brushes.Black, 50, pY - 20)
        e.Graphics.DrawString("[MJ/pezzo]", fn3, Brushes.Black, 500, pY - 20)
        e.Graphics.DrawString("Qtà", fn3, Brushes.Black, 650, pY - 20)

        ' The bounds are evaluated once, so each page covers 25 rows. Page 1 uses rows 0 to 24 and
        ' leaves i at 25, where page 2 starts. HasMorePages ends up with the value from the last
        ' pass, so it stays True only if a row follows row i+24.
        For i = i To i + 24
            If i < bdsArredo.Count Then
                righe = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(0)
                e.Graphics.DrawString(righe, fn4, Brushes.Black, 50, pY)
                righe = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(1)
                e.Graphics.DrawString(righe, fn4, Brushes.Black, 500, pY)
                righe = dtsArredo.Tables("qryRecordsDettaglio").Rows(i).Item(2)
                e.Graphics.DrawString(righe, fn4, Brushes.Black, 650, pY)
                ' The quantity column is converted from text to Double and added, so totArredo is
                ' the page's total quantity.
                totArredo += righe
                ' Each row moves down by one line of the body font, starting at 340, just below
                ' the headers drawn 20 units above.
                pY = pY + fn4.GetHeight
                e.HasMorePages = i + 1 < bdsArredo.Count
            Else
                e.HasMorePages = False
            End If
        Next

        e.Graphics.DrawLine(Pens.Red, 50, 830, 750, 830)
        Pagina = Pagina + 1
        e.Graphics.DrawString("Pagina " & Pagina, fn2, Brushes.Black, 700, 1100)

        ' BeginPrint does not reset somma, so it keeps adding page totals across pages and print
        ' jobs.
        somma = somma + totArredo
        fn1.Dispose()
        fn2.Dispose()
        fn3.Dispose()
        fn4.Dispose()

    End Sub

    Private Sub Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salva.Click
        Me.SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub Stampa_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stampa.Click
        If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub
End Class
