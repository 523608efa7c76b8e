' Shows the furnishing and goods detail rows of the record whose id is held in IdRecordCorr, and
' lets the user delete one. On load the table adapter fills the whole qryRecordsDettaglio table
' and the binding source narrows the grid with a filter. Deletion bypasses the dataset: the id
' comes from the grid's first column and a parameterized DELETE runs on its own OleDb connection.
' The table is then refilled, and CalcoloDensCarInc and CalcoloDensCarIncArea are called.
Public Class VisualizzaArredoMerci
    Dim ra As Integer
    Private Sub VisualizzaArredoMerci_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.QryRecordsDettaglioTableAdapter.Fill(Me.AlleTecDataSet1.qryRecordsDettaglio)
        Try
            ' The filter is a DataView expression over the rows already loaded; if setting it
            ' throws, the empty filter in the Catch leaves every row visible.
            QryRecordsDettaglioBindingSource.Filter = "tblRecords_idRecord = " & IdRecordCorr
        Catch ex As Exception
            QryRecordsDettaglioBindingSource.Filter = ""
        End Try

    End Sub

    Sub CancellaRecord()


        Dim colNum As Integer
        Dim rowNum As Integer

        If Me.DataGridView1.CurrentCell Is Nothing Then
            MsgBox("Seleziona il record da cancellare")
            Exit Sub
        End If
        colNum = Me.DataGridView1.CurrentCell.ColumnIndex
        rowNum = Me.DataGridView1.CurrentCell.RowIndex

        Dim SelIdDettagli As String 'contiene id della riga correntemente selezionata la stringa viene utilizzata per eliminare le righe selezionate che hanno nel proprio id.dettaglio il valore di idSelezionato

        ' Column 0 is the narrow idDettaglio column, so the row's detail id is read whichever cell
        ' of the row is current.
        SelIdDettagli = DataGridView1.Item(0, rowNum).Value

        Connessione() 'connette il db

        Dim connection As New System.Data.OleDb.OleDbConnection(ConnString) 'Creo la connessione al db
        connection.Open() 'apro la connessione al db

        Try
            If IsDBNull(SelIdDettagli) = True Then
                MsgBox("Seleziona il record da cancellare")
            Else

            Dim strSqlDeleteDettagli As String = "Delete * FROM(tblDettaglio)WHERE(idDettaglio)=?"

                Dim MsgTxt = "Confermi l'eliminazione del record ?"
                ' DefaultButton2 makes No the default, so pressing Enter does not delete.
                Dim style = MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2
                Dim title = "Cancellazione Item"
                Dim response As MsgBoxResult = MsgBox(MsgTxt, style, title)
                Dim cmd As New System.Data.OleDb.OleDbCommand(strSqlDeleteDettagli, connection)
                cmd.Parameters.AddWithValue("?", SelIdDettagli)
                Dim valore As Boolean
                If response = MsgBoxResult.Yes Then
                    ' ExecuteNonQuery returns the count of deleted rows, which converts to Boolean: 1
                    ' gives True, while 0 gives False and skips the message, refill and recalculation.
                    valore = cmd.ExecuteNonQuery 'cancella il record

                    If valore = True Then
                        MsgBox("Item cancellato con successo")

                        ' The filter set at load stays on the binding source, so the refilled grid
                        ' still shows only the current record's rows.
                        Me.QryRecordsDettaglioTableAdapter.Fill(Me.AlleTecDataSet1.qryRecordsDettaglio)

                        CalcoloDensCarInc()
                        CalcoloDensCarIncArea()
                    End If
                End If
            End If
        Finally
            connection.Close()
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        CancellaRecord() 'canc record


    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Nota la sintassi per estrarre il valore della singola cella


        Dim intColumn As Integer
        Dim intRow As Integer
        Dim obj As Object
        intColumn = Me.DataGridView1.CurrentCell.ColumnIndex
        intRow = Me.DataGridView1.CurrentCell.RowIndex
        obj = Me.DataGridView1.Item(intColumn, intRow).Value


    End Sub
End Class
