' Fills three typed datasets (cities, companies and professionals) for the combo boxes bound to
' them, and provides lookup-then-insert routines for each of the three values, plus one routine
' that writes them to a project record. The queries do not read the combo text. They read the
' shared values ProfCorr, CittaCorr, AnagraficaCorr, TipoCalcolo and IdRecordCorr. Each routine
' calls Connessione before opening its own OleDbConnection from ConnString. For each lookup value
' the chain is the same: *_NonInElenco searches the table, Inserisci* asks for confirmation and
' inserts, and Aggiorna* refills the dataset and shows the new value in the combo.
Imports System.Data.OleDb

Public Class Rinomina_Progetto

    ''' <summary>
    ''' These three fields are rebuilt by every Aggiorna routine; the combo boxes keep the
    ''' DataSource set in the designer and are not rebound to them.
    ''' </summary>
    Private objDataSet As DataSet
    Private objDataView As DataView
    Private objCurrencyManager As CurrencyManager


    ''' <summary>
    ''' All table adapters have ClearBeforeFill = True, so each Fill replaces the table's rows
    ''' instead of appending to them.
    ''' </summary>
    Private Sub Rinomina_Progetto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        Me.TblRagioneSocialeTableAdapter.Fill(Me.DataSet4.tblRagioneSociale)

        ' tblCitta is filled a second time; because ClearBeforeFill is set, this leaves the same
        ' rows rather than duplicates.
        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        Me.TblProfessionistiTableAdapter.Fill(Me.DataSet2.tblProfessionisti)

        ' The project name always starts blank, even if the form was hidden and shown again.
        txtNomeProgetto.Text = ""

    End Sub

    ''' <summary>
    ''' Searches tblProfessionisti for ProfCorr and hands over to InserisciNuovoProfessionista only
    ''' when no row matches. If at least one row matches, the method just closes the reader and the
    ''' connection.
    ''' </summary>
    Private Sub Prof_NonInElenco()

        Call Connessione()

        Dim cmd As OleDbCommand
        Dim conn As New OleDbConnection(ConnString)
        Dim datareader As OleDbDataReader

        conn.Open()

        Dim sql As String = "SELECT * FROM tblProfessionisti WHERE NomeProfessionista = @c"
        cmd = New OleDbCommand(sql, conn)
        ' OleDb binds parameters by position, not by name, so "@c" is only a placeholder and the
        ' value bound to it is ProfCorr.
        cmd.Parameters.AddWithValue("@c", ProfCorr)
ControllaEsistenza:
        datareader = cmd.ExecuteReader()

        ' The reader is still open here, so the insert runs on a second connection that
        ' InserisciNuovoProfessionista opens itself.
        If Not datareader.HasRows Then
            InserisciNuovoProfessionista()
        End If
        datareader.Close()
        datareader = Nothing
        conn.Close()
        Exit Sub

BadCredentials:
        MsgBox("Errore")

    End Sub

    ''' <summary>
    ''' The prompt quotes ComboProfessionista.Text, but the row inserted holds ProfCorr.
    ''' </summary>
    Private Sub InserisciNuovoProfessionista()

        strSql = "INSERT INTO tblProfessionisti(NomeProfessionista) values(@c)"
        Call Connessione()
        Dim conn As New OleDbConnection(ConnString)
        conn.Open()
        Dim msg As String
        msg = "Confermi l'inserimento del nuovo Professionista " & ComboProfessionista.Text & "?"
        Dim res As MsgBoxResult
        ' DefaultButton2 makes "No" the default button, so pressing Enter declines the insert.
        res = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Inserimento nuovo Professionista")

        If res = MsgBoxResult.Yes Then
            Dim command As New OleDbCommand(strSql, conn)
            command.Parameters.AddWithValue("@c", ProfCorr)

            ' ExecuteNonQuery returns the number of rows inserted; any non-zero count counts as
            ' success and triggers the combo refresh.
            Dim rowsAffected As Boolean = (command.ExecuteNonQuery() <> 0)
            If rowsAffected = True Then
                AggiornaCombobox()
                conn.Close()
            End If

        Else
            ' If the user declines, the combo is cleared and given focus so another name can be
            ' picked or typed.
            ComboProfessionista.Text = ""
            ComboProfessionista.Select()
            conn.Close()

        End If

    End Sub
    ''' <summary>
    ''' Refilling tblProfessionisti updates the bound list so the new name appears. Setting Text to
    ''' ProfCorr afterwards selects the just-inserted entry.
    ''' </summary>
    Private Sub AggiornaCombobox()

        objDataSet = New DataSet()

        Me.TblProfessionistiTableAdapter.Fill(Me.DataSet2.tblProfessionisti)
        objDataView = New DataView(objDataSet.Tables("NomeProfessionista"))
        objCurrencyManager = DirectCast(Me.BindingContext(objDataView), CurrencyManager)
        ComboProfessionista.Text = ProfCorr

    End Sub

    Private Sub ComboCitta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCitta.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same check as Prof_NonInElenco, applied to tblCitta and CittaCorr; InserisciNuovaCitta runs
    ''' only when no matching city exists.
    ''' </summary>
    Private Sub Citta_NonInElenco()

        Call Connessione()

        Dim cmd As OleDbCommand
        Dim conn As New OleDbConnection(ConnString)
        Dim datareader As OleDbDataReader

        conn.Open()

        Dim sql As String = "SELECT * FROM tblCitta WHERE Citta = @c"
        cmd = New OleDbCommand(sql, conn)
        cmd.Parameters.AddWithValue("@c", CittaCorr)
