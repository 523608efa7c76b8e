' The typed datasets that the forms bind, and their TableAdapters, which fill them from the
' database of ConnString through OleDb. Only the tables and columns that the forms show.
Imports System.Data.OleDb

''' <summary>
''' Base for the typed datasets below. Subclasses build their tables through Tabella from field
''' initializers, which run after the DataSet constructor, so Tables already exists.
''' </summary>
Public Class TabelleDataSet
    Inherits DataSet

    ' Adds a table with its columns, each given as "Name:Type".
    Protected Function Tabella(ByVal Nome As String, ByVal ParamArray Colonne() As String) As DataTable
        ' Tables.Add creates the table under Nome and adds it. A name already in this DataSet
        ' makes it throw DuplicateNameException.
        Dim NuovaTabella As DataTable = Tables.Add(Nome)
        For Each Colonna As String In Colonne
            ' Each spec splits at the colon, so "QtaMat:Double" gives the name QtaMat and the type
            ' name Double. A spec without a colon has no Parti(1) and fails with an
            ' IndexOutOfRangeException.
            Dim Parti() As String = Colonna.Split(":"c)
            ' The type name is prefixed with "System.", so only types in that namespace resolve.
            ' Double becomes System.Double, while an unknown name makes Type.GetType return
            ' Nothing.
            NuovaTabella.Columns.Add(Parti(0), Type.GetType("System." & Parti(1)))
        Next
        Return NuovaTabella
    End Function
End Class

Public Class AlleTecDataSet
    Inherits TabelleDataSet
    ''' <summary>
    ''' Field initializers run in declaration order, so the four tables are added to Tables in this
    ''' order, each with its columns in the listed order.
    ''' </summary>
    Public ReadOnly tblMateriale As DataTable = Tabella("tblMateriale", "IdMateriale:Int32", "Materiale:String", "CaricoIncSpecif:Double")
    Public ReadOnly tblMaterialeInDeposito As DataTable = Tabella("tblMaterialeInDeposito", "idMaterialeInDeposito:Int32", "MaterialeInDeposito:String", "ValorePerM3:Double")
    Public ReadOnly tblAttivita As DataTable = Tabella("tblAttivita", "idAttivita:Int32", "Attivita:String", "ValoreNomCarInc:Double", "Frattile80:Double", "Descrizione:String")
    Public ReadOnly tblArredo As DataTable = Tabella("tblArredo", "idArredo:Int32", "Arredo:String", "ValorePerPezzo:Double")
End Class

Public Class AlleTecDataSet2
    Inherits TabelleDataSet
    ''' <summary>
    ''' These column names are the aliases used by qryRecordsDettaglio2TableAdapter, so a Fill puts
    ''' each query column into the matching column here.
    ''' </summary>
    Public ReadOnly qryRecordsDettaglio2 As DataTable = Tabella("qryRecordsDettaglio2", "tblRecordsDettaglio_idDettaglio:Int32", "tblRecords_idRecord:Int32",
        "Materiale:String", "QtaMat:Double", "FattoreM:String", "FattorePsi:String", "ValorePerKg:Double")
End Class

Public Class DataSet2
    Inherits TabelleDataSet
    Public ReadOnly tblProfessionisti As DataTable = Tabella("tblProfessionisti", "NomeProfessionista:String")
End Class

Public Class DataSet3
    Inherits TabelleDataSet
    Public ReadOnly tblCitta As DataTable = Tabella("tblCitta", "Citta:String")
End Class

Public Class DataSet4
    Inherits TabelleDataSet
    Public ReadOnly tblRagioneSociale As DataTable = Tabella("tblRagioneSociale", "RagioneSociale:String")
End Class

Public Class DataSet5
    Inherits TabelleDataSet
    Public ReadOnly tblRecords As DataTable = Tabella("tblRecords", "idRecord:Int32", "NomeProgetto:String", "DataProgetto:String", "Professionista:String", "TipoCalcolo:Int32")
End Class

