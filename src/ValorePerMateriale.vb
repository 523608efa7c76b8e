' Collects the combustible materials for the current project record, stores each one in the
' database and keeps the material catalogue up to date. The combo box is bound to tblMateriale,
' which is filled on load; picking a material copies its CaricoIncSpecif value into the per-kg
' box. The "+" button makes sure a current record id exists, inserts a detail row and then calls
' the module's density calculations, while Avanti writes the area and density onto the record and
' looks up the detail id before showing the next form. Every database method calls Connessione and
' then opens its own OleDbConnection from ConnString. Results are shared through module-level
' variables such as IdRecordCorr, Area and DensCarInc.
Imports System.Data.OleDb


Public Class ValorePerMateriale
    ''' <summary>
    ''' Set to True only when InserisciNuovoMateriale's insert reports affected rows;
    ''' AggiornaCombobox reads it and resets it to False.
    ''' </summary>
    Private status As Boolean
    ''' <summary>
    ''' These keep the trimmed input-box texts so that AggiornaCombobox can show the new material
    ''' after a successful insert.
    ''' </summary>
    Dim strMateriale As String
    Dim strValorePerKg As String
    Dim objDataSet As DataSet ' Conterrà i dati dalla fonte
    Dim objDataView As DataView 'Aiuta nel bind dei dati
    Dim objCurrencyManager As CurrencyManager ' Gestisce la sorgente dei dati

    'Carica e popola la combobox con i tipi di materiali
    Private Sub ValorePerMateriale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ClearBeforeFill is True, so the catalogue rows are replaced, not appended; the empty
        ' text means the per-kg box is only filled once the user picks a material.
        Me.TblMaterialeTableAdapter.Fill(Me.AlleTecDataSet.tblMateriale)
        ComboMat.Text = ""

    End Sub

    ' Comando per uscire completamente dal programma
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click

        ' Order: close this form, run Fine, close the shared Conn, then End stops the whole
        ' process.
        Me.Close()
        Fine()
        Conn.Close() 'definito nel modulo
        End

    End Sub

    ''' <summary>
    ''' Asks for confirmation, with No as the default button; Yes resets the session state and
    ''' returns to DensitaCarico, and No leaves everything as it was.
    ''' </summary>
    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click

        'chiude il progetto
        Dim Mymess As String = "Hai scelto di abbandonare il progetto?"
        Dim myButt As Microsoft.VisualBasic.MsgBoxStyle = vbYesNo + vbQuestion + vbDefaultButton2
        Dim Mytitle As String = "Chiudi Progetto di calcolo"
        Dim Risposta As MsgBoxResult
        Risposta = MsgBox(Mymess, myButt, Mytitle)

        If Risposta = vbYes Then
            Sessione = "chiusa"
            AzzeraForms() 'azzera il contenuto delle forms
            Progetto = "nuovo"
            FattoreRischio2.Close()
            Me.Visible = False
            DensitaCarico.Visible = True
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' The area and density are written first, then IdDettaglioCorr is set, so both are in place
    ''' before FattoreRischio1 is shown. If they are not written, the form stays.
    ''' </summary>
    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click

        'qui si aggiornano i dati dell'area del compartimento
        If Not AggiornaDatiMateriale() Then Exit Sub
        'anche il valore di densita di carico di incendio specifico
        IdentificaIdDettaglioCorrente()
        FattoreRischio1.Visible = True
        Me.Visible = False

    End Sub

    ' Aggiorna i valori nella tabella tblRecord dell'area e della densita di carico
    Function AggiornaDatiMateriale() As Boolean

        Connessione() 'Prima connessione al db

        Dim ObjConn As New OleDbConnection(ConnString)
        ObjConn.Open()

        'Controllo che esista area 
        If txtAreaComp.Text = "" Then
            MsgBox("Inserire il valore dell'Area")
            ObjConn.Close()
            Exit Function
        Else
            Area = txtAreaComp.Text
        End If

        ' Format rounds to two decimals with the current culture's group separator; for example
        ' 1234.567 becomes 1,234.57 under an English culture.
        DensCarInc = Format(DensCarInc, "#,##0.00")
        'Qui la query al db
        Dim sql As String = "UPDATE qryRecordsDettaglio SET Area = @ar,DensCarInc = @a  " & _
        "WHERE tblRecordsDettaglio.idRecord =" & IdRecordCorr
        ' OleDb binds parameters by position, not by name, so the AddWithValue calls must follow
        ' the order of the placeholders (@ar, then @a); IdRecordCorr is joined into the WHERE
        ' text.
        Dim cmd As New OleDbCommand(sql, ObjConn)
        cmd.Parameters.AddWithValue("@ar", Area)
        cmd.Parameters.AddWithValue("@a", DensCarInc)

        Try
            cmd.ExecuteNonQuery()
            'rimuove tutte le risorse allocate associate alla connessione e chiude tutti i reader aperti
            ObjConn.Close()
            AggiornaDatiMateriale = True
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            ObjConn.Close()
            Exit Function
        End Try

    End Function

    Sub IdentificaIdDettaglioCorrente()

        Connessione() 'Prima connessione al db

        Dim ObjConn As New OleDbConnection(ConnString)
        ObjConn.Open()

        If ObjConn.State = ConnectionState.Open Then

            ' A record may have several detail rows.
            Dim strsql As String = "SELECT * FROM qryRecordsDettaglio WHERE tblRecords.IdRecord =" & IdRecordCorr

            Dim cmd As New OleDbCommand(strsql, ObjConn)

            Dim dataR As OleDbDataReader

            dataR = cmd.ExecuteReader()

            ' Each row overwrites IdDettaglioCorr, so the last row read wins; if no row matches,
            ' the previous value stays.
            While dataR.Read()

                ' The column name carries its table prefix because the query exposes columns from
                ' more than one table.
                IdDettaglioCorr = dataR.Item("tblDettaglio.idDettaglio")

            End While

            dataR.Close()
            dataR = Nothing

            ObjConn.Close()
        Else
            MessageBox.Show("Il db non è ancora connesso", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub ComboMat_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboMat.SelectedIndexChanged

        If ComboMat.Text = "" Then
            Exit Sub
        Else
            'valorePerKg è il campo CaricoIncSpecif della tabella tblMateriale
            txtValorePerKg.Text = ComboMat.SelectedItem("CaricoIncSpecif")
            Exit Sub
        End If

    End Sub

    ' Prende il materiale e il suo valore per kg e lo inserisce nella tabella tblMateriale
    ' in cui il valore per kg è il campo CaricoIncSpecif
    Private Sub cmdAggAttivitaAlDB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAggAttivitaAlDB.Click

        InserisciNuovoMateriale()

    End Sub

    Sub InserisciNuovoMateriale()

        status = False
        Connessione() 'Prima connessione al db
        Dim ObjConn As New OleDbConnection(ConnString)
        ObjConn.Open()

        ' InputBox returns an empty string on Cancel, so cancelling either prompt leads to the
        ' "please insert" message.
        strMateriale = Trim(InputBox("Inserire il nuovo materiale:")) ' la funzione TRIM elimina gli spazi all'inizio e alla fine del testo.
        strValorePerKg = Trim(InputBox("Inserire il valore del carico di incendio specifico del nuovo materiale:")) ' uguale per questo :)

        If strMateriale <> "" And strValorePerKg <> "" Then

            'Inserisce nella tabella tblMateriale, nel campo Materiale il valore preso dall'inputbox
            Dim sql As String = "Insert into tblMateriale(materiale,CaricoIncSpecif) values("
            sql &= "@m,"
            sql &= "@v)"
            ' The two parameters are bound by position, matching @m then @v; the value is sent as
            ' text.
            Dim cmd As New OleDbCommand(sql, ObjConn)
            cmd.Parameters.AddWithValue("@m", strMateriale)
            cmd.Parameters.AddWithValue("@v", strValorePerKg)

            Dim exito As Boolean
            Try
                exito = cmd.ExecuteNonQuery()

                If exito = True Then

                    MsgBox("Inserimento effettuato con successo")
                    status = True
                End If

            Catch ex As Exception
                MsgBox("Errore: il campo Materiale e/o il campo Valore nominale del carico d'incendio sono vuoti")
            End Try

        Else
            MsgBox("Prego inserire il nuovo materiale e il valore del carico di incendio specifico .") ' Se non inserisce il materiale o il valore nell'Input Box

        End If
        ObjConn.Close() 'Chiude il db, anche in caso di fallimento o errore

        ' Runs whatever the insert's outcome, so the catalogue is reloaded even after an error or
        ' an empty input.
        AggiornaCombobox()

    End Sub

    Private Sub AggiornaCombobox()

        objDataSet = New DataSet 'Istanze dell'oggetto DataSet
        ' Refilling AlleTecDataSet.tblMateriale refreshes ComboMat through
        ' TblMaterialeBindingSource.
        Me.TblMaterialeTableAdapter.Fill(Me.AlleTecDataSet.tblMateriale)
        objDataView = New DataView(objDataSet.Tables("tblMateriale")) 'Istanze dell'oggetto DataView
        'funzione che restituisce la classe CurrencyManager che controlla un oggetto BindingContext
        objCurrencyManager = CType(Me.BindingContext.Item(objDataView), CurrencyManager) 'Istanze dell'oggetto CurrencyManager

        ' Only after a successful insert are the new name and value put back into the boxes; the
        ' flag is then cleared so later refreshes don't repeat it.
        If status = True Then
            'Se non riesci ad aggiornare la combobox, aggiorna in modo manuale!
            ComboMat.Text = strMateriale
            txtValorePerKg.Text = strValorePerKg
            'Riporta il valore della variabile a False
            status = False
        End If

    End Sub

    'Cancella i materiali dal database
    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Command3.Click

        Delete()

    End Sub

    Sub Delete()

        status = False
        Connessione() 'Prima connessione al db
        Dim ObjConn As New OleDbConnection(ConnString)
        ObjConn.Open()
        'Verifica se l'ID è stato selezionato
        'Nel caso in cui la combobox non sia piena o non sia stata fatta nessuna selezione
        Id = ComboMat.SelectedValue ' la variabile Id contiene l'identificativo del materiale selezionato

        If Id Is Nothing OrElse IsDBNull(Id) Then ' funzione che verifica se il valore è DBNull
            MsgBox("Seleziona l'attività da eliminare dalla lista")
            ObjConn.Close()
            Exit Sub
        Else
            'Chiede conferma all'utente di eliminare un item
            Dim strsql As String = "Delete(tblMateriale.idMateriale)FROM(tblMateriale)WHERE(tblMateriale.idMateriale)=@id"
            Dim MyMessage As String = "Confermi l'eliminazione della Tipologia "
            ' For example, for material "Legno" with 17 in the per-kg box the prompt ends with
            ' "Legno (17) ?".
            MyMessage = MyMessage & ComboMat.Text & " (" & txtValorePerKg.Text & ") ?"

            Dim MyButtons As Microsoft.VisualBasic.MsgBoxStyle = vbYesNo + vbCritical + vbDefaultButton2 'personalizza i pulsanti nella finestra di dialogo della messaggistica
            Dim MyTitle As String = "Cancellazione Item"
            Dim Risposta As MsgBoxResult
            ' vbDefaultButton2 makes No the default answer, so pressing Enter does not delete.
            Risposta = MsgBox(MyMessage, MyButtons, MyTitle)

            If Risposta = vbYes Then
                Dim cmd As New OleDbCommand(strsql, ObjConn) 'Memorizza l'istruzione SQL
                cmd.Parameters.AddWithValue("@id", Id)
                Dim exito As Boolean
                exito = cmd.ExecuteNonQuery()
                ' status is False here, so AggiornaCombobox only reloads the list and does not
                ' restore any text.
                If exito = True Then
                    txtValorePerKg.Text = "" 'Svuota la casella di testo del valore per kg
                    AggiornaCombobox()
                End If
            End If
        End If
        ObjConn.Close() 'Chiude la connessione al db 

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' A value of 0 means there is no current record yet, so IdRecordCorrente is called before
        ' the detail row refers to IdRecordCorr.
        If IdRecordCorr = 0 Then
            IdRecordCorrente()
        End If

        InserisciDatiMateriale()
        ' Both calculations run even when InserisciDatiMateriale stopped on a missing field or a
        ' failed insert.
        CalcoloDensCarInc()
        CalcoloDensCarIncArea()

    End Sub

    Sub InserisciDatiMateriale()

        'Connessione al db 
        Connessione()
        Dim ObjConn As New OleDbConnection(ConnString)
        ObjConn.Open()
        'Controllo che esista Materiale 
        If ComboMat.Text = "" Then
            MsgBox("Selezionare un tipo di materiale")
            ObjConn.Close()
            Exit Sub
        Else
            ' Fields are checked in screen order (material, value per kg, quantity, Psi, m), and the
            ' first empty one stops the insert with its own message.
            Materiale = ComboMat.Text
        End If

        'Controllo che esista il valore per kg, che il suo TextChanged svuota sotto 1
        If txtValorePerKg.Text = "" Then
            MsgBox("Inserire il valore del carico di incendio specifico del materiale")
            ObjConn.Close()
            Exit Sub
        End If
        ValorePerKg = txtValorePerKg.Text

        'Controllo che esista Qta 
        If txtQta.Text = "" Then
            MsgBox("Inserire la quantità dei materiali")
            ObjConn.Close()
            Exit Sub
        Else
            QtaMat = txtQta.Text
        End If

        'Controllo che esista fattorePsi 
        If FattorePsi.Text = "" Then
            MsgBox("Inserire il Fattore Psi")
            ObjConn.Close()
            Exit Sub
        Else
            txtFattorePsi = FattorePsi.Text
        End If

        'Controllo che esista fattoreM
        If FattoreM.Text = "" Then
            MsgBox("Inserire il fattore M")
            ObjConn.Close()
            Exit Sub
        Else
            txtFattoreM = FattoreM.Text
        End If

        'La query SQL
        Dim sql As String = "INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord,Materiale,ValorePerKg,FattorePsi,FattoreM,QtaMat) values(" _
                             &
            IdRecordCorr & ",@c,@d,@e,@f,@g)"
        ' The record id is joined into the VALUES text, and the five placeholders @c to @g are
        ' bound by position in column order.
        Dim cmd As New OleDbCommand(sql, ObjConn)
        cmd.Parameters.AddWithValue("@c", Materiale)
        cmd.Parameters.AddWithValue("@d", ValorePerKg)
        cmd.Parameters.AddWithValue("@e", txtFattorePsi)
        cmd.Parameters.AddWithValue("@f", txtFattoreM)
        cmd.Parameters.AddWithValue("@g", QtaMat)

        Dim exito As Boolean
        Try
            exito = cmd.ExecuteNonQuery()
            If exito = True Then
                MsgBox("Il materiale è stato inserito con successo")
                ComboMat.Text = "" 'Svuota la combobox dei Materiali
                ' Setting "0" fires the TextChanged handlers, which turn 0 back into an empty box.
                txtValorePerKg.Text = CStr(0)
                txtQta.Text = CStr(0)
                FattorePsi.Text = ""
                FattoreM.Text = ""
                OperazioneDatiMateriale = "InserimentoMateriale"
                'rimuove tutte le risorse allocate associate alla connessione e chiude tutti i reader aperti
                ObjConn.Close()
            End If
        Catch ex As System.Exception
            MsgBox("Errore: I dati non sono corretti e non sono stati inseriti")
            ObjConn.Close()
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        'permette di visualizzare per ogni compartimento i materiali inseriti prima dell'area 
        VisualizzaMateriali.Show()

    End Sub

    ' Non vuole che inserisca valori negativi nel valore del carico d'incendio specifico
    Private Sub txtValorePerKg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorePerKg.TextChanged
        ' Val reads only the leading number, so "12abc" gives 12 and "0,85" gives 0; anything that
        ' parses below 1, such as "0.5", clears the box.
        If Val(txtValorePerKg.Text) = 0 Then
            txtValorePerKg.Text = ""
            Exit Sub
        End If
        If Val(txtValorePerKg.Text) < 1 Then
            txtValorePerKg.Text = ""
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    ' Non vuole che inserisca valori negativi nella quantità del materiale
    Private Sub txtQta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQta.TextChanged
        ' Because a lone "0" is cleared at once, fractional quantities below 1 cannot be typed;
        ' setting the text to "" fires the event again, and the handler then leaves the box empty.
        If Val(txtQta.Text) < 1 Then
            txtQta.Text = ""
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub

    Private Sub FattorePsi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattorePsi.SelectedIndexChanged

    End Sub

    Private Sub FattoreM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoreM.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empty or zero input clears the box, a positive value updates Area, and a negative value
    ''' leaves Area unchanged; the recalculation runs in both of the last two cases.
    ''' </summary>
    Private Sub txtAreaComp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAreaComp.TextChanged

        'Non vuole che questa textbox sia 0
        If Val(txtAreaComp.Text) = 0 Then
            txtAreaComp.Text = ""
            Exit Sub
        End If

        If Val(txtAreaComp.Text) > 0 Then

            Area = Val(txtAreaComp.Text)

        End If

        CalcoloDensCarIncArea() 'in modulo 

    End Sub

    ' Funzione sul fattore Psi
    Private Sub FattorePsi_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattorePsi.Validated

        ' Val stops at a comma, so the list item "0,85" parses as 0 and is kept, as is "0.85"; any
        ' other value, such as 0.5, clears the box.
        If Val(FattorePsi.Text) <> 1 And Val(FattorePsi.Text) <> 0 And Val(FattorePsi.Text) <> 0.85 Then
            FattorePsi.Text = ""
        End If

    End Sub

    Private Sub FattoreM_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FattoreM.Validated

    End Sub

End Class
