' Stand-in for the OLE DB provider (System.Data.OleDb) and the SQL Server behind it, compiled in
' only where the real ones can't run: Mono's OleDb throws and no SQL Server installs here.
' The server keeps each database as one file, <name>.mdb, in the folder that the connection's
' Data Source names ("." is the working directory), and runs the backup and restore statements
' by copying those files. As in OLE DB, parameters bind by position to ? markers.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarChar = 200
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Friend Folder As String
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New(ByVal connectionString As String)
            Folder = Regex.Match(connectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Sub Open()
            _state = ConnectionState.Open
        End Sub

        Public Sub Close()
            _state = ConnectionState.Closed
        End Sub
    End Class

    Public Class OleDbCommand
        Public Connection As OleDbConnection
        Public CommandText As String
        Public ReadOnly Parameters As New OleDbParameterCollection

        ''' <summary>
        ''' Runs "[use db] backup database X to disk = ?" or "restore database X from disk = ? ...";
        ''' the database X is the file X.mdb.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteNonQuery requires an open connection.")
            End If
            Dim variable As Match = Regex.Match(CommandText, "@\w+")
            If variable.Success Then
                Throw New InvalidOperationException("Must declare the scalar variable " & variable.Value & ".")
            End If
            Dim m As Match = Regex.Match(CommandText, "^\s*(use\s+\w+\s+)?(backup|restore)\s+database\s+(\w+)\s+(to|from)\s+disk\s*=\s*\?", RegexOptions.IgnoreCase)
            If Not m.Success Then
                Throw New NotSupportedException("This server runs no such statement: " & CommandText)
            End If
            Dim database As String = Path.Combine(Connection.Folder, m.Groups(3).Value & ".mdb")
            Dim disk As String = CStr(Parameters(0).Value)
            If m.Groups(2).Value.ToLower() = "backup" Then
                File.Copy(database, disk, True)
            Else
                File.Copy(disk, database, True)
            End If
            Return -1
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal dbType As OleDbType) As OleDbParameter
            Dim parameter As New OleDbParameter
            MyBase.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbParameter
        Public Value As Object
    End Class

End Namespace
