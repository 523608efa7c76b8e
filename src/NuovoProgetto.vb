' Collects the data for a new project and stores it through OleDb. Leaving each combo runs its
' Validating handler, which copies the text into a shared variable and looks the value up in its
' lookup table. If the value is absent and the user confirms, it is inserted and the table
' refilled so the combo lists it. The Avanti button checks that all four fields are filled and
' writes the choices into the tblRecords row matched by IdRecordCorr. It then shows the
' calculation form chosen by TipoCalcolo.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.ComponentModel

Public Class NuovoProgetto
    ''' <summary>
    ''' These are assigned afresh by the three Aggiorna* methods each time a lookup table is
    ''' refreshed, and no other method reads them.
    ''' </summary>
    Private objDataSet As DataSet
    Private objDataView As DataView
    Private objCurrencyManager As CurrencyManager

    ''' <summary>
    ''' Fills the lookup tables that the three combos' binding sources display, so each combo opens
    ''' with the saved entries, and clears the project name.
    ''' </summary>
    Private Sub NuovoProgetto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        Me.TblRagioneSocialeTableAdapter.Fill(Me.DataSet4.tblRagioneSociale)
        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        Me.TblProfessionistiTableAdapter.Fill(Me.DataSet2.tblProfessionisti)
        txtNomeProgetto.Text = ""
    End Sub
    Private Sub Prof_NonInElenco()
        Connessione()
        Dim objReader As OleDbDataReader
        Dim strSqlCheck As String
        Dim objCommandCheck As OleDbCommand
        Dim objConnectionCheck As New OleDbConnection(ConnString)
        objConnectionCheck.Open()
        strSqlCheck = "SELECT * FROM tblProfessionisti WHERE NomeProfessionista = @c"
        objCommandCheck = New OleDbCommand(strSqlCheck, objConnectionCheck)
        objCommandCheck.Parameters.AddWithValue("@c", ProfCorr)
        objReader = objCommandCheck.ExecuteReader()
        ' Only the presence of a row matters here; the row contents are never read.
        If Not objReader.HasRows Then
            InserisciNuovoProfessionista()
        End If
        objReader.Close()
        objReader = Nothing
        objConnectionCheck.Close()
        Exit Sub
        Resume L1
