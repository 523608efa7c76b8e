' Loads the product table into a DataSet at startup, shows it in the grid through a BindingSource,
' and prints the same rows through PrintDocument1. Page setup, direct print and preview all use
' that one document. Between PrintPage calls, the row cursor i, the page counter pagina and two
' Static totals carry state, so BeginPrint must reset the cursor and the counter before each job.
Public Class Form1
    ''' <summary>
    ''' Row cursor shared across PrintPage calls; it holds the index of the next row to print.
    ''' </summary>
    Public i As Integer
    ''' <summary>
    ''' Pages printed so far in the current job; zero marks the first page.
    ''' </summary>
    Public pagina As Integer
    Public sql As String
    Public dts As New DataSet
    Public dtp As OleDb.OleDbDataAdapter
    Public bds As New BindingSource

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Connessione()
        Dim cn As New OleDb.OleDbConnection(ConnString)
        cn.Open()

        'esempio di comando sql 
        sql = "SELECT * FROM Products ORDER BY ProductName"

        dts = New DataSet("Products")

        ' adattatore = dtp EXEC FILL
        dtp = New OleDb.OleDbDataAdapter(sql, cn)

        ' Fills the "Products" table that PrintPage reads by name and by column positions 0 to 3.
        dtp.Fill(dts, "Products")

        bds = New BindingSource
        bds.DataSource = dts
        bds.DataMember = "Products"
        ' The grid and bds.Count see the same table, so the printout lists the same rows as the
        ' grid.
        DataGridView1.DataSource = bds

        cn.Close()
    End Sub

    Private Sub Impostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Impostazioni.Click
        PageSetupDialog1.Document = Me.PrintDocument1
        If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The stored settings apply to later previews and prints of the same document.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        End If
    End Sub

    Private Sub Stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stampa.Click

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub
    Private Sub Anteprima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Anteprima.Click
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The preview renders by raising the same BeginPrint and PrintPage events as a real
            ' print.
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub


    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintEventArgs) _
    Handles PrintDocument1.BeginPrint
        ' Without this reset, a second print or a print after preview would start past the last
        ' row.
        pagina = 0
        i = 0
    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'dichiarazione font
        Dim Titolo As New Font("Arial Black", 18)
        Dim F_18_n As New Font("Arial", 18, FontStyle.Bold)
        Dim F_12_n As New Font("Arial", 12, FontStyle.Bold)
        Dim F_12 As New Font("Arial", 12)
        Dim valorepagina As Double
        ' Static keeps these values between pages; Subtotale1 holds the total of all earlier
        ' pages.
        Static Subtotale1 As Double
        Static SubTotale As Double
        Dim appo As String
        ' Posizione verticale della prima riga
        Dim Pt_Y As Integer = 340

        ' Posizioni orizzontali delle varie colonne
        Dim Col1 As Integer = 50
        Dim Col2 As Integer = 150
        Dim Col3 As Integer = 500
        Dim Col4 As Integer = 650

        If pagina = 0 Then
            Subtotale1 = 0
        End If

        ' Intestazione
        e.Graphics.DrawString("NORTHWIND TRADERS", _
            Titolo, Brushes.Black, 250, Col1 + 50)
        ' Column positions double as y coordinates here: the header line sits at 150 + 70 = 220.
        e.Graphics.DrawLine(Pens.Red, _
            Col1, Col2 + 70, Col3 + 250, Col2 + 70)
        e.Graphics.DrawString("ELENCO LISTINO VENDITA", _
            F_18_n, Brushes.Black, Col1, 250)

        ' Intestazione campi  - c
        e.Graphics.DrawString("Cod.", F_12_n, Brushes.Black, Col1, 300)
        e.Graphics.DrawString("Articolo", F_12_n, Brushes.Black, Col2, 300)
        e.Graphics.DrawString("Quantità", F_12_n, Brushes.Black, Col3, 300)
        e.Graphics.DrawString("Prezzo", F_12_n, Brushes.Black, Col4, 300)


        ' Dettaglio
        For i = i To i + 24
            ' The loop bound i + 24 is fixed on entry, so each page covers 25 indexes; with 77
            ' rows the pages cover 0-24, 25-49, 50-74 and 75-99.
            If i < bds.Count Then
                appo = dts.Tables("Products").Rows(i).Item(0)
                'PadLeft assegna spazi a sx applicando lunghezza massima
                e.Graphics.DrawString(appo.PadLeft(5), F_12, Brushes.Black, Col1, Pt_Y)
                appo = dts.Tables("Products").Rows(i).Item(1)
                e.Graphics.DrawString(appo, F_12, Brushes.Black, Col2, Pt_Y)
                appo = dts.Tables("Products").Rows(i).Item(2)
                e.Graphics.DrawString(appo.PadLeft(10), F_12, Brushes.Black, Col3, Pt_Y)
                appo = dts.Tables("Products").Rows(i).Item(3)
                ' The price in column 3 is converted implicitly to Double and added to the page
                ' value.
                valorepagina = valorepagina + appo
                e.Graphics.DrawString(appo.PadLeft(11), F_12, Brushes.Black, Col4, Pt_Y)
                Pt_Y = Pt_Y + F_12.GetHeight
                ' The flag from the last iteration decides whether another page follows: it does
                ' only if a real row follows the page's last index.
                e.HasMorePages = i + 1 < bds.Count
            Else
                e.HasMorePages = False
            End If
        Next
        ' After the loop, i is one past the page's last index; with 77 rows the last page ends
        ' with i = 100 >= 77, so the grand total is drawn under the rows.
        If i >= bds.Count Then
            e.Graphics.DrawLine(Pens.Black, Col4, Pt_Y + 10, Col4 + 70, Pt_Y + 10)
            e.Graphics.DrawString("TOTALE ", _
                F_12_n, Brushes.Black, 580, Pt_Y + 20)
            SubTotale = Subtotale1 + valorepagina
            e.Graphics.DrawString(SubTotale, _
                F_12_n, Brushes.Black, Col4, Pt_Y + 20)

        End If

        ' Piede di pagina
        e.Graphics.DrawLine(Pens.Red, Col1, _
                    Col2 + 680, Col3 + 250, Col2 + 680)
        ' The counter is incremented before drawing, so the first page reads "Pagina 1".
        pagina = pagina + 1

        e.Graphics.DrawString("Pagina " & pagina, _
                    F_18_n, Brushes.Black, 600, Col3 + 350)
        e.Graphics.DrawString("Valore della pagina " & valorepagina, _
                    F_18_n, Brushes.Black, Col1, Col3 + 350)
        ' The running total is carried to the next page through the Static variable.
        Subtotale1 = Subtotale1 + valorepagina
        e.Graphics.DrawString("Subtotale " & Subtotale1, _
                F_18_n, Brushes.Black, Col1, Col3 + 400)
        Titolo.Dispose()
        F_18_n.Dispose()
        F_12_n.Dispose()
        F_12.Dispose()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub PrintPreviewDialog1_Load(sender As System.Object, e As System.EventArgs) Handles PrintPreviewDialog1.Load

    End Sub

End Class
