' Lets the user pick an activity type from the tblAttivita catalogue, loads its specific fire load
' and 80% fractile into text boxes, and multiplies them into totAttivita, which CInt rounds to a
' whole number and Valoreqf shows. The text-changed handlers recompute or blank values as the user
' types, so the boxes keep each other consistent. Catalogue rows are added through two input boxes
' or deleted after confirmation; each operation opens its own OLE DB connection from ConnString
' after Connessione, and the bound table is refilled afterwards. On Avanti the inputs are checked
' in order, copied into shared fields, and written to qryRecordsDettaglio: an insert the first
' time, an update afterwards, as chosen by OperazioneDatiAttivita. Other routines start a PDF
' reader on Circolare.pdf.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices

Public Class ValorePerAttivita
    ''' <summary>
    ''' objDataSet, objDataView and objCurrencyManager are rebuilt by AggiornaCombobox on every
    ''' refresh.
    ''' </summary>
    Dim objDataSet As DataSet
    Dim objDataView As DataView
    Dim objCurrencyManager As CurrencyManager
    ''' <summary>
    ''' strAttivita and strValoreNomCarInc keep the entry last typed in InserisciNuovaAttivita, so
    ''' AggiornaCombobox can show it after the refill.
    ''' </summary>
    Dim strAttivita As String
    Dim strValoreNomCarInc As String
    ''' <summary>
    ''' status is True only between a successful catalogue insert and the next AggiornaCombobox,
    ''' which reads it and resets it; Delete sets it False, so a refill after a deletion selects
    ''' nothing.
    ''' </summary>
    Dim status As Boolean
    Dim AppPath As String

    Private Sub ValorePerAttivita_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Fine runs whenever the form closes, by any route, not only through cmdChiudi.
        Fine()
    End Sub

    Private Sub ValorePerAttivita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TblAttivitaTableAdapter.Fill(Me.AlleTecDataSet.tblAttivita)

        ' ClearBeforeFill is set on this adapter in the designer, so the second Fill replaces the
        ' rows instead of duplicating them.
        Me.TblAttivitaTableAdapter.Fill(Me.AlleTecDataSet.tblAttivita)
        ' Blanking the text leaves no row visibly chosen at start, so the value boxes stay empty
        ' until the user picks one.
        ComboAttivita.Text = ""

    End Sub

    ''' <summary>
    ''' SelectedItem is a row view of tblAttivita and is indexed late-bound by column name. A DBNull
    ''' in ValoreNomCarInc or Frattile80 makes CStr fail, and the handler then blanks the combo
    ''' text.
    ''' </summary>
    Private Sub ComboAttivita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAttivita.SelectedIndexChanged
        On Error GoTo L1
        If ComboAttivita.Text = "" Then Exit Sub
        txtFrattile.Text = ""
        ' The value is set before the fractile because txtFrattile_TextChanged multiplies by
        ' txtValoreMJm2 and clears itself when that box holds no number.
        txtValoreMJm2.Text = CStr(ComboAttivita.SelectedItem("ValoreNomCarInc"))
        txtFrattile.Text = CStr(ComboAttivita.SelectedItem("Frattile80"))
L0:
        Exit Sub