L1:
        Exit Sub
    End Sub
    ''' <summary>
    ''' Asks for confirmation before inserting. DefaultButton2 makes No the default button, so
    ''' pressing Enter declines. On Yes the row is added on its own connection and the combo
    ''' refreshed. On No the combo text is cleared and focus returned to it, so the unknown name
    ''' does not stay in the field.
    ''' </summary>
    Private Sub InserisciNuovoProfessionista()
        strSql = "INSERT INTO tblProfessionisti(NomeProfessionista) values(@c)"
        Connessione()
        Dim Conn As New OleDbConnection(ConnString)
        Conn.Open()
        Dim objAnswer As MsgBoxResult
        objAnswer = MsgBox("Confermi l'inserimento del nuovo Professionista " & ComboProfessionista.Text & "?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Inserimento nuovo Professionista")
        If objAnswer = MsgBoxResult.Yes Then
            Dim AddProf As Boolean
            Dim objCommand As OleDbCommand
            objCommand = New OleDbCommand(strSql, Conn)
            objCommand.Parameters.AddWithValue("@c", ProfCorr)
            ' ExecuteNonQuery returns the affected row count, which converts to Boolean: one
            ' inserted row gives True and triggers the refresh, zero gives False.
            AddProf = objCommand.ExecuteNonQuery()
            If AddProf Then
                AggiornaCombobox()
                Conn.Close()
            End If
        Else
            ComboProfessionista.Text = ""
            ComboProfessionista.Select()
            Conn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Refills tblProfessionisti in DataSet2, the source the combo is bound through. It then puts
    ''' ProfCorr back as the combo text, because refilling the bound list can change what the combo
    ''' shows.
    ''' </summary>
    Private Sub AggiornaCombobox()
        objDataSet = New DataSet()
        Me.TblProfessionistiTableAdapter.Fill(Me.DataSet2.tblProfessionisti)
        objDataView = New DataView(objDataSet.Tables("NomeProfessionista"))
        objCurrencyManager = Me.BindingContext.Item(objDataView)
        ComboProfessionista.Text = ProfCorr
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the combo: it records the typed or selected name in ProfCorr and, for
    ''' non-empty text, checks it against the table. e.Cancel is never set, so focus moves on even
    ''' after the user declines the insert.
    ''' </summary>
    Private Sub ComboProfessionista_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboProfessionista.Validating
        ProfCorr = ComboProfessionista.Text
        If IsNothing(ProfCorr) Then
            Exit Sub
        End If
        If ProfCorr = "" Then
            Exit Sub
        End If
        Prof_NonInElenco()
    End Sub

    Private Sub ComboCitta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCitta.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same flow as the professional combo, applied to cities: CittaCorr is set on every exit, and
    ''' the lookup runs only for non-empty text.
    ''' </summary>
    Private Sub ComboCitta_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboCitta.Validating
        CittaCorr = ComboCitta.Text
        If IsNothing(CittaCorr) Then
            Exit Sub
        End If
        If CittaCorr = "" Then
            Exit Sub
        End If
        Citta_NonInElenco()
    End Sub
    ''' <summary>
    ''' Looks CittaCorr up in tblCitta and starts the confirm-and-insert step only when no row
    ''' matches.
    ''' </summary>
    Private Sub Citta_NonInElenco()
        Connessione()
        Dim objReader As OleDbDataReader
        Dim strSqlCheck As String
        Dim objCommandCheck As OleDbCommand
        Dim objConnectionCheck As New OleDbConnection(ConnString)
        objConnectionCheck.Open()
        strSqlCheck = "SELECT * FROM tblCitta WHERE Citta = @c"
        objCommandCheck = New OleDbCommand(strSqlCheck, objConnectionCheck)
        objCommandCheck.Parameters.AddWithValue("@c", CittaCorr)
        objReader = objCommandCheck.ExecuteReader()
        If Not objReader.HasRows Then
            InserisciNuovaCitta()
        End If
        objReader.Close()
        objReader = Nothing
        objConnectionCheck.Close()
        Exit Sub
        Resume L1
