' Stands in for System.Data.OleDb, whose Mono build throws NotImplementedException as soon as an
' OleDbConnection or OleDbCommand is made (condb makes both when it is first used). The types are
' declared in the program's own namespace pellaBex.Net, so the program's code finds them before its
' Imports System.Data.OleDb. No OLE DB provider exists here: Open fails as it does on a Windows
' machine where the Microsoft.Jet.OLEDB.4.0 provider is not registered, and a command run on a
' connection that is not open fails as ADO.NET's does.
Namespace Global.pellaBex.Net

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Public ReadOnly Property State As ConnectionState = ConnectionState.Closed

        Public Sub Open()
            Dim provider = Text.RegularExpressions.Regex.Match(If(ConnectionString, ""), "Provider=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value
            Throw New InvalidOperationException("The '" & provider & "' provider is not registered on the local machine.")
        End Sub

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Me.connection = connection
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is " & If(connection Is Nothing, "closed", connection.State.ToString().ToLowerInvariant()) & ".")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly values As New List(Of KeyValuePair(Of String, Object))

        Public Sub AddWithValue(parameterName As String, value As Object)
            values.Add(New KeyValuePair(Of String, Object)(parameterName, value))
        End Sub
    End Class

    Public Class OleDbDataAdapter
    End Class

    ''' <summary>The rows a command reads; no command here gets as far as reading.</summary>
    Public Class OleDbDataReader
        Private ReadOnly rows As DataTableReader

        Friend Sub New(table As DataTable)
            rows = table.CreateDataReader()
        End Sub

        Public Function Read() As Boolean
            Return rows.Read()
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(column As Object) As Object
            Get
                Return If(TypeOf column Is String, rows(CStr(column)), rows(CInt(column)))
            End Get
        End Property

        Public Sub Close()
            rows.Close()
        End Sub
    End Class

End Namespace