L1:
        ComboAttivita.Text = ""
        Resume L0
    End Sub

    ''' <summary>
    ''' ComboFrattile is hidden in the designer, so the user cannot change it while it stays hidden.
    ''' A load of 1 or less is refused and totAttivita is set to 0; otherwise the product is rounded
    ''' by CInt, e.g. 163 × 1,05 = 171,15 gives 171.
    ''' </summary>
    Private Sub ComboFrattile_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFrattile.SelectedIndexChanged
        If Me.txtValoreMJm2.Text = "" Then
            MsgBox("Selezionare una tipologia in elenco e dopo il valore di frattile")
            totAttivita = 0
        ElseIf CType(Me.txtValoreMJm2.Text, Double) <= 1 Then
            MsgBox("Inserire un valore attendibile del carico d'incendio")
            totAttivita = 0
        Else
            totAttivita = CInt(CType(Me.txtValoreMJm2.Text, Double) * CType(Me.ComboFrattile.Text, Double))
            ' Showing Valoreqf and hiding qf and f puts the number where the q f symbol of the
            ' displayed formula stood.
            Me.Valoreqf.Visible = True
            Me.Valoreqf.Text = Format(totAttivita, "#,##0.00")
            Me.qf.Visible = False
            Me.f.Visible = False
        End If
    End Sub

    Private Sub ComboFrattile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboFrattile.TextChanged

        ' Only numbers strictly between 1 and 2 survive; anything else, including the list values
        ' 1 and 2, is blanked.
        If IsNumeric(ComboFrattile.Text) Then
            If CType(ComboFrattile.Text, Double) <= 1 Or CType(ComboFrattile.Text, Double) >= 2 Then
                ComboFrattile.Text = ""
            End If
        Else
            ComboFrattile.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Recomputes totAttivita only when txtFrattile also holds text, then normalises the box. Val
    ''' reads up to the first character it cannot use and takes a period as the decimal sign, so
    ''' empty text or 'abc' becomes '0', '0.5' is blanked, and '12,5' counts as 12 and is kept.
    ''' </summary>
    Private Sub txtValoreMJm2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValoreMJm2.TextChanged
        On Error GoTo L1
        If Me.txtFrattile.Text <> "" And Me.txtValoreMJm2.Text <> "" Then
            ' If CType cannot convert either text, execution jumps to L1, which blanks the value
            ' box.
            totAttivita = CInt(CType(Me.txtValoreMJm2.Text, Double) * CType(Me.txtFrattile.Text, Double))
            Me.Valoreqf.Text = Format(totAttivita, "#,##0.00")
        End If

        If Val(Me.txtValoreMJm2.Text) = 0 Then
            Me.txtValoreMJm2.Text = "0"
        ElseIf Val(Me.txtValoreMJm2.Text) < 1 Then
            Me.txtValoreMJm2.Text = ""
        End If
L0:
        Exit Sub