ControllaEsistenza:
        datareader = cmd.ExecuteReader()

        If Not datareader.HasRows Then
            InserisciNuovaCitta()
        End If
        datareader.Close()
        datareader = Nothing
        conn.Close()
        Exit Sub

BadCredentials:
        MsgBox("Errore")

    End Sub

    ''' <summary>
    ''' Asks for confirmation and inserts CittaCorr into tblCitta; on "No" it clears and focuses
    ''' ComboCitta.
    ''' </summary>
    Private Sub InserisciNuovaCitta()

        strSql = "INSERT INTO tblCitta(Citta) values(@c)"
        Call Connessione()
        Dim conn As New OleDbConnection(ConnString)
        conn.Open()
        Dim msg As String
        msg = "Confermi l'inserimento della nuova città " & ComboCitta.Text & "?"
        Dim res As MsgBoxResult
        res = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Inserimento nuova città")

        If res = MsgBoxResult.Yes Then
            Dim command As New OleDbCommand(strSql, conn)
            command.Parameters.AddWithValue("@c", CittaCorr)

            Dim rowsAffected As Boolean = (command.ExecuteNonQuery() <> 0)
            If rowsAffected = True Then
                AggiornaComboCitta()
                conn.Close()
            End If

        Else
            ComboCitta.Text = ""
            ComboCitta.Select()
            conn.Close()

        End If

    End Sub
    ''' <summary>
    ''' Reloads tblCitta into DataSet3 so ComboCitta lists the new city, then shows CittaCorr in it.
    ''' </summary>
    Private Sub AggiornaComboCitta()

        objDataSet = New DataSet()

        Me.TblCittaTableAdapter.Fill(Me.DataSet3.tblCitta)
        objDataView = New DataView(objDataSet.Tables("Citta"))
        objCurrencyManager = DirectCast(Me.BindingContext(objDataView), CurrencyManager)
        ComboCitta.Text = CittaCorr

    End Sub

    Private Sub ComboAnagrafica_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAnagrafica.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same check for tblRagioneSociale using AnagraficaCorr; a missing company leads to
    ''' InserisciNuovaRagioneSociale.
    ''' </summary>
    Private Sub Anagrafica_NonInElenco()

        Call Connessione()

        Dim cmd As OleDbCommand
        Dim conn As New OleDbConnection(ConnString)
        Dim datareader As OleDbDataReader

        conn.Open()

        Dim sql As String = "SELECT * FROM tblRagioneSociale WHERE RagioneSociale = @c"
        cmd = New OleDbCommand(sql, conn)
        cmd.Parameters.AddWithValue("@c", AnagraficaCorr)
ControllaEsistenza:
        datareader = cmd.ExecuteReader()

        If Not datareader.HasRows Then
            InserisciNuovaRagioneSociale()
        End If
        datareader.Close()
        datareader = Nothing
        conn.Close()
        Exit Sub

BadCredentials:
        MsgBox("Errore")

    End Sub

    ''' <summary>
    ''' Asks for confirmation and inserts AnagraficaCorr as a new company; on "No" it clears and
    ''' focuses ComboAnagrafica.
    ''' </summary>
    Private Sub InserisciNuovaRagioneSociale()

        strSql = "INSERT INTO tblRagioneSociale(RagioneSociale) values(@c)"
        Call Connessione()
        Dim conn As New OleDbConnection(ConnString)
        conn.Open()
        Dim msg As String
        msg = "Confermi l'inserimento della nuova ragione sociale " & ComboAnagrafica.Text & "?"
        Dim res As MsgBoxResult
        res = MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Inserimento nuova ragione sociale")

        If res = MsgBoxResult.Yes Then
            Dim command As New OleDbCommand(strSql, conn)
            command.Parameters.AddWithValue("@c", AnagraficaCorr)

            Dim rowsAffected As Boolean = (command.ExecuteNonQuery() <> 0)
            If rowsAffected = True Then
                AggiornaComboAnagrafica()
                conn.Close()
            End If

        Else
            ComboAnagrafica.Text = ""
            ComboAnagrafica.Select()
            conn.Close()

        End If

    End Sub
    ''' <summary>
    ''' Reloads tblRagioneSociale so ComboAnagrafica lists the new company, then shows
    ''' AnagraficaCorr in it.
    ''' </summary>
    Private Sub AggiornaComboAnagrafica()

        objDataSet = New DataSet()

        Me.TblRagioneSocialeTableAdapter.Fill(Me.DataSet4.tblRagioneSociale)
        objDataView = New DataView(objDataSet.Tables("RagioneSociale"))
        objCurrencyManager = DirectCast(Me.BindingContext(objDataView), CurrencyManager)
        ComboAnagrafica.Text = AnagraficaCorr

    End Sub

    ''' <summary>
    ''' Writes the professional, city, company and TipoCalcolo into the tblRecords row whose
    ''' idRecord equals IdRecordCorr. If no row has that id, nothing changes and no message appears.
    ''' </summary>
    Public Function AggiornaDatiNuovoProgetto() As Boolean
        Call Connessione()
        Dim cmd As OleDbCommand
        Dim conn As New OleDbConnection(ConnString)

        conn.Open()

        Dim sql As String = "UPDATE tblRecords SET Professionista = @c, Citta = @d,Anagrafica = @e,TipoCalcolo = @f  WHERE idRecord = @g"
        cmd = New OleDbCommand(sql, conn)
        ' OleDb binds by position, so these five parameters must be added in the same order as
        ' their placeholders appear in the SQL (@c to @g); reordering either list puts values in
        ' the wrong columns.
        cmd.Parameters.AddWithValue("@c", ProfCorr)
        cmd.Parameters.AddWithValue("@d", CittaCorr)
        cmd.Parameters.AddWithValue("@e", AnagraficaCorr)
        cmd.Parameters.AddWithValue("@f", TipoCalcolo)
        cmd.Parameters.AddWithValue("@g", IdRecordCorr)

        Try
            cmd.ExecuteNonQuery()
            conn.Close()
            AggiornaDatiNuovoProgetto = True

        Catch ex As Exception
            ' Every exception from the update, whatever its cause, produces this one message, and
            ' the caller stays on this form.
            MsgBox("Errore: I dati non sono corretti")
            conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' The End statement stops the whole application at once, so closing this form here also ends
    ''' the program after Fine and Conn.Close.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Fine()
        Conn.Close()
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The new collection is replaced straight away by the controls of Form.ActiveForm, which
        ' may be a different form than this one.
        Dim FormCollection As New Form.ControlCollection(Me)
        FormCollection = System.Windows.Forms.Form.ActiveForm.Controls
        Dim ControlObject As Control
        ' Only direct children are visited, so TextBoxes inside containers are not cleared.
        For Each ControlObject In FormCollection
            If TypeOf ControlObject Is TextBox Then
                ControlObject.Text = ""
            End If
        Next ControlObject

    End Sub
    ''' <summary>
    ''' Clears combo text and unchecks radio buttons among the direct children of ControlToCheck;
    ''' nested containers are not visited.
    ''' </summary>
    Private Sub ClearControls1(ByVal ControlToCheck As Control)
        Dim ctl As Control

        For Each ctl In ControlToCheck.Controls
            If TypeOf ctl Is ComboBox Then
                Dim TmpCheck As ComboBox = CType(ctl, ComboBox)
                TmpCheck.Text = ""
            End If
            If TypeOf ctl Is RadioButton Then
                Dim TmpCheck As RadioButton = CType(ctl, RadioButton)
                If TmpCheck.Checked Then
                    TmpCheck.Checked = False
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Hides this dialog instead of closing it, so its control values stay in place if it is shown
    ''' again, and makes DensitaCarico visible.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        DensitaCarico.Visible = True
        Me.Visible = False

    End Sub

    Private Sub TblRagioneSocialeBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblRagioneSocialeBindingSource.CurrentChanged

    End Sub

    Private Sub TblCittaBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblCittaBindingSource.CurrentChanged

    End Sub

    Private Sub TblProfessionistiBindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblProfessionistiBindingSource1.CurrentChanged

    End Sub

    Private Sub DataSet2BindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataSet2BindingSource.CurrentChanged

    End Sub

    ''' <summary>
    ''' Button2.Click is also handled by Button2_Click_1; both run on each click, and this one adds
    ''' no work.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ProfCorr = ComboProfessionista.Text
        CittaCorr = ComboCitta.Text
        AnagraficaCorr = ComboAnagrafica.Text
        If ProfCorr <> "" Then Prof_NonInElenco()
        If CittaCorr <> "" Then Citta_NonInElenco()
        If AnagraficaCorr <> "" Then Anagrafica_NonInElenco()
        ' A value declined above has been cleared from its combo: as in NuovoProgetto, an empty
        ' combo is refused and the combos are read again after the checks.
        If ComboProfessionista.Text = "" Then
            MsgBox("Selezionare un professionista dall'elenco o aggiungerne uno nuovo")
        ElseIf ComboCitta.Text = "" Then
            MsgBox("Selezionare una città dall'elenco o aggiungerne una nuova")
        ElseIf ComboAnagrafica.Text = "" Then
            MsgBox("Selezionare una ragione sociale dall'elenco o aggiungerne una nuova")
        Else
            ProfCorr = ComboProfessionista.Text
            CittaCorr = ComboCitta.Text
            AnagraficaCorr = ComboAnagrafica.Text
            If Not AggiornaDatiNuovoProgetto() Then Exit Sub
            If txtNomeProgetto.Text <> "" Then
                NomeProgetto = txtNomeProgetto.Text
                AggiornaRecord("NomeProgetto = ?", NomeProgetto)
            End If
            CaricaProgetto.TblRecordsTableAdapter.Fill(CaricaProgetto.DataSet51.tblRecords)
            DensitaCarico.Visible = True
            Me.Visible = False
        End If
    End Sub

    Private Sub txtNomeProgetto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNomeProgetto.TextChanged

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub ComboProfessionista_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboProfessionista.SelectedIndexChanged

    End Sub



    ''' <summary>
    ''' ComboCitta.SelectedIndexChanged also runs ComboCitta_SelectedIndexChanged; neither handler
    ''' does anything when the selection changes.
    ''' </summary>
    Private Sub ComboCitta_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCitta.SelectedIndexChanged

    End Sub

    Private Sub ComboAnagrafica_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAnagrafica.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shares cmdChiudi.Click with cmdChiudi_Click. Because that handler ends the process with End,
    ''' code added here would run only if this handler were called before it.
    ''' </summary>
    Private Sub cmdChiudi_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
