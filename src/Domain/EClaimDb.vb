Imports System.Configuration

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>The e-claim database: connection string "EClaim" of web.config, reached through ODBC, values passed as parameters.</summary>
    Friend Module EClaimDb

        ''' <summary>
        ''' Opens a new connection on each call, so the caller owns it and must dispose it. The
        ''' one-statement Query below does this with Using.
        ''' </summary>
        Function Connect() As OdbcConnection
            Dim con As New OdbcConnection(ConfigurationManager.ConnectionStrings("EClaim").ConnectionString)
            con.Open()
            Return con
        End Function

        ''' <summary>
        ''' ODBC binds "?" markers by position, so values must match the question marks of sql in
        ''' number and order. A Nothing value is sent as DBNull, which the database stores as NULL.
        ''' </summary>
        Function Command(ByVal con As OdbcConnection, ByVal tran As OdbcTransaction, ByVal sql As String, ByVal values() As Object) As OdbcCommand
            Dim cmd As New OdbcCommand(sql, con, tran)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", If(value, DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Runs on the caller's connection and transaction, so rows the caller has written but not
        ''' yet committed are visible to it.
        ''' </summary>
        Function Query(ByVal con As OdbcConnection, ByVal tran As OdbcTransaction, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim table As New DataTable()
            Using cmd As OdbcCommand = Command(con, tran, sql, values), adapter As New OdbcDataAdapter(cmd)
                adapter.Fill(table)
            End Using
            Return table
        End Function

        ''' <summary>
        ''' For single reads outside a transaction. The DataTable is disconnected, so it stays
        ''' usable after the connection closes.
        ''' </summary>
        Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Using con As OdbcConnection = Connect()
                Return Query(con, Nothing, sql, values)
            End Using
        End Function

    End Module

End Namespace