''' <summary>
''' Fills a table with the rows of its SELECT, on a connection opened from ConnString.
''' </summary>
Public MustInherit Class TableAdapterOleDb
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When True, Fill empties the table first and so replaces its rows. When False, rows are
    ''' appended, and since these tables declare no primary key, a second Fill repeats every row.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True
    Protected MustOverride ReadOnly Property Selezione As String

    ''' <summary>
    ''' Returns the number of rows the adapter added. Connessione runs first because ConnString is
    ''' read only after it, and each call opens and closes its own connection.
    ''' </summary>
    Public Function Fill(ByVal Tabella As DataTable) As Integer
        If ClearBeforeFill Then Tabella.Clear()
        Connessione()
        Dim ConnTabella As New OleDbConnection(ConnString)
        ConnTabella.Open()
        Fill = New OleDbDataAdapter(Selezione, ConnTabella).Fill(Tabella)
        ConnTabella.Close()
    End Function

    ''' <summary>
    ''' The new table has no columns. Fill adds one for each query column, since a DataAdapter adds
    ''' missing columns by default; for example, tblRecordsTableAdapter yields five columns.
    ''' </summary>
    Public Function GetData() As DataTable
        GetData = New DataTable()
        Fill(GetData)
    End Function
End Class

Namespace AlleTecDataSetTableAdapters
    Public Class tblMaterialeTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT IdMateriale, Materiale, CaricoIncSpecif FROM tblMateriale"
    End Class

    Public Class tblMaterialeInDepositoTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT idMaterialeInDeposito, MaterialeInDeposito, ValorePerM3 FROM tblMaterialeInDeposito"
    End Class

    Public Class tblAttivitaTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT idAttivita, Attivita, ValoreNomCarInc, Frattile80, Descrizione FROM tblAttivita"
    End Class

    Public Class tblArredoTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT idArredo, Arredo, ValorePerPezzo FROM tblArredo"
    End Class
End Namespace

Namespace AlleTecDataSet1TableAdapters
    Public Class qryRecordsDettaglioTableAdapter
        Inherits TableAdapterOleDb
        ''' <summary>
        ''' The WHERE keeps existing detail rows that have no Materiale, which leaves material lines
        ''' out. Columns such as Arredo or QtaMerce appear in no table declared above.
        ''' </summary>
        Protected Overrides ReadOnly Property Selezione As String = "SELECT tblRecords.idRecord AS tblRecords_idRecord, tblRecordsDettaglio.idDettaglio AS tblRecordsDettaglio_idDettaglio, " &
            "Arredo, ValorePerPezzo, QtaArredo, MaterialeInDeposito, ValorePerM3, QtaMerce, Imballo, Area FROM qryRecordsDettaglio " &
            "WHERE tblDettaglio.idDettaglio IS NOT NULL AND Materiale IS NULL"
    End Class
End Namespace

Namespace AlleTecDataSet2TableAdapters
    Public Class qryRecordsDettaglio2TableAdapter
        Inherits TableAdapterOleDb
        ''' <summary>
        ''' There is no WHERE, so rows of every record come back, and narrowing them to one record
        ''' is left to the caller.
        ''' </summary>
        Protected Overrides ReadOnly Property Selezione As String = "SELECT tblRecordsDettaglio.idDettaglio AS tblRecordsDettaglio_idDettaglio, tblRecords.idRecord AS tblRecords_idRecord, " &
            "Materiale, QtaMat, FattoreM, FattorePsi, ValorePerKg FROM qryRecordsDettaglio2"
    End Class
End Namespace

Namespace DataSet2TableAdapters
    Public Class tblProfessionistiTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT NomeProfessionista FROM tblProfessionisti"
    End Class
End Namespace

Namespace DataSet3TableAdapters
    Public Class tblCittaTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT Citta FROM tblCitta"
    End Class
End Namespace

Namespace DataSet4TableAdapters
    Public Class tblRagioneSocialeTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT RagioneSociale FROM tblRagioneSociale"
    End Class
End Namespace

Namespace DataSet5TableAdapters
    Public Class tblRecordsTableAdapter
        Inherits TableAdapterOleDb
        Protected Overrides ReadOnly Property Selezione As String = "SELECT idRecord, NomeProgetto, DataProgetto, Professionista, TipoCalcolo FROM tblRecords"
    End Class
End Namespace