L1:
        Exit Sub
    End Sub
    ''' <summary>
    ''' Confirm-and-insert for a new city. No clears the combo and refocuses it. Yes inserts
    ''' CittaCorr and refreshes the list when one row was affected.
    ''' </summary>
    Private Sub InserisciNuovaCitta()
        strSql = "INSERT INTO tblCitta(Citta) values(@c)"
        Connessione()
        Dim Conn As New OleDbConnection(ConnString)
        Conn.Open()
        Dim objAnswer As MsgBoxResult
        objAnswer = MsgBox("Confermi l'inserimento della nuova città " & ComboCitta.Text & "?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Inserimento nuova città")
        If objAnswer = MsgBoxResult.Yes Then
            Dim AddCitta As Boolean
            Dim objCommand As OleDbCommand
            objCommand = New OleDbCommand(strSql, Conn)
            objCommand.Parameters.AddWithValue("@c", CittaCorr)
            AddCitta = objCommand.ExecuteNonQuery()
            If AddCitta Then
                AggiornaComboCitta()
                Conn.Close()
            End If
        Else
            ComboCitta.Text = ""
            ComboCitta.Select()
            Conn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Refills tblCitta in DataSet3, the source of ComboCitta, then restores CittaCorr as the combo
    ''' text.
    ''' </summary>
    Private Sub AggiornaComboCitta()
        objDataSet = New DataSet()
        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        objDataView = New DataView(objDataSet.Tables("Citta"))
        objCurrencyManager = Me.BindingContext.Item(objDataView)
        ComboCitta.Text = CittaCorr
    End Sub

    ''' <summary>
    ''' Stores the footer company name in AnagraficaCorr on every exit and checks non-empty names
    ''' against tblRagioneSociale.
    ''' </summary>
    Private Sub ComboAnagrafica_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboAnagrafica.Validating
        AnagraficaCorr = ComboAnagrafica.Text
        If IsNothing(AnagraficaCorr) Then
            Exit Sub
        End If
        If AnagraficaCorr = "" Then
            Exit Sub
        End If
        Anagrafica_NonInElenco()
    End Sub

    Private Sub ComboAnagrafica_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAnagrafica.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Looks AnagraficaCorr up in tblRagioneSociale and offers the insert only when no row matches.
    ''' </summary>
    Private Sub Anagrafica_NonInElenco()
        Connessione()
        Dim objReader As OleDbDataReader
        Dim strSqlCheck As String
        Dim objCommandCheck As OleDbCommand
        Dim objConnectionCheck As New OleDbConnection(ConnString)
        objConnectionCheck.Open()
        strSqlCheck = "SELECT * FROM tblRagioneSociale WHERE RagioneSociale = @c"
        objCommandCheck = New OleDbCommand(strSqlCheck, objConnectionCheck)
        objCommandCheck.Parameters.AddWithValue("@c", AnagraficaCorr)
        objReader = objCommandCheck.ExecuteReader()
        If Not objReader.HasRows Then
            InserisciNuovaRagioneSociale()
        End If
        objReader.Close()
        objReader = Nothing
        objConnectionCheck.Close()
        Exit Sub
        Resume L1
L1:
        Exit Sub
    End Sub
    ''' <summary>
    ''' Confirm-and-insert for a new company name, following the same Yes/No handling as the
    ''' professional and city lookups.
    ''' </summary>
    Private Sub InserisciNuovaRagioneSociale()
        strSql = "INSERT INTO tblRagioneSociale(RagioneSociale) values(@c)"
        Connessione()
        Dim Conn As New OleDbConnection(ConnString)
        Conn.Open()
        Dim objAnswer As MsgBoxResult
        objAnswer = MsgBox("Confermi l'inserimento della nuova ragione sociale " & ComboAnagrafica.Text & "?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Inserimento nuova ragione sociale")
        If objAnswer = MsgBoxResult.Yes Then
            Dim AddRagioneSociale As Boolean
            Dim objCommand As OleDbCommand
            objCommand = New OleDbCommand(strSql, Conn)
            objCommand.Parameters.AddWithValue("@c", AnagraficaCorr)
            AddRagioneSociale = objCommand.ExecuteNonQuery()
            If AddRagioneSociale Then
                AggiornaComboAnagrafica()
                Conn.Close()
            End If
        Else
            ComboAnagrafica.Text = ""
            ComboAnagrafica.Select()
            Conn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Refills tblRagioneSociale in DataSet4, the source of ComboAnagrafica, then restores
    ''' AnagraficaCorr as the combo text.
    ''' </summary>
    Private Sub AggiornaComboAnagrafica()
        objDataSet = New DataSet()
        Me.TblRagioneSocialeTableAdapter.Fill(Me.DataSet4.tblRagioneSociale)
        objDataView = New DataView(objDataSet.Tables("RagioneSociale"))
        objCurrencyManager = Me.BindingContext.Item(objDataView)
        ComboAnagrafica.Text = AnagraficaCorr
    End Sub

    ''' <summary>
    ''' Copies the project name into NomeProgetto whenever the box loses focus and, when it is not
    ''' empty, passes it on to InserisciNuovoNomeProgetto.
    ''' </summary>
    Private Sub txtNomeProgetto_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNomeProgetto.Validating
        NomeProgetto = txtNomeProgetto.Text
        If IsNothing(NomeProgetto) Then
            Exit Sub
        End If
        If NomeProgetto = "" Then
            Exit Sub
        End If
        InserisciNuovoNomeProgetto()

    End Sub

    ''' <summary>
    ''' Checks the fields in screen order and reports only the first empty one. Nothing is saved
    ''' until all four are filled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtNomeProgetto.Text = "" Then
            MsgBox("Inserire il nome del progetto")
        ElseIf ComboProfessionista.Text = "" Then
            MsgBox("Selezionare un professionista dall'elenco o aggiungerne uno nuovo")
        ElseIf ComboCitta.Text = "" Then
            MsgBox("Selezionare una città dall'elenco o aggiungerne una nuova")
        ElseIf ComboAnagrafica.Text = "" Then
            MsgBox("Selezionare una ragione sociale dall'elenco o aggiungerne una nuova")
        Else
            ' All three combos are re-read here because a combo the user never focused still shows
            ' its first bound item without its Validating handler having run. Without this step
            ' the shared values could be stale.
            ProfCorr = ComboProfessionista.Text
            CittaCorr = ComboCitta.Text
            AnagraficaCorr = ComboAnagrafica.Text
            ' IdRecordCorrente runs before the update, whose WHERE clause selects the row by
            ' IdRecordCorr.
            IdRecordCorrente()
            If Not AggiornaDatiNuovoProgetto() Then Exit Sub
            ' TipoCalcolo picks the follow-up form: 1 shows ValorePerAttivita, 2 shows
            ' ValorePerArredo and 3 shows ValorePerMateriale. Any other value shows no form, but
            ' this form still closes below.
            If TipoCalcolo = 1 Then
                Me.Visible = False
                ValorePerAttivita.Visible = True

            End If
            If TipoCalcolo = 2 Then
                Me.Visible = False
                ValorePerArredo.Visible = True
            End If
            If TipoCalcolo = 3 Then
                Me.Visible = False
                ValorePerMateriale.Visible = True
            End If
            ' Refills tblRecords on CaricaProgetto so its record list includes the values just
            ' written.
            CaricaProgetto.TblRecordsTableAdapter.Fill(CaricaProgetto.DataSet51.tblRecords)
            ' Closing validates the children again; the name box must not store the project twice.
            txtNomeProgetto.CausesValidation = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen professional, city, company name and TipoCalcolo into the tblRecords row
    ''' keyed by IdRecordCorr.
    ''' </summary>
    Public Function AggiornaDatiNuovoProgetto() As Boolean
        Connessione()
        Dim Conn As New OleDbConnection(ConnString)
        Conn.Open()
        Dim strSql As String
        Dim objCommand As OleDbCommand

        strSql = "UPDATE tblRecords SET Professionista = @c, Citta = @d,Anagrafica = @e,TipoCalcolo = @f  WHERE idRecord = @g"
        objCommand = New OleDbCommand(strSql, Conn)
        ' OleDb binds parameters by position, not by name, so these AddWithValue calls must stay
        ' in the same order as the placeholders in the SQL.
        objCommand.Parameters.AddWithValue("@c", ProfCorr)
        objCommand.Parameters.AddWithValue("@d", CittaCorr)
        objCommand.Parameters.AddWithValue("@e", AnagraficaCorr)
        objCommand.Parameters.AddWithValue("@f", TipoCalcolo)
        objCommand.Parameters.AddWithValue("@g", IdRecordCorr)
        ' Any database error is caught and reported with a generic message, and the caller then
        ' stays on this form.
        Try
            objCommand.ExecuteNonQuery()
            Conn.Close()
            AggiornaDatiNuovoProgetto = True
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            Conn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Closes this form, calls Fine, closes the shared Conn connection and then ends the whole
    ''' application with End, so nothing after it runs.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Fine()
        Conn.Close()
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ctrlContainer As Form.ControlCollection = New Form.ControlCollection(Me)
        ctrlContainer = ActiveForm.Controls()
        For Each ctrl As Control In ctrlContainer
            If TypeOf (ctrl) Is TextBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    Private Sub ClearControls1(ByVal ControlToCheck As Control)
        For Each ctrl As Control In ControlToCheck.Controls
            If TypeOf (ctrl) Is ComboBox Then
                Dim cTb As ComboBox = CType(ctrl, ComboBox)
                cTb.Text = ""
            End If
            If TypeOf (ctrl) Is RadioButton Then
                Dim cTb As RadioButton = CType(ctrl, RadioButton)
                If cTb.Checked Then
                    cTb.Checked = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Goes back to DensitaCarico. This form is only hidden, so its fields keep their values if it
    ''' is shown again.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DensitaCarico.Visible = True
        Me.Visible = False
    End Sub
End Class
