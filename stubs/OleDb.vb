' Stand-in for System.Data.OleDb and the Jet engine behind it, neither of which runs under
' Mono on Linux. It has only the members the forms call, and hands the work to SQLite through
' Mono.Data.Sqlite: the file named by Data Source in the connection string is a SQLite
' database made from src/Dorletor.sql. Jet's part is done here: a StoredProcedure command runs
' the saved query (a view) of that name, ? placeholders bind by position, DISTINCTROW reads as
' DISTINCT, and the Access functions IsNumeric and CLng are SQLite functions (their attributes
' register them).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim settings As New DbConnectionStringBuilder()
            settings.ConnectionString = connectionString
            Connection = New SqliteConnection("Data Source=" & CStr(settings("Data Source")))
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose()
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly m_Text As String
        Private ReadOnly m_Command As SqliteCommand

        Public Property CommandType As CommandType = CommandType.Text

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            m_Text = commandText
            m_Command = New SqliteCommand(connection.Connection)
            Parameters = New OleDbParameterCollection(m_Command)
        End Sub

        ''' <summary>
        ''' Parameters are added without their names, so they bind to the ? markers in order.
        ''' </summary>
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqliteCommand().ExecuteReader())
        End Function

        ''' <summary>
        ''' The SQLite command with the Jet text turned into SQLite's.
        ''' </summary>
        Friend Function ToSqliteCommand() As SqliteCommand
            If CommandType = CommandType.StoredProcedure Then
                m_Command.CommandText = "SELECT * FROM [" & m_Text & "]"
            Else
                m_Command.CommandText = Regex.Replace(m_Text, "\bDISTINCTROW\b", "DISTINCT", RegexOptions.IgnoreCase)
            End If
            Return m_Command
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly m_Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            m_Command = command
        End Sub

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqliteParameter
            Dim parameter As New SqliteParameter()
            parameter.Value = value
            m_Command.Parameters.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly m_Reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            m_Reader = reader
        End Sub

        Public Function Read() As Boolean
            Return m_Reader.Read()
        End Function

        Public Sub Close()
            m_Reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return m_Reader(name)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Fill opens a closed connection and closes it again, as OleDb's does.
    ''' </summary>
    Public Class OleDbDataAdapter
        Private ReadOnly m_Command As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            m_Command = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return New SqliteDataAdapter(m_Command.ToSqliteCommand()).Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(m_Command.ToSqliteCommand()).Fill(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Access's IsNumeric: True when the value reads as a number.
    ''' </summary>
    <SqliteFunction(Name:="IsNumeric", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Friend Class IsNumericFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Information.IsNumeric(args(0))
        End Function
    End Class

    ''' <summary>
    ''' Access's CLng: the value rounded to a whole number.
    ''' </summary>
    <SqliteFunction(Name:="CLng", Arguments:=1, FuncType:=FunctionType.Scalar)> _
    Friend Class CLngFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return CLng(args(0))
        End Function
    End Class

End Namespace
