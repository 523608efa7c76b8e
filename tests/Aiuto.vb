' What the tests share: a fresh database for each test, the program's forms closed after it, and
' an answer to the message boxes that the program shows (Risposta), with their texts (Messaggi),
' and the texts typed into its input boxes (Immissioni).
Imports System.Reflection

Friend Module Aiuto

    Public Messaggi As New List(Of String)
    Public Risposta As DialogResult = DialogResult.Yes
    Public Immissioni As New Queue(Of String)
    Private WithEvents Orologio As New Timer With {.Interval = 20}

    ''' <summary>
    ''' Deletes the database beside the program, so that Connessione creates it empty again, and
    ''' starts answering message boxes.
    ''' </summary>
    Public Sub NuovoDatabase()
        Connessione()
        IO.File.Delete(ConnString.Substring(ConnString.IndexOf("Data Source=") + 12))
        Connessione()
        Messaggi.Clear()
        Immissioni.Clear()
        Risposta = DialogResult.Yes
        Orologio.Start()
    End Sub

    ''' <summary>
    ''' Closes every form that the test left open, so that the next test gets new ones.
    ''' </summary>
    Public Sub ChiudiForme()
        For Each Forma As Form In Application.OpenForms.Cast(Of Form).ToList()
            Forma.Dispose()
        Next
        For Each Campo In GetType(AlleTec.My.MyProject).GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing).GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
            Dim Forma As Form = Campo.GetValue(GetType(AlleTec.My.MyProject).GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing))
            If Forma IsNot Nothing Then Forma.Dispose()
        Next
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each Forma As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Forma.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(Forma.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Forma))
                Forma.DialogResult = Risposta
            ElseIf Forma.GetType() Is GetType(Form) AndAlso Forma.Modal AndAlso Immissioni.Count > 0 Then
                ' An InputBox: it gets the next of the texts that the test typed in.
                Forma.Controls.OfType(Of TextBox).First().Text = Immissioni.Dequeue()
                Forma.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    ''' <summary>
    ''' The rows that a query gives, read straight from the program's database file.
    ''' </summary>
    Public Function Righe(ByVal Sql As String, ByVal ParamArray Valori() As Object) As DataTable
        Dim Tabella As New DataTable
        Using Collegamento As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ConnString.Substring(ConnString.IndexOf("Data Source=") + 12))
            Collegamento.Open()
            Dim Comando As New Mono.Data.Sqlite.SqliteCommand(Sql, Collegamento)
            For Each Valore In Valori
                Comando.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = Valore})
            Next
            Call New Mono.Data.Sqlite.SqliteDataAdapter(Comando).Fill(Tabella)
        End Using
        Return Tabella
    End Function

    ''' <summary>
    ''' A stored project of the given calculation type, with its detail rows ("(columns) VALUES
    ''' (@id, ...)"), chosen as the current one as NuovoProgetto and CaricaProgetto leave it.
    ''' </summary>
    Public Sub ProgettoCorrente(ByVal Tipo As Integer, ByVal ParamArray Dettagli() As String)
        Righe("INSERT INTO tblRecords (NomeProgetto, DataProgetto, Professionista, Citta, Anagrafica, TipoCalcolo) VALUES ('Prova', '24/12/2026', 'Rossi', 'Roma', 'Alfa srl', ?)", Tipo)
        IdRecordCorr = Righe("SELECT MAX(idRecord) FROM tblRecords").Rows(0)(0)
        For Each Dettaglio In Dettagli
            Righe("INSERT INTO tblDettaglio " & Dettaglio.Replace("@id", IdRecordCorr))
        Next
        NomeProgetto = "Prova"
        TipoCalcolo = Tipo
        SceltaForm = Tipo
    End Sub

    ''' <summary>
    ''' A click on a control, as the user gives it (also on labels, which have no PerformClick).
    ''' </summary>
    Public Sub Clic(ByVal Controllo As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Controllo, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The program's default form instances (My.Forms).
    ''' </summary>
    Public Function Forme() As AlleTec.My.MyProject.MyForms
        Return AlleTec.My.MyProject.Forms
    End Function

End Module
