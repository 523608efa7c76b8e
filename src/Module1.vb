' The values that the forms share, the database connection string, and the routines that more
' than one form calls: the project's record, the fire-load density of its detail rows, and the
' program's way out.
Imports System.Data.OleDb
Imports System.IO

Module Module1

    Public OperazioneDatiAttivita, OperazioneDatiArredo, OperazioneDatiMaterInDep, OperazioneDatiMateriale As String
    Public Progetto, Sessione, PresenzaLegno, StrutturaProtetta, Superficie, Classe, ClasseRischio2, DescrClasseRischio2 As String
    Public NomeProgetto, ProfCorr, CittaCorr, AnagraficaCorr, TipologiaAttivita, strSql, ConnString As String
    Public Arredo, MaterialeInDeposito, Materiale, txtFattorePsi, txtFattoreM As String
    Public IdRecordCorr, IdDettaglioCorr, TipoCalcolo, SceltaForm, J As Integer
    Public Id As Object
    Public ProgettoCaricato As Boolean
    Public FattProt1, FattProt2, FattProt3, FattProt4, FattProt5, FattProt6, FattProt7, FattProt8, FattProt9, FattProt10, TotFattProt As Double
    Public DensCarInc, FattUtilizzo, FattDim, FattLigneo, SuperficieLegno, DensCarIncLegno, SpessoreLegnoCarb, SuperficieLegnoProtetto As Double
    Public Area, totAttivita, Frattile, CarIncSpecif, TotCaricoIncendio, valImballo As Double
    Public ValorePerPezzo, QtaArredo, ValorePerM3, ValorePerKg, QtaMerce, QtaMat, SubDensCarInc, SommaMerceArredo As Double
    Public Conn As New OleDbConnection

    ''' <summary>
    ''' Points ConnString and Conn at the database file beside the program (setting Database) and
    ''' creates it, empty, from the schema AlleTec.sql when it is missing.
    ''' </summary>
    Public Sub Connessione()
        Dim FileDatabase As String = Path.Combine(My.Application.Info.DirectoryPath, My.Settings.Database)
        ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FileDatabase
        If Not File.Exists(FileDatabase) Then
            Dim ConnNuovo As New OleDbConnection(ConnString)
            ConnNuovo.Open()
            Dim Schema As New OleDbCommand(File.ReadAllText(Path.Combine(My.Application.Info.DirectoryPath, "AlleTec.sql")), ConnNuovo)
            Schema.ExecuteNonQuery()
            ConnNuovo.Close()
        End If
        Conn.ConnectionString = ConnString
    End Sub

    ''' <summary>
    ''' What the program does on its way out: the settings are saved.
    ''' </summary>
    Public Sub Fine()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Stores the new project's record under NomeProgetto, with today's date.
    ''' </summary>
    Public Sub InserisciNuovoNomeProgetto()
        Connessione()
        Dim ConnProgetto As New OleDbConnection(ConnString)
        ConnProgetto.Open()
        Dim Comando As New OleDbCommand("INSERT INTO tblRecords(NomeProgetto, DataProgetto) values(@c, @d)", ConnProgetto)
        Comando.Parameters.AddWithValue("@c", NomeProgetto)
        Comando.Parameters.AddWithValue("@d", Format(Today, "dd/MM/yyyy"))
        Comando.ExecuteNonQuery()
        ConnProgetto.Close()
    End Sub

    ''' <summary>
    ''' Sets IdRecordCorr to the latest record stored under NomeProgetto.
    ''' </summary>
    Public Sub IdRecordCorrente()
        Connessione()
        Dim ConnProgetto As New OleDbConnection(ConnString)
        ConnProgetto.Open()
        Dim Comando As New OleDbCommand("SELECT MAX(idRecord) AS UltimoId FROM tblRecords WHERE NomeProgetto = @c", ConnProgetto)
        Comando.Parameters.AddWithValue("@c", NomeProgetto)
        Dim Lettore As OleDbDataReader = Comando.ExecuteReader()
        If Lettore.Read() AndAlso Not IsDBNull(Lettore!UltimoId) Then
            IdRecordCorr = Lettore!UltimoId
        End If
        Lettore.Close()
        ConnProgetto.Close()
    End Sub

    ''' <summary>
    ''' Adds up the fire load of the current record's detail rows into SubDensCarInc: furnishings
    ''' (value per piece x quantity), stored goods (value per m3 x quantity x packaging) and
    ''' materials (value per kg x quantity x factor psi x factor m).
    ''' </summary>
    Public Sub CalcoloDensCarInc()
        Connessione()
        Dim ConnProgetto As New OleDbConnection(ConnString)
        ConnProgetto.Open()
        Dim Comando As New OleDbCommand("SELECT * FROM qryRecordsDettaglio WHERE tblRecords.idRecord = ?", ConnProgetto)
        Comando.Parameters.AddWithValue("?", IdRecordCorr)
        Dim Lettore As OleDbDataReader = Comando.ExecuteReader()
        SubDensCarInc = 0
        While Lettore.Read()
            SubDensCarInc += Numero(Lettore!ValorePerPezzo) * Numero(Lettore!QtaArredo) _
                + Numero(Lettore!ValorePerM3) * Numero(Lettore!QtaMerce) * Numero(Lettore!Imballo) _
                + Numero(Lettore!ValorePerKg) * Numero(Lettore!QtaMat) * Numero(Lettore!FattorePsi) * Numero(Lettore!FattoreM)
        End While
        Lettore.Close()
        ConnProgetto.Close()
    End Sub

    Private Function Numero(ByVal Campo As Object) As Double
        If IsDBNull(Campo) OrElse Campo.ToString() = "" Then Return 0
        Return CDbl(Campo)
    End Function

    ''' <summary>
    ''' DensCarInc is the load of the current record's detail rows over the area (0 while no area
    ''' is given), shown on the input form of the calculation type.
    ''' </summary>
    Public Sub CalcoloDensCarIncArea()
        CalcoloDensCarInc()
        If Area > 0 Then
            DensCarInc = SubDensCarInc / Area
        Else
            DensCarInc = 0
        End If
        If TipoCalcolo = 2 Then ValorePerArredo.Valoreqf.Text = Format(DensCarInc, "#,##0.00")
        If TipoCalcolo = 3 Then ValorePerMateriale.Valoreqf.Text = Format(DensCarInc, "#,##0.00")
    End Sub

    ''' <summary>
    ''' Writes the given fields (as "Campo = ?, ...") to the current project's record.
    ''' </summary>
    Public Sub AggiornaRecord(ByVal Campi As String, ByVal ParamArray Valori() As Object)
        Connessione()
        Dim ConnProgetto As New OleDbConnection(ConnString)
        ConnProgetto.Open()
        Dim Comando As New OleDbCommand("UPDATE tblRecords SET " & Campi & " WHERE idRecord = ?", ConnProgetto)
        For Each Valore As Object In Valori
            Comando.Parameters.AddWithValue("?", Valore)
        Next
        Comando.Parameters.AddWithValue("?", IdRecordCorr)
        Comando.ExecuteNonQuery()
        ConnProgetto.Close()
    End Sub

End Module

Module MyProcess

    ''' <summary>
    ''' Tells the user that no PDF reader was found to open the document.
    ''' </summary>
    Public Sub AcrobatNonPresente()
        MsgBox("Non è stato trovato un lettore di file PDF: installarne uno per aprire il documento.", MsgBoxStyle.Exclamation, "Lettore PDF non presente")
    End Sub

End Module
