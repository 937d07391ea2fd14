Imports System.Data.OleDb
''' <summary>
''' The one connection to the database Foaed that the forms share.
''' </summary>
Module connection
    Public con As New OleDbConnection("Provider=SQLOLEDB;Data Source=.;Initial Catalog=Foaed;Integrated Security=SSPI")

    Public Sub open_conn()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
    End Sub

    Public Sub close_conn()
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
    End Sub
End Module