L1:
        Me.txtValoreMJm2.Text = ""
        Resume L0
    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosed, which already runs Fine, before the explicit call here; End then
    ''' ends the whole application.
    ''' </summary>
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()
        Fine()
        Conn.Close()
        End
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. A totAttivita of 0 is the marker
    ''' the fractile handlers leave when the load is unusable.
    ''' </summary>
    Private Sub cmdAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAvanti.Click
        If Me.txtValoreMJm2.Text = "" Then
            MsgBox("Selezionare una tipologia in elenco")
            Exit Sub
        ElseIf Me.txtFrattile.Text = "" Then
            MsgBox("Selezionare una tipologia in elenco e dopo il valore di Frattile")
            Exit Sub
        ElseIf totAttivita = 0 Then
            MsgBox("Inserire un valore attendibile di carico d'incendio")
            Exit Sub
        ElseIf Me.txtAreaComp.Text = "" Then
            MsgBox("Prego inserire il valore dell'area del compartimento")
            Exit Sub
        ElseIf Me.txtAreaComp.Text.IndexOfAny(".") > 0 Then
            MsgBox("Esprimere il separatore dei decimali con la virgola ',' e non con il punto '.'")
            Exit Sub
        Else
            ' DensCarInc is parsed back from the formatted Valoreqf text, so it holds the
            ' CInt-rounded product. CInt also rounds the area and the load, e.g. 126,6 becomes 127
            ' under a comma-decimal culture.
            DensCarInc = CDbl(Me.Valoreqf.Text)
            Area = CInt(Me.txtAreaComp.Text)
            TipologiaAttivita = Me.ComboAttivita.Text
            CarIncSpecif = CInt(Me.txtValoreMJm2.Text)
            Frattile = CDbl(Me.txtFrattile.Text)


            ' After the first successful InserisciDatiAttivita the flag reads InserimentoAttività,
            ' so later passes update the same record instead of inserting another.
            If OperazioneDatiAttivita = "InserimentoAttività" Then
                Call AggiornaDatiAttivita()
            Else
                ' IdRecordCorrente runs before the insert, whose SQL embeds IdRecordCorr.
                IdRecordCorrente()
                Call InserisciDatiAttivita()
                ' A failed insert leaves the flag unset, and the form stays.
                If OperazioneDatiAttivita <> "InserimentoAttività" Then Exit Sub
            End If
            FattoreRischio1.Visible = True
            Me.Visible = False


        End If

    End Sub

    Private Sub cmdIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndietro.Click

        Dim TestoMessaggio As String
        Dim BottoniMessaggio As Integer
        Dim TitoloMessaggio As String
        Dim Risposta As MsgBoxResult

        TestoMessaggio = "Hai scelto di abbandonare il progetto?"
        ' DefaultButton2 makes No the default, so pressing Enter keeps the project.
        BottoniMessaggio = MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2
        TitoloMessaggio = "Chiudi Progetto di calcolo"

        Risposta = (MsgBox(TestoMessaggio, BottoniMessaggio, TitoloMessaggio))
        ' On Yes the session is marked closed, the forms are reset, and control returns to
        ' DensitaCarico.
        If Risposta = MsgBoxResult.Yes Then
            Sessione = "chiusa"
            AzzeraForms()
            Progetto = "nuovo"
            FattoreRischio2.Close()
            Me.Visible = False
            DensitaCarico.Visible = True
        End If

    End Sub

    Private Sub txtAreaComp_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAreaComp.LostFocus

        ' This only warns; focus still leaves, and the text stays as typed.
        If Me.txtAreaComp.Text.IndexOfAny(".") > 0 Then
            MsgBox("Esprimere il separatore dei decimali con la virgola ',' e non con il punto '.'")
            Exit Sub
        End If

    End Sub

    Private Sub txtAreaComp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAreaComp.TextChanged

        If Me.txtAreaComp.Text = "" Then Exit Sub
        ' Values below 1 are blanked, including 0 and text Val cannot read; Val stops at a comma,
        ' so '0,5' reads as 0.
        If Val(Me.txtAreaComp.Text) < 1 Then
            Me.txtAreaComp.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Reads the catalogue row for the shared Id and copies its load into txtValoreMJm2 and its
    ''' description into Nota. The ? placeholder is bound by position, so the parameter name has no
    ''' effect.
    ''' </summary>
    Public Sub Assegna_Valori()

        Dim MyCommand As OleDbCommand
        Dim MyReader As OleDbDataReader
        Dim sql As String
        Dim ValoreNulloNomCarInc As Object
        Dim ValoreNulloDescrizione As Object

        sql = "SELECT idAttivita,Attivita,ValoreNomCarInc,Descrizione FROM tblAttivita where idAttivita = ?"

        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()
        If Conn.State = ConnectionState.Open Then

            MyCommand = New OleDbCommand(sql, Conn)
            MyCommand.Parameters.AddWithValue("@id", Id)
            MyReader = MyCommand.ExecuteReader
            Do While MyReader.Read()

                ValoreNulloNomCarInc = IsDBNull(MyReader("ValoreNomCarInc"))
                If ValoreNulloNomCarInc = True Then
                    'annullo il valore del NomCarInc perchè non ho nessun valore, quindi sarà vuoto
                    Me.txtValoreMJm2.Text = ""
                Else
                    Me.txtValoreMJm2.Text = MyReader("ValoreNomCarInc")
                End If

                ValoreNulloDescrizione = IsDBNull(MyReader("Descrizione"))
                If ValoreNulloDescrizione = True Then
                    'annullo il valore della descrizione perchè non ho nessun valore, quindi sarà vuoto
                    Me.Nota.Text = ""
                Else
                    Me.Nota.Text = MyReader("Descrizione")
                End If


            Loop
            MyReader.Close()
            MyReader = Nothing
            Conn.Close()
        End If


    End Sub

    Private Sub cmdAggAttivitaAlDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAggAttivitaAlDB.Click
        Call InserisciNuovaAttivita()
    End Sub

    ''' <summary>
    ''' Asks for a name and a nominal load. After Trim both must be non-empty, or nothing is
    ''' inserted; a cancelled input box returns an empty string. The catalogue is refilled in every
    ''' case.
    ''' </summary>
    Public Sub InserisciNuovaAttivita()

        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()
        status = False

        strAttivita = Trim(InputBox("Inserisci la nuova attività:"))
        strValoreNomCarInc = Trim(InputBox("Inserisci il nuovo valore nominale del carico d'incendio:"))
        If strAttivita <> "" And strValoreNomCarInc <> "" Then
            ' OLE DB binds ? placeholders by position, so the parameters must be added in column
            ' order: the name, then the value.
            Dim str As String = "Insert into tblAttivita(attivita,ValoreNomCarInc) values(?,?)"

            Dim Ris As Boolean
            Dim cmd_Aggiungi As New OleDb.OleDbCommand(str, Conn)
            cmd_Aggiungi.Parameters.AddWithValue("@attivita", strAttivita)
            cmd_Aggiungi.Parameters.AddWithValue("@valore", strValoreNomCarInc)
            Try
                ' ExecuteNonQuery returns the number of affected rows, so CBool is True when one
                ' row was inserted.
                Ris = CBool(cmd_Aggiungi.ExecuteNonQuery())
                If Ris = True Then
                    MsgBox("Inserimento effettuato con successo")
                    status = True
                End If
            Catch ex As Exception
                MsgBox("Errore: il campo Attività e/o il campo Valore nominale del carico d'incendio sono vuoti")
            End Try

        End If
        Conn.Close()
        Call AggiornaCombobox()
    End Sub

    ''' <summary>
    ''' Refills tblAttivita so the bound combo shows the current rows; after a successful insert it
    ''' also puts the new name and value into the boxes.
    ''' </summary>
    Private Sub AggiornaCombobox()
        objDataSet = New DataSet()

        TblAttivitaTableAdapter.Fill(Me.AlleTecDataSet.tblAttivita)
        objDataView = New DataView(objDataSet.Tables("attivita"))
        objCurrencyManager = CType(Me.BindingContext(objDataView), CurrencyManager)
        If status = True Then
            Me.ComboAttivita.Text = strAttivita
            Me.txtValoreMJm2.Text = strValoreNomCarInc
            status = False
        End If
    End Sub

    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Delete()
        ComboAttivita.Text = ""
    End Sub

    ''' <summary>
    ''' Takes the Id from the combo's SelectedValue, which is idAttivita, and deletes that row after
    ''' a confirmation that defaults to No. On success the value box is cleared and the catalogue
    ''' refilled.
    ''' </summary>
    Public Sub Delete()

        Dim str As String

        Dim TestoMessaggio As String
        Dim BottoniMessaggio As Integer
        Dim TitoloMessaggio As String
        Dim Risposta As MsgBoxResult

        status = False
        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()

        ' Id is shared, so this also changes the row that Assegna_Valori reads.
        Id = Me.ComboAttivita.SelectedValue
        If Id Is Nothing OrElse IsDBNull(Id) Then
            MsgBox("Seleziona l'attività da eliminare dalla lista")
            Conn.Close()
            Exit Sub
        End If

        str = "Delete(tblAttivita.idAttivita)FROM(tblAttivita)WHERE(tblAttivita.idAttivita)=?"

        TestoMessaggio = "Confermi l'eliminazione della Tipologia " & ComboAttivita.Text & " (" & Me.txtValoreMJm2.Text & ") ?"
        BottoniMessaggio = MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2
        TitoloMessaggio = "Cancellazione Item"
        Risposta = (MsgBox(TestoMessaggio, BottoniMessaggio, TitoloMessaggio))

        If Risposta = MsgBoxResult.Yes Then

            Dim Ris As Boolean
            Dim cmd_Elimina As New OleDb.OleDbCommand(str, Conn)
            cmd_Elimina.Parameters.AddWithValue("@id", Id)

            Ris = CBool(cmd_Elimina.ExecuteNonQuery())
            If Ris = True Then
                MsgBox("Item cancellato con successo")
                Me.txtValoreMJm2.Text = ""
                AggiornaCombobox()
            End If
        End If
        Conn.Close()
    End Sub

    Public Sub InserisciDatiAttivita()

        Dim str As String
        Dim Ris As Boolean

        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()

        ' The placeholders are bound by position, in the order @c, @d, @e in which they appear.
        ' Whole numbers are concatenated into the text, while the decimal and text values go as
        ' parameters; a concatenated decimal written with a comma would split the values list.
        str = "INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord,DensCarInc,TipologiaAttivita,CarIncSpecif,Frattile,Area,TotAttivita) values(" _
               & IdRecordCorr & ",@c,@d," _
              & CarIncSpecif & ",@e," _
              & Area & "," & totAttivita & ")"

        Dim cmd As New OleDb.OleDbCommand(str, Conn)

        cmd.Parameters.AddWithValue("@c", DensCarInc)
        cmd.Parameters.AddWithValue("@d", TipologiaAttivita)
        cmd.Parameters.AddWithValue("@e", Frattile)

        Try
            Ris = CBool(cmd.ExecuteNonQuery())
            If Ris = True Then
                ' Setting the flag here makes the next cmdAvanti call AggiornaDatiAttivita for
                ' this record.
                OperazioneDatiAttivita = "InserimentoAttività"
                'chiudo la connessione con il DB
                Conn.Close()
            End If
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            Conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Updates the detail row of IdRecordCorr from the shared fields, binding the same three
    ''' placeholders in order. DensCarInc is first rounded to two decimals by a round trip through
    ''' Format and CDbl in the current culture, e.g. 171,156 becomes 171,16.
    ''' </summary>
    Public Sub AggiornaDatiAttivita()

        Dim Ris As Boolean
        Dim str As String


        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()

        ' energia non inserita nell'aggiornamento

        DensCarInc = CDbl(Format(DensCarInc, "#,##0.00"))

        'GENNAIO 2010. Modificato il totalizzatore CarIncSpecif e DensCarInc qryRecordsDettaglio e cambiato in qryRecordsDettaglio per motivi di compatibilità delle 
        'quey esistenti con le nuove aggiunte  nell'ambito della versione compilativa AlleTec alla rev.04
        str = "UPDATE qryRecordsDettaglio SET DensCarInc = @c," _
              & "TipologiaAttivita = @d," _
              & "CarIncSpecif=" & CarIncSpecif & "," _
              & "Frattile = @e, Area =  " & Area & "," _
              & "totAttivita = " & totAttivita & "  WHERE tblRecordsDettaglio.idRecord =" & IdRecordCorr


        Dim cmd As New OleDb.OleDbCommand(str, Conn)
        cmd.Parameters.AddWithValue("@c", DensCarInc)
        cmd.Parameters.AddWithValue("@d", TipologiaAttivita)
        cmd.Parameters.AddWithValue("@e", Frattile)

        Try
            Ris = CBool(cmd.ExecuteNonQuery())
            If Ris = True Then
                Conn.Close()
            End If
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            Conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Shows one message box per row of qryRecordsDettaglio, with its idRecord and
    ''' TipologiaAttivita.
    ''' </summary>
    Private Sub LeggiValoriTabella()
        Dim MyCommand As OleDbCommand
        Dim MyReader As OleDbDataReader
        Dim sql As String

        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()
        If Conn.State = ConnectionState.Open Then
            sql = "SELECT * FROM qryRecordsDettaglio"

            MyCommand = New OleDbCommand(sql, Conn)
            MyReader = MyCommand.ExecuteReader

            Do While MyReader.Read()
                MsgBox(MyReader("idRecord") & " - " & MyReader("TipologiaAttivita"))
            Loop
            MyReader.Close()
            MyReader = Nothing
            Conn.Close()
        Else
            MessageBox.Show("Il db non è ancora connesso", "Attenzione", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub


    ''' <summary>
    ''' Overwrites every shared detail field, IdRecordCorr and totAttivita included, with fixed
    ''' values and inserts them; calling it replaces whatever cmdAvanti stored.
    ''' </summary>
    Public Sub InserisciValoriTabella()
        Dim Ris As Boolean
        Dim str As String

        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()

        IdRecordCorr = 25
        DensCarInc = 14.56
        TipologiaAttivita = "Vapori infiammabili, impianto per l'assorbimento di"
        CarIncSpecif = 163
        Frattile = 1.05
        Area = 126
        totAttivita = 555


        str = "INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord,DensCarInc,TipologiaAttivita,CarIncSpecif,Frattile,Area,TotAttivita) values(" _
             & IdRecordCorr & ",@c,@d," _
              & CarIncSpecif & ",@e," _
              & Area & "," & totAttivita & ")"

        Dim cmd As New OleDb.OleDbCommand(str, Conn)
        cmd.Parameters.AddWithValue("@c", DensCarInc)
        cmd.Parameters.AddWithValue("@d", TipologiaAttivita)
        cmd.Parameters.AddWithValue("@e", Frattile)

        Try
            Ris = CBool(cmd.ExecuteNonQuery())
            If Ris = True Then
                MsgBox("Aggiornamento effettuato con successo")
                Conn.Close()
            End If
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            Conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Works like InserisciValoriTabella but updates record 24 with its own fixed values.
    ''' </summary>
    Public Sub AggiornaTabella()
        Dim Ris As Boolean
        Dim str As String
        Connessione()
        Dim Conn As New System.Data.OleDb.OleDbConnection(ConnString)
        Conn.Open()
        IdRecordCorr = 24
        DensCarInc = 10
        TipologiaAttivita = "Vapori infiammabili, impianto per l'assorbimento di"
        CarIncSpecif = 163
        Frattile = 1.05
        Area = 126
        totAttivita = 325

        str = "UPDATE qryRecordsDettaglio SET DensCarInc = @c," _
              & "TipologiaAttivita = @d," _
              & "CarIncSpecif=" & CarIncSpecif & "," _
              & "Frattile = @e, Area =  " & Area & "," _
              & "totAttivita = " & totAttivita & "  WHERE tblRecordsDettaglio.idRecord =" & IdRecordCorr

        Dim cmd As New OleDb.OleDbCommand(str, Conn)
        cmd.Parameters.AddWithValue("@c", DensCarInc)
        cmd.Parameters.AddWithValue("@d", TipologiaAttivita)
        cmd.Parameters.AddWithValue("@e", Frattile)

        Try
            Ris = CBool(cmd.ExecuteNonQuery())
            If Ris = True Then
                MsgBox("Inserimento effettuato con successo")
                Conn.Close()
            End If
        Catch ex As Exception
            MsgBox("Errore: I dati non sono corretti")
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Button1 is disabled and hidden in the designer. The handler tries ten fixed reader paths in
    ''' order and opens the circular PDF with the first one found. If none exists, the loop ends
    ''' with valore at 10, where the array holds Nothing; File.Exists then returns False, and
    ''' AcrobatNonPresente is called.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim PathAcrobat() As String = New String(10) {"C:\Programmi\Adobe\Reader 7.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 8.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 9.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 10.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 11.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 7.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 8.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 9.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 10.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 11.0\Reader\AcroRd32.exe",
        Nothing}
        Dim valore As Integer

        ' valore starts at 0, the default for an Integer, so the loop covers indexes 0 to 9.
        For valore = valore To 9
            If IO.File.Exists(PathAcrobat(valore)) Then
                System.Diagnostics.Process.Start(PathAcrobat(valore), "C:\Alletec\Circolare.pdf")
                Exit For
            End If
        Next
        If IO.File.Exists(PathAcrobat(valore)) Then
            Exit Sub
        Else
            Call MyProcess.AcrobatNonPresente()
        End If
    End Sub

    ''' <summary>
    ''' Returns True for an existing path that is not a directory. If GetAttr raises, On Error
    ''' Resume Next skips the assignment, and the function returns False.
    ''' </summary>
    Function EsisteFile(ByVal NomeFile As String) As Boolean
        On Error Resume Next
        EsisteFile = (GetAttr(NomeFile) And FileAttribute.Directory) = 0
    End Function

    ''' <summary>
    ''' Starts the reader by file name from a fixed working directory, maximised; any error on start
    ''' is shown as its description.
    ''' </summary>
    Private Sub Apri()
        On Error GoTo Gestione_Errore

        Dim VariabileProcesso As New Process

        With VariabileProcesso.StartInfo
            .Arguments = "C:\AlleTec\Circolare.pdf"
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Maximized
            .WorkingDirectory = "C:\Programmi\Adobe\Reader 9.0\Reader\"
            .FileName = "AcroRd32.exe"
        End With

        VariabileProcesso.Start()

        ' Close and Dispose free only this Process object; the reader that was started keeps
        ' running.
        VariabileProcesso.Close()
        VariabileProcesso.Dispose()

L0:
        Exit Sub

Gestione_Errore:
        MsgBox(Err.Description)
        Resume L0

    End Sub

    ''' <summary>
    ''' Works like Apri but opens Circolare.pdf from the application directory, minimised, and has
    ''' no error handler, so a failed start raises to the caller.
    ''' </summary>
    Private Sub ApriPdf()

        Dim VariabileProcesso As New Process

        With VariabileProcesso.StartInfo
            .Arguments = """" & My.Application.Info.DirectoryPath & "\Circolare.pdf"""
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Minimized
            .WorkingDirectory = "C:\Program Files (x86)\Adobe\Reader 9.0\Reader\"
            .FileName = "AcroRd32.exe"
        End With

        VariabileProcesso.Start()

        VariabileProcesso.Close()
        VariabileProcesso.Dispose()


    End Sub

    ''' <summary>
    ''' Accepts values from 1 to 2 inclusive; anything else brings a warning and restores the
    ''' fractile of the selected catalogue row (an empty box while no row is selected). Val stops
    ''' at a comma, so '1,5' is checked as 1 and passes. e.Cancel stays False, so focus still moves
    ''' on.
    ''' </summary>
    Private Sub txtFrattile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFrattile.Validating

        If Val(Me.txtFrattile.Text) < 1 Or Val(Me.txtFrattile.Text) > 2 Then
            MsgBox("Il valore del frattile 80% immesso non è compreso fra quelli suggeriti nella circolare n° 414 del 28 marzo 2008. Si consiglia di consultare il documento nell'help di riferimento", MsgBoxStyle.Information)
            Me.txtFrattile.Text = If(ComboAttivita.SelectedItem Is Nothing, "", CStr(ComboAttivita.SelectedItem("Frattile80")))
        End If

    End Sub

    ''' <summary>
    ''' Recomputes totAttivita from txtValoreMJm2 and the fractile, e.g. 163 and 1,05 give 171. A
    ''' value below 1 is blanked; the conversion of the blank text then fails, and the handler
    ''' leaves the box empty. The same happens when txtValoreMJm2 holds no number.
    ''' </summary>
    Private Sub txtFrattile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrattile.TextChanged
        On Error GoTo L1
        If Me.txtFrattile.Text = "" Then Exit Sub
        If Val(Me.txtFrattile.Text) < 1 Then
            Me.txtFrattile.Text = ""
        End If
        totAttivita = CInt(CType(Me.txtValoreMJm2.Text, Double) * CType(Me.txtFrattile.Text, Double))
        Me.Valoreqf.Visible = True
        Me.Valoreqf.Text = Format(totAttivita, "#,##0.00")

        Me.qf.Visible = False
        Me.f.Visible = False
L0:
        Exit Sub
L1:
        Me.txtFrattile.Text = ""
        Resume L0
    End Sub

    ''' <summary>
    ''' Tries the same ten paths. For each missing path it shows a message, and at the first path
    ''' found it starts the reader and then ends the application with End.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim PathAcrobat() As String = New String(10) {"C:\Programmi\Adobe\Reader 7.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 8.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 9.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 10.0\Reader\AcroRd32.exe",
        "C:\Programmi\Adobe\Reader 11.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 7.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 8.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 9.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 10.0\Reader\AcroRd32.exe",
        "C:\Program Files (x86)\Adobe\Reader 11.0\Reader\AcroRd32.exe",
        Nothing}
        Dim valore As Integer

        For valore = valore To 9
            If IO.File.Exists(PathAcrobat(valore)) Then
                System.Diagnostics.Process.Start(PathAcrobat(valore), "C:\Alletec\Circolare.pdf")
                End
            Else
                MsgBox("il file non esiste")
            End If
        Next
    End Sub


End Class
