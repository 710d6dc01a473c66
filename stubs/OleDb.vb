' Stand-in for Jet/Access through System.Data.OleDb, which Mono does not implement.
' It is compiled into the program, so these types win over System.Data's, and it hands every
' call on to SQLite through Mono.Data.Sqlite: the Jet connection string's Data Source names the
' SQLite file. Only the members that the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public Class OleDbConnection
        Private ReadOnly strDataSource As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim match = Text.RegularExpressions.Regex.Match(connectionString, "Data Source=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            strDataSource = match.Groups(1).Value
        End Sub

        Public Sub Open()
            ' Mono.Data.Sqlite sets journal_mode=DELETE on each open unless told otherwise; WAL lets a reader stay open while others write, as Jet does.
            Sqlite = New SqliteConnection("Data Source=" & strDataSource & ";Version=3;Default Timeout=30;Journal Mode=WAL")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    ''' <summary>
    ''' As with OleDb, parameters are bound to the ? marks by position; their names are ignored.
    ''' </summary>
    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal dataType As OleDbType) As OleDbParameter
            Return AddWithValue(parameterName, Nothing)
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly strCommandText As String
        Friend ReadOnly Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            strCommandText = cmdText
            Me.Connection = connection
        End Sub

        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(strCommandText, Connection.Sqlite)
            For Each parameter In Parameters
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function
    End Class

    ''' <summary>
    ''' Gives back each value as its column's declared Jet type, as Mono.Data.Sqlite reads it
    ''' (YESNO as Boolean, CURRENCY as Decimal), but DATETIME through CDate, so that dates stored as
    ''' the current culture's text, as CStr(Now) writes them, read back too.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Item(reader.GetOrdinal(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                If reader.IsDBNull(ordinal) Then Return DBNull.Value
                If UCase(reader.GetDataTypeName(ordinal)) = "DATETIME" Then Return CDate(reader.GetString(ordinal))
                Return reader.GetValue(ordinal)
            End Get
        End Property

        Friend ReadOnly Property FieldCount As Integer
            Get
                Return reader.FieldCount
            End Get
        End Property

        Friend Function GetName(ByVal ordinal As Integer) As String
            Return reader.GetName(ordinal)
        End Function

        Friend Function GetFieldType(ByVal ordinal As Integer) As Type
            Return reader.GetFieldType(ordinal)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>
        ''' Like OleDb's adapter, it opens the closed connection for the fill and closes it again.
        ''' Columns the table lacks are added with the reader's types.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim table = If(dataSet.Tables(srcTable), dataSet.Tables.Add(srcTable))
            SelectCommand.Connection.Open()
            Dim reader = SelectCommand.ExecuteReader()
            For i = 0 To reader.FieldCount - 1
                If Not table.Columns.Contains(reader.GetName(i)) Then table.Columns.Add(reader.GetName(i), reader.GetFieldType(i))
            Next
            Dim intRows As Integer
            While reader.Read()
                Dim row = table.NewRow()
                For i = 0 To reader.FieldCount - 1
                    row(reader.GetName(i)) = reader(i)
                Next
                table.Rows.Add(row)
                intRows += 1
            End While
            reader.Close()
            SelectCommand.Connection.Close()
            Return intRows
        End Function
    End Class

End Namespace
