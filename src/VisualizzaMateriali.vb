' Shows the material rows of one record and deletes a chosen row on request. On load, the table
' adapter fills the whole query table and the binding source narrows it to IdRecordCorr. The
' delete button reads the detail id from the current row, asks for confirmation and runs a
' parameterised DELETE on its own OleDb connection, then refills the table and calls both density
' calculations.
Public Class VisualizzaMateriali
    Private Sub VisualizzaMateriali_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.QryRecordsDettaglio2TableAdapter.Fill(Me.AlleTecDataSet2.qryRecordsDettaglio2)
        Try
            ' If setting the filter throws, the catch clears it, so the grid shows every filled
            ' row rather than none.
            Me.QryRecordsDettaglio2BindingSource.Filter = "tblRecords_idRecord = " & IdRecordCorr

        Catch ex As Exception
            Me.QryRecordsDettaglio2BindingSource.Filter = ""

        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        CancellaRecord()
    End Sub
    Sub CancellaRecord()
        Dim RowIndex As Integer
        Dim ColumnIndex As Integer
        Dim idDaCancellare As String
        Dim StringaCancellazione As String
        Dim MyConnection As OleDb.OleDbConnection

        If DataGridView1.CurrentCell Is Nothing Then
            MsgBox("Seleziona il record da cancellare")
            Exit Sub
        End If
        ColumnIndex = DataGridView1.CurrentCell.ColumnIndex
        RowIndex = DataGridView1.CurrentCell.RowIndex
        ' Column index 0 is the first column added to the grid, which is bound to
        ' tblRecordsDettaglio_idDettaglio; it is a collection index, so columns the user reorders
        ' on screen do not change it.
        idDaCancellare = DataGridView1(0, RowIndex).Value
        Connessione()
        MyConnection = New System.Data.OleDb.OleDbConnection(ConnString)
        MyConnection.Open()

        Try
            If IsDBNull(idDaCancellare) Then
                MsgBox("Seleziona il record da cancellare")

            Else
                StringaCancellazione = "Delete * FROM" & "(" & "tblDettaglio" & ")" &
                                       "WHERE" & "(" & "idDettaglio" & ")" & "=" &
                                       "?"

                Dim Messaggio As String
                Dim MyStile As MsgBoxStyle
                Dim MyTitolo As String
                Dim MieRisposte As MsgBoxResult
                Messaggio = "Confermi l'eliminazione del record ?"
                ' vbDefaultButton2 makes No the default button, so pressing Enter does not delete.
                MyStile = vbCritical + vbYesNo + vbDefaultButton2
                MyTitolo = "Cancellazione Item"
                MieRisposte = MsgBox(Messaggio, MyStile, MyTitolo)
                If MieRisposte = vbYes Then
                    Dim MyCommand As New OleDb.OleDbCommand(StringaCancellazione, MyConnection)
                    ' OleDb parameters are matched by position, so this value fills the single ? in
                    ' the statement.
                    MyCommand.Parameters.AddWithValue("?", idDaCancellare)
                    ' The affected-row count converts to Boolean: 1 deleted row gives True, while 0
                    ' gives False and nothing further happens.
                    Dim esito As Boolean = MyCommand.ExecuteNonQuery

                    If esito = True Then
                        MsgBox("Item cancellato con successo")
                        ' ClearBeforeFill empties the table before the refill, and the binding source
                        ' keeps its filter, so the grid again shows only the current record's rows.
                        QryRecordsDettaglio2TableAdapter.Fill(Me.AlleTecDataSet2.qryRecordsDettaglio2)
                        CalcoloDensCarInc()
                        CalcoloDensCarIncArea()
                    End If
                End If
            End If
        Finally
            MyConnection.Close()
        End Try
    End Sub

    Private Sub QryRecordsDettaglio2BindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
