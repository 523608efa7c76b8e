' Runs the fire-load entry form. The two combo boxes are bound to the furniture and stored-goods
' catalogue tables, and picking an item copies its per-piece or per-cubic-metre value into the
' text box beside it. The plus buttons write the chosen item, its value and the typed quantity as
' a new detail row of the current project record, then call the density calculations; the goods
' row also carries the packaging factor held in valImballo. The panel buttons add or delete
' catalogue entries through input boxes and then refill the bound tables. Each database method
' calls Connessione and opens its own OleDb connection from ConnString, and the form shares state
' with the rest of the program through variables declared outside this class, such as
' IdRecordCorr, Area and DensCarInc.
Public Class ValorePerArredo
    ''' <summary>
    ''' Replaced with a fresh DataSet on each catalogue refresh; the combo boxes stay bound to
    ''' AlleTecDataSet, not to this object.
    ''' </summary>
    Private objDataSet As DataSet
    Private objDataView As DataView
    Private objCurrencyManager As CurrencyManager
    ''' <summary>
    ''' Shared between the catalogue insert and delete methods and the two refresh methods. When it
    ''' is True at refresh time, the refresh shows the last typed entry in the combo box and then
    ''' sets it back to False.
    ''' </summary>
    Private status As Boolean
    ''' <summary>
    ''' Hold the last trimmed input-box answers, so a refresh can show the new catalogue entry and
    ''' its value without reading them back from the table.
    ''' </summary>
    Private strArredo, strValorePerPezzo, strMerceInDeposito, strValoreMJm3 As String

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click
        Dim RispostaScelta As MsgBoxResult
        ' vbDefaultButton2 makes No the default, so pressing Enter keeps the project open.
        RispostaScelta = MsgBox("Hai scelto di abbandonare il progetto?", vbYesNo + vbQuestion + vbDefaultButton2, "Chiudi Progetto di calcolo")
        If RispostaScelta = vbYes Then
            ' The reset runs only on Yes: the session is marked closed, the forms are cleared and
            ' the project is marked new before this form hides and DensitaCarico is shown.
            Sessione = "chiusa"
            AzzeraForms()
            Progetto = "nuovo"
            FattoreRischio2.Close()
            Me.Visible = False
            DensitaCarico.Visible = True
        End If
    End Sub

    Private Sub ValorePerArredo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before the text boxes are cleared. Filling a bound table can
        ' select its first row and raise SelectedIndexChanged, which writes a value into the box
        ' beside the combo, so clearing afterwards gives the user a blank start.
        Me.TblMaterialeInDepositoTableAdapter.Fill(Me.AlleTecDataSet.tblMaterialeInDeposito)
        Me.TblArredoTableAdapter.Fill(Me.AlleTecDataSet.tblArredo)
        ComboArredo.Text = ""
        txtValoreMJPezzo.Text = ""
        txtQta.Text = ""
        ComboMatDep.Text = ""
        txtValoreMJm3.Text = ""
        txtQtaMerce.Text = ""
        SubDensCarInc = 0
        txtAreaComp.Text = ""

        ' Each time the form loads it starts with the no-packaging factor of 1, matching the
        ' unchecked CheckImballo box.
        valImballo = 1
    End Sub

    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        ' End stops the whole process at once, so the cleanup calls must come before it and any
        ' code placed after it would never run.
        Me.Close()
        Fine()
        Conn.Close()
        End
    End Sub

    Private Sub ComboArredo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboArredo.SelectedIndexChanged
        On Error GoTo FuoriRange
        ' SelectedItem is the bound DataRowView, so the value is read from the row's
        ' ValorePerPezzo column. If that read raises an error, for example when nothing is
        ' selected, the handler jumps to FuoriRange and blanks the combo text.
        txtValoreMJPezzo.Text = ComboArredo.SelectedItem("ValorePerPezzo")
Exit Sub
FuoriRange:
        ComboArredo.Text = ""

    End Sub

    Private Sub ComboMatDep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboMatDep.SelectedIndexChanged
        On Error GoTo FuoriRange
        ' Same pattern as the furniture combo, but it reads the ValorePerM3 column of the selected
        ' stored-goods row.
        txtValoreMJm3.Text = ComboMatDep.SelectedItem("ValorePerM3")
Exit Sub
FuoriRange:
        ComboMatDep.Text = ""

    End Sub

    Private Sub txtQtaMerce_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtaMerce.TextChanged
        On Error GoTo ErroreInserimentoNumeric

        If txtQtaMerce.Text = "" Then
            Exit Sub
        End If
        ' Val reads only the leading number, so "abc" gives 0 and "0.5" gives 0.5, and both are
        ' cleared here. Clearing the text raises this handler again, which then leaves at the
        ' empty-text check. Val always uses a period as the decimal point, so "2,5" reads as 2 and
        ' is kept.
        If Val(txtQtaMerce.Text) < 1 Then
            txtQtaMerce.Text = ""
        End If


        Exit Sub
ErroreInserimentoNumeric:
        txtQtaMerce.Text = ""
    End Sub

    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        ' Saving area and density comes first, then the current detail id is looked up, then
        ' FattoreRischio1 is shown. If the area box is empty, or the save fails, the save method
        ' shows a message and the form stays.
        If Not AggiornaDatiArredoMaterInDep() Then Exit Sub

        IdentificaIdDettaglioCorrente()
        FattoreRischio1.Visible = True
        Me.Visible = False

    End Sub
    Public Sub IdentificaIdDettaglioCorrente()

        Call Connessione()
        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        If objConn.State = ConnectionState.Open Then
            ' IdRecordCorr is concatenated into the WHERE clause as a number, so it must hold a
            ' numeric record id when this runs.
            Dim str As String = "SELECT * " & _
                                "FROM qryRecordsDettaglio " & _
                                "WHERE tblRecords.IdRecord =" & IdRecordCorr

            Dim obj As New OleDb.OleDbCommand(str, objConn)
            Dim objReader As OleDb.OleDbDataReader = obj.ExecuteReader()

            ' Every row overwrites IdDettaglioCorr, so with several detail rows the last one read
            ' wins. With no rows the variable keeps its earlier value.
            Do While objReader.Read()
                IdDettaglioCorr = objReader("tblDettaglio.idDettaglio")

            Loop
            objReader.Close()
            objReader = Nothing
            objConn.Close()
        Else
            MessageBox.Show("Il db non è ancora connesso", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    Public Function AggiornaDatiArredoMaterInDep() As Boolean
        Call Connessione()

        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        If txtAreaComp.Text = "" Then
            MsgBox("Inserire il valore dell'Area")
            objConn.Close()
            Exit Function
        End If
        ' Format returns a two-decimal string with a thousands separator that depends on the
        ' current culture, for example 1234.567 becomes 1,234.57 under an English culture. This
        ' formatted value is what is written to the record.
        DensCarInc = Format(DensCarInc, "#,##0.00")
        Area = txtAreaComp.Text
        ' The SET clause changes every detail row of the current record in one statement, because
        ' the WHERE clause filters only by idRecord.
        Dim str As String = "UPDATE qryRecordsDettaglio " & _
                             "SET Area = @area,DensCarInc = @a" & _
                             "   WHERE tblRecordsDettaglio.idRecord =" & IdRecordCorr
        Dim obj As New OleDb.OleDbCommand(str, objConn)


        ' OleDb binds parameters by position, not by name, so these two calls must stay in the
        ' same order as @area and @a in the SQL text.
        obj.Parameters.AddWithValue("@area", Area)
        obj.Parameters.AddWithValue("@a", DensCarInc)

        Try
            obj.ExecuteNonQuery()
            objConn.Close()
            AggiornaDatiArredoMaterInDep = True

        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            objConn.Close()
        End Try
    End Function

    Private Sub cmdAggAttivitaAlDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAggAttivitaAlDB.Click
        InserisciNuovoArredo()
    End Sub

    Public Sub InserisciNuovoArredo()
        status = False
        Call Connessione()
        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        ' InputBox returns an empty string when the user cancels. The two Trim calls make a
        ' cancel, or an answer made only of spaces, fail the check below.
        strArredo = Trim(InputBox("Inserire il nuovo arredo:"))
        strValorePerPezzo = Trim(InputBox("Inserire il valore del carico di incendio specifico del nuovo arredo:"))

        If strArredo <> "" And strValorePerPezzo <> "" Then


            ' Both values are bound to ? placeholders in order, name first and then value. The
            ' value is passed as the typed string, so the database converts it to the column's
            ' type.
            Dim str As String = "Insert into tblArredo(arredo,ValorePerPezzo) values("
            str = str & "?,"

            str = str & "?)"

            Dim obj As New OleDb.OleDbCommand(str, objConn)
            obj.Parameters.AddWithValue("@arredo", strArredo)
            obj.Parameters.AddWithValue("@valore", strValorePerPezzo)
            Try
                status = (obj.ExecuteNonQuery <> 0)
                If status = True Then
                    MsgBox("Inserimento effettuato con successo")

                    status = True
                End If

            Catch ex As Exception
                MsgBox("Errore: il campo Attività e/o il campo Valore nominale del carico d'incendio sono vuoti")
            End Try
        Else
            MsgBox("Prego inserire il nuovo arredo e il valore del carico di incendio specifico .")
        End If
        objConn.Close()
        ' Runs on every path, including a rejected input. After a successful insert the status
        ' field is True, so the refresh shows the new entry in the combo box.
        AggiornaCombobox()
    End Sub

    Private Sub AggiornaCombobox()
        objDataSet = New DataSet
        ' Refilling AlleTecDataSet.tblArredo is what updates the combo box, since the designer
        ' binds ComboArredo to that table through TblArredoBindingSource.
        Me.TblArredoTableAdapter.Fill(Me.AlleTecDataSet.tblArredo)
        objDataView = New DataView(objDataSet.Tables("arredo"))
        objCurrencyManager = CType(Me.BindingContext(objDataView), CurrencyManager)

        If status = True Then
            ComboArredo.Text = strArredo
            txtValoreMJPezzo.Text = strValorePerPezzo
            status = False
        End If
    End Sub

    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Delete()
        ' The combo text is cleared after Delete returns, whatever the outcome.
        ComboArredo.Text = ""
    End Sub

    Public Sub Delete()
        status = False
        Call Connessione()
        ' Apro la connessione
        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        ' SelectedValue comes from the ValueMember idArredo. It is Nothing when no row is
        ' selected, which the check below handles before building the SQL.
        Id = ComboArredo.SelectedValue
        MsgBox(Id)
        If Id Is Nothing OrElse IsDBNull(Id) Then
            MsgBox("Seleziona l'Arredo da eliminare dalla lista")

        Else
            ' Id is appended to the WHERE clause directly, so it must be the numeric idArredo
            ' taken from the combo's SelectedValue.
            Dim strSql As String = "Delete(tblArredo.idArredo)FROM(tblArredo)WHERE(tblArredo.idArredo)=" & Id
            Dim Risposta As MsgBoxResult
            ' The prompt shows the item name and its value, and vbDefaultButton2 makes No the
            ' default for this destructive step.
            Risposta = MsgBox("Confermi l'eliminazione della Tipologia " & ComboArredo.Text & " (" & txtValoreMJPezzo.Text & ") ?", vbYesNo + vbCritical + vbDefaultButton2, "Cancellazione Item")
            If Risposta = vbYes Then
                Dim obj As New OleDb.OleDbCommand(strSql, objConn)
                ' The status field is set from the row count, so the refresh called next also sees
                ' it.
                status = (obj.ExecuteNonQuery <> 0)

                If status = True Then
                    MsgBox("Item cancellato con successo")
                    txtValoreMJPezzo.Text = ""
                    AggiornaCombobox()
                End If
            End If
        End If
        objConn.Close()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        InserisciNuovaMerceInDeposito()
    End Sub

    Public Sub InserisciNuovaMerceInDeposito()
        status = False
        Call Connessione()
        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        strMerceInDeposito = Trim(InputBox("Inserire la nuova merce in deposito:"))
        strValoreMJm3 = Trim(InputBox("Inserire il valore del carico di incendio specifico dela nuova merce in deposito:"))

        If strMerceInDeposito <> "" And strValoreMJm3 <> "" Then


            Dim str As String = "Insert into tblMaterialeInDeposito(MaterialeInDeposito,ValorePerM3) values("
            str = str & "?,"

            str = str & "?)"

            Dim obj As New OleDb.OleDbCommand(str, objConn)
            obj.Parameters.AddWithValue("@merce", strMerceInDeposito)
            obj.Parameters.AddWithValue("@valore", strValoreMJm3)
            Try
                status = (obj.ExecuteNonQuery <> 0)
                If status = True Then
                    MsgBox("Inserimento effettuato con successo")
                    status = True
                End If

            Catch ex As Exception
                MsgBox("Errore: il campo Merce in Deposito e/o il campo Valore nominale del carico d'incendio sono vuoti")
            End Try
        Else
            MsgBox("Prego inserire la nuova merce in deposito e il valore del carico di incendio specifico .")
        End If
        objConn.Close()
        ' As with furniture, the refresh runs even when the input was rejected, and after a
        ' successful insert the new goods name and value are shown.
        AggiornaComboMatDep()
    End Sub

    Private Sub AggiornaComboMatDep()
        objDataSet = New DataSet
        ' The goods combo follows AlleTecDataSet.tblMaterialeInDeposito through its binding source,
        ' so this refill is what shows the change.
        Me.TblMaterialeInDepositoTableAdapter.Fill(Me.AlleTecDataSet.tblMaterialeInDeposito)
        objDataView = New DataView(objDataSet.Tables("MaterialeInDeposito"))
        objCurrencyManager = CType(Me.BindingContext(objDataView), CurrencyManager)

        If status = True Then
            ComboMatDep.Text = strMerceInDeposito
            txtValoreMJm3.Text = strValoreMJm3
            status = False
        End If
    End Sub

    Public Sub CancellaMaterialeInDeposito()
        status = False
        Call Connessione()
        ' Apro la connessione
        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        ' SelectedValue is idMaterialeInDeposito, the combo's ValueMember.
        Id = ComboMatDep.SelectedValue
        MsgBox(Id)
        If Id Is Nothing OrElse IsDBNull(Id) Then
            MsgBox("Seleziona la merce in deposito da eliminare dalla lista")

        Else
            Dim strSql As String = "Delete(tblMaterialeInDeposito.idMaterialeInDeposito)FROM(tblMaterialeInDeposito)WHERE(tblMaterialeInDeposito.idMaterialeInDeposito)=" & Id
            Dim Risposta As MsgBoxResult
            Risposta = MsgBox("Confermi l'eliminazione della Merce in deposito " & ComboMatDep.Text & " (" & txtValoreMJm3.Text & ") ?", vbYesNo + vbCritical + vbDefaultButton2, "Cancellazione Item")
            If Risposta = vbYes Then
                Dim obj As New OleDb.OleDbCommand(strSql, objConn)
                status = (obj.ExecuteNonQuery <> 0)

                If status = True Then
                    MsgBox("Item cancellato con successo")
                    txtValoreMJm3.Text = ""
                    AggiornaComboMatDep()
                End If
            End If
        End If
        objConn.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CancellaMaterialeInDeposito()
        ComboMatDep.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A zero IdRecordCorr means no project record has been picked yet, so IdRecordCorrente is
        ' called to set one before the detail row is inserted under it.
        If IdRecordCorr = 0 Then
            IdRecordCorrente()
        End If
        ' The insert comes before the two calculations so they can include the new row. If the
        ' insert stops early for a missing field, the calculations still run on the existing rows.
        InserisciDatiArredo()
        CalcoloDensCarInc()
        CalcoloDensCarIncArea()

    End Sub
    Public Sub InserisciDatiArredo()
        Dim status As Boolean
        Call Connessione()

        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        ' Validation happens after the connection is opened; on an empty combo, value or quantity
        ' the method returns and nothing is inserted.
        If ComboArredo.Text = "" Then
            MsgBox("Selezionare un tipo di arredo")
            objConn.Close()
            Exit Sub
        End If
        Arredo = ComboArredo.Text
        If txtValoreMJPezzo.Text = "" Then
            MsgBox("Inserire il valore del carico di incendio specifico dell'arredo")
            objConn.Close()
            Exit Sub
        End If
        ValorePerPezzo = txtValoreMJPezzo.Text

        If txtQta.Text = "" Then
            MsgBox("Inserire la quantità degli arredi")
            objConn.Close()
            Exit Sub
        End If
        QtaArredo = txtQta.Text
        ' IdRecordCorr goes into the values list as a literal, and the other three fields are
        ' bound positionally as @c, @d, @q, so the AddWithValue calls must keep that order.
        Dim str As String = "INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord,Arredo,ValorePerPezzo,QtaArredo) values(" & IdRecordCorr & ",@c,@d,@q)"

        Dim obj As New OleDb.OleDbCommand(str, objConn)


        obj.Parameters.AddWithValue("@c", Arredo)
        obj.Parameters.AddWithValue("@d", ValorePerPezzo)
        obj.Parameters.AddWithValue("@q", QtaArredo)

        Try
            status = (obj.ExecuteNonQuery <> 0)
            If status = True Then
                MsgBox("L'arredo è stato inserito con successo")

                ComboArredo.Text = ""
                txtValoreMJPezzo.Text = ""
                txtQta.Text = ""
                ' OperazioneDatiArredo is set to "InserimentoArredo" only after a row was actually
                ' inserted.
                OperazioneDatiArredo = "InserimentoArredo"
                objConn.Close()
            End If

        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti e non sono stati inseriti")
            objConn.Close()
        End Try
    End Sub
    Public Sub AggiornaDatiArredo()
        Dim status As Boolean
        Call Connessione()

        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        If ComboArredo.Text = "" Then
            MsgBox("Selezionare un tipo di arredo")
            objConn.Close()
            Exit Sub
        End If
        Arredo = ComboArredo.Text
        ValorePerPezzo = txtValoreMJPezzo.Text

        If txtQta.Text = "" Then
            MsgBox("Inserire la quantità degli arredi")
            objConn.Close()
            Exit Sub
        End If
        QtaArredo = txtQta.Text
        Dim str As String = "UPDATE qryRecordsDettaglio " & _
                             "SET Arredo = @c,ValorePerPezzo = @d, " & _
                             "QtaArredo = @q  " & _
                             "WHERE tblRecordsDettaglio.idRecord =" & IdRecordCorr
        MsgBox(str)
        Dim obj As New OleDb.OleDbCommand(str, objConn)


        obj.Parameters.AddWithValue("@c", Arredo)
        obj.Parameters.AddWithValue("@d", ValorePerPezzo)
        obj.Parameters.AddWithValue("@q", QtaArredo)

        Try
            status = (obj.ExecuteNonQuery <> 0)
            If status = True Then
                MsgBox("Inserimento effettuato con successo")
                objConn.Close()
            End If

        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            objConn.Close()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If IdRecordCorr = 0 Then
            IdRecordCorrente()
        End If
        InserisciDatiMaterInDep()
        CalcoloDensCarInc()
        CalcoloDensCarIncArea()
        ' Unchecking raises CheckedChanged, which sets valImballo back to 1, so the next goods row
        ' starts without the packaging factor.
        CheckImballo.Checked = False

    End Sub

    Public Sub InserisciDatiMaterInDep()
        Dim status As Boolean
        Call Connessione()

        Dim objConn As New OleDb.OleDbConnection(ConnString)
        objConn.Open()
        If ComboMatDep.Text = "" Then
            MsgBox("Selezionare un tipo di merce in deposito")
            objConn.Close()
            Exit Sub
        End If
        MaterialeInDeposito = ComboMatDep.Text
        If txtValoreMJm3.Text = "" Then
            MsgBox("Inserire il valore del carico di incendio specifico della merce in deposito")
            objConn.Close()
            Exit Sub
        End If
        ValorePerM3 = txtValoreMJm3.Text

        If txtQtaMerce.Text = "" Then
            MsgBox("Inserire la quantità degli arredi")
            objConn.Close()
            Exit Sub
        End If
        QtaMerce = txtQtaMerce.Text

        ' Five columns: the record id as a literal, then four positional parameters. The last one,
        ' @e, carries valImballo, which is 1 or 1.1 depending on CheckImballo.
        Dim str As String = "INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord,MaterialeInDeposito,ValorePerM3,QtaMerce,Imballo) values(" & IdRecordCorr & ",@c,@d,@q,@e )"

        Dim obj As New OleDb.OleDbCommand(str, objConn)


        obj.Parameters.AddWithValue("@c", MaterialeInDeposito)
        obj.Parameters.AddWithValue("@d", ValorePerM3)
        obj.Parameters.AddWithValue("@q", QtaMerce)
        obj.Parameters.AddWithValue("@e", valImballo)

        Try
            status = (obj.ExecuteNonQuery <> 0)
            If status = True Then
                MsgBox("La merce in deposito è stata inserita con successo")

                ComboMatDep.Text = ""
                txtValoreMJm3.Text = ""
                txtQtaMerce.Text = ""
                ' OperazioneDatiMaterInDep is set to "InserimentoMaterInDep" only on a successful
                ' insert; a failed insert leaves it as it was.
                OperazioneDatiMaterInDep = "InserimentoMaterInDep"
                objConn.Close()
            End If

        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti e non sono stati inseriti")
            objConn.Close()
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        VisualizzaArredoMerci.Show()
    End Sub

    Private Sub CheckImballo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckImballo.CheckedChanged
        ' The checked state maps to a packaging factor: checked gives 1.1, unchecked gives 1. The
        ' value is stored only in valImballo and is read when the next goods row is inserted.
        If CheckImballo.Checked = True Then
            valImballo = 1.1
        ElseIf CheckImballo.Checked = False Then
            valImballo = 1
        End If
    End Sub

    Private Sub txtAreaComp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAreaComp.TextChanged
        ' Empty, zero or non-numeric text all give Val = 0: the box is cleared and the shown
        ' density is set to 0. Clearing raises this handler again, and it takes the same branch.
        If Val(txtAreaComp.Text) = 0 Then
            txtAreaComp.Text = ""
            Valoreqf.Text = 0
            Exit Sub
        ElseIf Val(txtAreaComp.Text) > 0 Then
            Area = Val(txtAreaComp.Text)
        End If
        CalcoloDensCarIncArea()
    End Sub

    Private Sub txtQta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQta.TextChanged
        On Error GoTo ErroreInserimentoNumeric

        If txtQta.Text = "" Then
            Exit Sub
        End If
        ' Quantities below one piece are rejected by clearing the box. As with the goods quantity,
        ' a cleared box passes through this handler once more and leaves at the empty check.
        If Val(txtQta.Text) < 1 Then
            txtQta.Text = ""
        End If

        Exit Sub
ErroreInserimentoNumeric:
        txtQta.Text = ""
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        qf.Visible = False
        Valoreqf.Visible = True
        Valoreqf.Text = DensCarInc
    End Sub


End Class
