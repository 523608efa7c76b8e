' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which can't be had here.
' A small working replacement that hands the work on to SQLite through Mono.Data.Sqlite: only the
' members that the program calls. Jet SQL forms are carried to SQLite by general rules:
' "Delete * FROM" and "Delete(t.c)FROM", parenthesised table names after FROM, @name and ?
' parameters bound by position, and columns of the saved queries (views) named through their
' base tables, such as tblRecords.idRecord. As in Jet, a numeric column takes a text value that
' is a number in the current culture as that number, and refuses any other text.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits System.ComponentModel.Component

        Friend Sqlite As SqliteConnection
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>
        ''' Only the Data Source value is read and opened as an SQLite file; Provider and any other
        ''' key are ignored, unlike the real OleDbConnection, which loads the named OLE DB provider.
        ''' </summary>
        Public Sub Open()
            Dim m = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            Sqlite = New SqliteConnection("Data Source=" & m.Groups(1).Value.Trim() & ";Version=3")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Inherits System.ComponentModel.Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Private Shared ReadOnly TableColumns As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Private Const QuotedLiteral As String = "'(?:[^']|'')*'"

        ' Carries a Jet statement to SQLite. Quoted literals are left as they are.
        Friend Function SqliteText() As String
            Dim parts = Regex.Split(CommandText, "(" & QuotedLiteral & ")")
            Dim views As New List(Of String)
            For Each m As Match In Regex.Matches(CommandText, "\b(?:FROM|INTO|UPDATE)\s*\(?\s*(qry\w+)", RegexOptions.IgnoreCase)
                views.Add(m.Groups(1).Value)
            Next
            For i = 0 To parts.Length - 1 Step 2
                Dim s = parts(i)
                s = Regex.Replace(s, "^\s*Delete\s*(\*|\([^)]*\))?\s*FROM", "DELETE FROM ", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\bFROM\s*\(\s*(\w+)\s*\)", "FROM $1 ", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "@\w+", "?")
                If views.Count > 0 Then
                    Dim columns = ColumnsOf(views(0))
                    s = Regex.Replace(s, "\b([A-Za-z_]\w*)\.([A-Za-z_]\w*)\b",
                        Function(m) If(columns.ContainsKey(m.Value), """" & m.Value & """", m.Groups(2).Value))
                End If
                parts(i) = s
            Next
            Return String.Join("", parts)
        End Function

        ' The columns of a table or view, each with its declared type.
        Private Function ColumnsOf(ByVal table As String) As Dictionary(Of String, String)
            Dim key = Connection.ConnectionString & "|" & table
            If Not TableColumns.ContainsKey(key) Then
                Dim columns As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using c As New SqliteCommand("PRAGMA table_info(""" & table & """)", Connection.Sqlite)
                    Using r = c.ExecuteReader()
                        While r.Read()
                            columns(r.GetString(1)) = r.GetString(2)
                        End While
                    End Using
                End Using
                TableColumns(key) = columns
            End If
            Return TableColumns(key)
        End Function

        ' The column that each ? gives its value to: the one at its place in an INSERT's lists, or
        ' the one named before "= ?" (Nothing where there is none). Quoted literals are blanked.
        Private Shared Function ParameterColumns(ByVal masked As String) As List(Of String)
            Dim columns As New List(Of String)
            Dim insert = Regex.Match(masked, "INSERT\s+INTO\s+\S+?\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
            If insert.Success Then
                Dim names = insert.Groups(1).Value.Split(","c)
                Dim values = insert.Groups(2).Value.Split(","c)
                For i = 0 To Math.Min(names.Length, values.Length) - 1
                    If values(i).Trim() = "?" Then columns.Add(names(i).Trim().Trim(""""c))
                Next
            Else
                For Each m As Match In Regex.Matches(masked, "(?:""?([\w.]+)""?\s*=\s*)?\?")
                    columns.Add(If(m.Groups(1).Success, m.Groups(1).Value, Nothing))
                Next
            End If
            Return columns
        End Function

        Friend Function SqliteCommand() As SqliteCommand
            Dim c As New SqliteCommand(SqliteText(), Connection.Sqlite)
            Dim masked = Regex.Replace(c.CommandText, QuotedLiteral, "''")
            Dim table = Regex.Match(masked, "\b(?:INTO|UPDATE|FROM)\s+""?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim columns = ParameterColumns(masked)
            For i = 0 To Parameters.Count - 1
                Dim value = Parameters(i).Value
                Dim type As String = Nothing
                If TypeOf value Is String AndAlso i < columns.Count AndAlso columns(i) IsNot Nothing AndAlso
                        ColumnsOf(table).TryGetValue(columns(i), type) AndAlso Regex.IsMatch(type, "INT|REAL|DOUB", RegexOptions.IgnoreCase) Then
                    Dim number As Double
                    If Not Double.TryParse(value, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, number) Then
                        ' Here a text that is no number throws InvalidCastException, where the
                        ' real provider reports the mismatch as an OleDbException.
                        Throw New InvalidCastException("Data type mismatch: '" & value & "' is no number for the column " & columns(i))
                    End If
                    value = number
                End If
                c.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return c
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(SqliteCommand().ExecuteReader())
        End Function

        ' Counts the rows changed, also those that a saved query's triggers change.
        Public Function ExecuteNonQuery() As Integer
            Dim before = TotalChanges()
            SqliteCommand().ExecuteNonQuery()
            Return TotalChanges() - before
        End Function

        Private Function TotalChanges() As Integer
            Using c As New SqliteCommand("SELECT total_changes()", Connection.Sqlite)
                Return CInt(c.ExecuteScalar())
            End Using
        End Function
    End Class

    Public Class OleDbDataReader

        Private ReadOnly Reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.Reader = reader
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Reader(name)
            End Get
        End Property

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Reader.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Close()
            Reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits System.ComponentModel.Component

        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>
        ''' Sqlite stays Nothing until Open has run, so Fill fails on a connection never opened,
        ''' while the real OleDbDataAdapter opens a closed connection itself and closes it
        ''' afterwards.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return New SqliteDataAdapter(SelectCommand.SqliteCommand()).Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.SqliteCommand()).Fill(dataTable)
        End Function
    End Class

End Namespace
