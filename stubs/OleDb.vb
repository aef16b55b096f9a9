' Stand-in for Windows' OLE DB data provider (System.Data.OleDb) with the Access engine behind it:
' Mono does not implement OleDb. These classes hand the program's SQL unchanged to SQLite through
' Mono.Data.Sqlite; the .bws files and their template Brimat1.mdb are SQLite files made from
' stubs/Brimat1.sql. Parameters bind by position, as OleDb's do, and a value is converted by its
' OleDbType. Only the members the program calls.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Boolean] = 11
        VarChar = 200
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Implements IDisposable
        Friend Verbindung As Global.Mono.Data.Sqlite.SqliteConnection
        Private verbindungstext As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>"Provider=...; Data Source=C:\...\x.bws": SQLite opens the data source, "\" read as "/";
        ''' a missing file is an error, as with Access.</summary>
        Public Property ConnectionString As String
            Get
                Return verbindungstext
            End Get
            Set(value As String)
                verbindungstext = value
                Dim quelle = Global.System.Text.RegularExpressions.Regex.Match(value, "Data Source=([^;]*)").Groups(1).Value.Trim()
                Verbindung = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & quelle.Replace("\", "/") & ";FailIfMissing=True")
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Verbindung Is Nothing, ConnectionState.Closed, Verbindung.State)
            End Get
        End Property

        Public Sub Open()
            Verbindung.Open()
        End Sub

        Public Sub Close()
            If Verbindung IsNot Nothing Then Verbindung.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    ''' <summary>Carried by the commands only; SQLite runs a connection's commands in its transaction.</summary>
    Public Class OleDbTransaction
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using b = Befehl()
                Return b.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>The first column of the first row; Nothing when no row matches.</summary>
        Public Function ExecuteScalar() As Object
            Using b = Befehl()
                Return b.ExecuteScalar()
            End Using
        End Function

        ''' <summary>SQLite's command: the SQL unchanged, the i-th parameter bound to the i-th "?" or
        ''' "@name" mark of the SQL whatever its own name.</summary>
        Friend Function Befehl() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim b As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Verbindung)
            Dim marken = Global.System.Text.RegularExpressions.Regex.Matches(CommandText, "\?|@\w+")
            For i = 0 To Parameters.Count - 1
                Dim p = Parameters(i)
                Dim s As New Global.Mono.Data.Sqlite.SqliteParameter(If(marken(i).Value = "?", Nothing, marken(i).Value), p.Wert())
                s.SourceColumn = p.SourceColumn
                s.SourceVersion = p.SourceVersion
                b.Parameters.Add(s)
            Next
            Return b
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property OleDbType As OleDbType
        Public Property Value As Object
        Friend SourceColumn As String
        Friend SourceVersion As DataRowVersion

        Public Sub New(name As String, dataType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte,
                       sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            OleDbType = dataType
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        ''' <summary>The value as its OleDbType wants it, e.g. "3" as 3 for an Integer.</summary>
        Friend Function Wert() As Object
            If Value Is Nothing OrElse IsDBNull(Value) Then Return Value
            Select Case OleDbType
                Case OleDbType.Integer : Return CInt(Value)
                Case OleDbType.SmallInt : Return CShort(Value)
                Case OleDbType.Boolean : Return CBool(Value)
                Case OleDbType.VarChar, OleDbType.VarWChar : Return CStr(Value)
            End Select
            Return Value
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly liste As New List(Of OleDbParameter)

        Public Function Add(parameter As OleDbParameter) As OleDbParameter
            liste.Add(parameter)
            Return parameter
        End Function

        Public Function Add(name As String, dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, 0, ParameterDirection.Input, 0, 0, Nothing, DataRowVersion.Current, False, Nothing))
        End Function

        ''' <summary>Without an OleDbType: the value goes to SQLite as it is.</summary>
        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, 0, 0, ParameterDirection.Input, 0, 0, Nothing, DataRowVersion.Current, False, value))
        End Function

        Default Public ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return liste(index)
            End Get
        End Property

        Friend ReadOnly Property Count As Integer
            Get
                Return liste.Count
            End Get
        End Property
    End Class

    ''' <summary>Fill and Update run through SQLite's adapter with these commands and table mappings.</summary>
    Public Class OleDbDataAdapter
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Function Fill(dataTable As DataTable) As Integer
            Using a = Adapter()
                Return a.Fill(dataTable)
            End Using
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Using a = Adapter()
                Return a.Update(dataTable)
            End Using
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            Using a = Adapter()
                Return a.Update(dataSet, srcTable)
            End Using
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Using a = Adapter()
                Return a.Update(dataRows)
            End Using
        End Function

        Private Function Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Dim a As New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            For Each m As ICloneable In TableMappings
                a.TableMappings.Add(m.Clone())
            Next
            If SelectCommand IsNot Nothing Then a.SelectCommand = SelectCommand.Befehl()
            If InsertCommand IsNot Nothing Then a.InsertCommand = InsertCommand.Befehl()
            If UpdateCommand IsNot Nothing Then a.UpdateCommand = UpdateCommand.Befehl()
            If DeleteCommand IsNot Nothing Then a.DeleteCommand = DeleteCommand.Befehl()
            Return a
        End Function
    End Class

End Namespace
