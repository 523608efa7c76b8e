' Lists saved records from tblRecords in a read-only grid and acts on the row of the grid's
' current cell. Loading reads that row's id, name and calculation type into shared variables and
' asks for confirmation. On a Yes it sets the loaded flags and one operation string chosen by the
' type, then calls CaricaForms. Deleting reads the same row, opens its own OLE DB connection and,
' once confirmed, removes the record by id and refills the table. Indietro shows DensitaCarico
' again with Progetto set to "nuovo" and closes this form.
Imports System.Data.OleDb
Public Class CaricaProgetto

    Private Sub CaricaProgetto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblRecordsTableAdapter.GetData()
        ' Fill replaces the rows in DataSet51.tblRecords, since the adapter clears the table
        ' first, and the grid shows them through TblRecordsBindingSource.
        Me.TblRecordsTableAdapter.Fill(Me.DataSet51.tblRecords)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Carica record selezionato
        CaricaRecord()

        ' CaricaRecord sets Progetto to "caricato" only on a Yes answer; on No, the value Progetto
        ' already had decides whether the form stays visible.
        If Progetto = "caricato" Then
            Me.Visible = False
        Else
            Me.Visible = True
        End If
    End Sub
    Sub CaricaRecord()

        Dim x As Integer
        Dim y As Integer

        Dim Stringa1 As String

        Dim Risposta As MsgBoxResult

        ' An empty list has no current cell, and there is nothing to load.
        If Me.DataGridView1.CurrentCell Is Nothing Then Exit Sub
        x = Me.DataGridView1.CurrentCell.ColumnIndex
        y = Me.DataGridView1.CurrentCell.RowIndex
        ' Cells are read by position: 0 is idRecord, 1 NomeProgetto and 4 TipoCalcolo, matching
        ' the grid's column order, so reordering the columns changes what these lines read.
        IdRecordCorr = CType(DataGridView1.Item(0, y).Value, Integer)
        NomeProgetto = CType(DataGridView1.Item(1, y).Value, String)
        TipoCalcolo = CType(DataGridView1.Item(4, y).Value, Integer)

        ProgettoCaricato = False
        'recupera il record selezionato dalla classifica
        Stringa1 = "Hai scelto di caricare il Progetto " + NomeProgetto + " ?"
        ' DefaultButton2 makes No the default, so pressing Enter does not load the project.
        Risposta = MsgBox(Stringa1, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Carica progetto")
        If Risposta = MsgBoxResult.Yes Then

            Me.Visible = False


            Progetto = "caricato"
            ProgettoCaricato = True

            ' Only types 1, 2 and 3 set an operation string; any other value sets none before
            ' CaricaForms runs.
            Select Case TipoCalcolo

                Case 1
                    OperazioneDatiAttivita = "InserimentoAttività"

                Case 2
                    OperazioneDatiArredo = "InserimentoArredo"

                Case 3
                    OperazioneDatiMateriale = "InserimentoMateriale"

            End Select

            CaricaForms()

        Else
            ProgettoCaricato = False

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CancellaRecord()
    End Sub
    Sub CancellaRecord()

        Dim x As Integer
        Dim y As Integer
        Dim Cnn2 As OleDbConnection
        Dim RispostaCancella As MsgBoxResult
        Dim StringaCancella As String

        If Me.DataGridView1.CurrentCell Is Nothing Then
            MsgBox("Seleziona il record da cancellare")
            Exit Sub
        End If
        x = Me.DataGridView1.CurrentCell.ColumnIndex
        y = Me.DataGridView1.CurrentCell.RowIndex

        Dim idRec As String = CType(DataGridView1.Item(0, y).Value, String)
        Dim Descra As String = CType(DataGridView1.Item(1, y).Value, String)

        ' Connessione is called before ConnString is read to build the connection.
        Connessione()
        Cnn2 = New OleDbConnection(ConnString)
        Cnn2.Open()

        If IsDBNull(idRec) Then
            MsgBox("Seleziona il record da cancellare")
            Cnn2.Close()
            Exit Sub
        End If

        ' OLE DB binds the ? placeholder by position, so the parameter name given below has no
        ' effect on the match.
        Dim sql2 As String = "Delete * FROM(tblRecords)WHERE(idRecord)=?"

        StringaCancella = "Confermi l'eliminazione del progetto  '" + Descra + "' ?"
        RispostaCancella = MsgBox(StringaCancella, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Cancellazione Record")

        If RispostaCancella = MsgBoxResult.Yes Then

            Dim intRecordsAffected As Boolean
            Dim cmd As OleDbCommand = New OleDbCommand(sql2, Cnn2)
            cmd.Parameters.AddWithValue("@idRecord", CInt(idRec))

            ' The affected row count is converted to Boolean: 1 deleted row gives True, 0 gives
            ' False.
            intRecordsAffected = cmd.ExecuteNonQuery()

            If intRecordsAffected = True Then

                TblRecordsTableAdapter.Fill(DataSet51.tblRecords)

            End If

            ' This refill runs after every confirmed delete, whatever the count.
            TblRecordsTableAdapter.Fill(DataSet51.tblRecords)

        End If
        Cnn2.Close()

    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click

        Me.Visible = False
        DensitaCarico.Visible = True
        Progetto = "nuovo"
        Me.Close()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

End Class
