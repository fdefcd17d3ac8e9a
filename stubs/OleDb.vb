' Stand-in for System.Data.OleDb over Access's engine (ACE OLE DB), which can't be had on Mono.
' It keeps the classes and members that the forms call and hands the work on to SQLite through
' Mono.Data.Sqlite: the database file BKS_DB.accdb is an SQLite file, made from BKS_DB.sql (beside
' the program) when it is absent. Access's #date# literals and DateTime parameters are both stored
' as 'yyyy-MM-dd HH:mm:ss' text, so they compare and sort alike and read back as DateTime.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly ConnectionString As String
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        ''' <summary>Checks that the database can be reached, creating it from BKS_DB.sql if absent.</summary>
        Public Sub Open()
            Dim path As String = DatabasePath()
            If Not File.Exists(path) Then
                Dim schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), "BKS_DB.sql")
                Using sqlite As SqliteConnection = Connect(path)
                    Using cmd As New SqliteCommand(File.ReadAllText(schema), sqlite)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            End If
            _state = ConnectionState.Open
        End Sub

        Public Sub Close()
            _state = ConnectionState.Closed
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        ''' <summary>The Data Source of the connection string, with |DataDirectory| resolved.</summary>
        Friend Function DatabasePath() As String
            Dim m As Match = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New InvalidOperationException("The connection string names no Data Source.")
            Dim dataDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dataDir) Then dataDir = AppDomain.CurrentDomain.BaseDirectory
            Dim source As String = m.Groups(1).Value.Trim().Replace("|DataDirectory|", dataDir.TrimEnd("\"c, "/"c) & "\")
            Return source.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>Each statement runs on a connection of its own, closed at once, so a connection
        ''' or reader that a form leaves open holds no lock on the file.</summary>
        Friend Function Connect(ByVal path As String) As SqliteConnection
            Dim sqlite As New SqliteConnection("Data Source=" & path & ";Version=3;")
            sqlite.Open()
            Return sqlite
        End Function
    End Class

    ''' <summary>Binds by position: its name and type are not needed.</summary>
    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.Value = value}
            Add(p)
            Return p
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Using sqlite As SqliteConnection = Open()
                Using cmd As SqliteCommand = Prepare(sqlite)
                    Return cmd.ExecuteNonQuery()
                End Using
            End Using
        End Function

        ''' <summary>Runs any statement, INSERT and UPDATE too, and returns its rows read in full.</summary>
        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Query())
        End Function

        Friend Function Query() As DataTable
            Using sqlite As SqliteConnection = Open()
                Using cmd As SqliteCommand = Prepare(sqlite)
                    Using rdr As SqliteDataReader = cmd.ExecuteReader()
                        Dim rows As New List(Of Object())
                        While rdr.Read()
                            Dim values(rdr.FieldCount - 1) As Object
                            rdr.GetValues(values)
                            rows.Add(values)
                        End While
                        Dim table As New DataTable
                        For i As Integer = 0 To rdr.FieldCount - 1
                            ' A column's declared type is kept unless a value read doesn't fit it.
                            Dim type As Type = rdr.GetFieldType(i)
                            For Each values As Object() In rows
                                If Not IsDBNull(values(i)) AndAlso values(i).GetType() IsNot type Then type = GetType(Object)
                            Next
                            Dim name As String = rdr.GetName(i)
                            While table.Columns.Contains(name)
                                name &= "1"
                            End While
                            table.Columns.Add(name, type)
                        Next
                        For Each values As Object() In rows
                            table.Rows.Add(values)
                        Next
                        Return table
                    End Using
                End Using
            End Using
        End Function

        Private Function Open() As SqliteConnection
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Return Connection.Connect(Connection.DatabasePath())
        End Function

        ''' <summary>Access SQL to SQLite: #date# literals become date text; ? parameters bind by position.</summary>
        Private Function Prepare(ByVal sqlite As SqliteConnection) As SqliteCommand
            Dim sql As String = Regex.Replace(CommandText, "#([^#\r\n]+)#", Function(m) "'" & DateText(ParseDate(m.Groups(1).Value)) & "'")
            Dim cmd As New SqliteCommand(sql, sqlite)
            For Each p As OleDbParameter In _parameters
                Dim value As Object = p.Value
                If TypeOf value Is Date Then value = DateText(CDate(value))
                If value Is Nothing Then value = DBNull.Value
                cmd.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return cmd
        End Function

        Private Shared Function ParseDate(ByVal text As String) As Date
            Dim d As Date
            For Each culture As CultureInfo In {CultureInfo.CurrentCulture, CultureInfo.InvariantCulture}
                If Date.TryParseExact(text.Trim(), "dd/MMM/yyyy", culture, DateTimeStyles.None, d) Then Return d
            Next
            Return Date.Parse(text, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function DateText(ByVal d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly _table As DataTable
        Private _row As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            _table = table
        End Sub

        Public Function Read() As Boolean
            _row += 1
            Return _row < _table.Rows.Count
        End Function

        Public Function GetString(ByVal ordinal As Integer) As String
            Return CStr(_table.Rows(_row)(ordinal))
        End Function

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        ''' <summary>Adds the rows to the named table, making it from the query's columns if absent.</summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim result As DataTable = SelectCommand.Query()
            If dataSet.Tables.Contains(srcTable) Then
                dataSet.Tables(srcTable).Merge(result)
            Else
                result.TableName = srcTable
                dataSet.Tables.Add(result)
            End If
            Return result.Rows.Count
        End Function
    End Class

End Namespace
