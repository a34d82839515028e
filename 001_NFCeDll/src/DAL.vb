' Wraps ADO.NET access to a SQLite database through a DbProviderFactory, so callers work only with
' the IDb interfaces. Each execute method opens its own connection, attaches it to the given
' command and closes it when done. GetDataReader is the exception: its connection stays open until
' the returned reader is closed. The connection string is a shared public field, so changing it
' affects every connection created afterwards.
Imports System.Data
Imports System.Data.SQLite
Imports System.Data.Common

Public Class DAL

    Public Shared StringConnection As String = "Data Source=Config.dat"
    ''' <summary>
    ''' Commands, connections, parameters and adapters all come from this factory, so they share the
    ''' SQLite provider types.
    ''' </summary>
    Private Shared dbFactory As DbProviderFactory = SQLite.SQLiteFactory.Instance


    ''' <summary>
    ''' Criar um connection 
    ''' </summary>
    Private Shared Function ObjectConnection() As IDbConnection
        Try
            Dim conn As IDbConnection = dbFactory.CreateConnection
            conn.ConnectionString = StringConnection

            Return conn
        Catch ex As ArgumentException
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Criar connection e abrir conexão 
    ''' </summary>
    Public Shared Function ActiveConnection() As IDbConnection
        ' Unlike the execute methods, this returns the opened connection to the caller, who must
        ' close and dispose it.
        Try
            Dim conn As IDbConnection = dbFactory.CreateConnection
            conn.ConnectionString = StringConnection
            conn.Open()

            Return conn
        Catch ex As ArgumentException
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Instanciar um objeto IDbDataAdapter
    ''' </summary>
    Public Shared Function ObjectDataAdapter() As IDbDataAdapter
        Try
            Return dbFactory.CreateDataAdapter
        Catch ex As ArgumentException
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Instanciar um objeto IDbCommand
    ''' </summary>
    Public Shared Function ObjectCommand() As IDbCommand
        Try
            Return (dbFactory.CreateCommand())
        Catch ex As ArgumentException
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Instanciar objeto IDbCommand com string sql na propriedade CommandText
    ''' </summary>
    Public Shared Function ObjectCommand(cmdText As String) As IDbCommand
        Try
            Dim objCommand As IDbCommand = (dbFactory.CreateCommand())
            objCommand.CommandText = cmdText

            Return objCommand
        Catch ex As ArgumentException
            Throw
        End Try
    End Function


    ''' <summary>
    ''' Executar comando e retornar o número de 
    ''' linhas afetadas
    ''' </summary>
    Public Shared Function ExecuteNonQuery(objectCommand As IDbCommand)
        Dim conn As IDbConnection = ObjectConnection()
        Try
            conn.Open()
            objectCommand.Connection = conn
            ' The connection is closed and disposed in Finally on both success and failure. The
            ' command is left pointing at a closed connection.
            objectCommand.CommandTimeout = 12000
            Return objectCommand.ExecuteNonQuery()
        Catch
            Throw
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Executar query do tipo insert e recuperar
    ''' primary key inserida
    ''' </summary>
    Public Shared Function ExecuteScalar(objectCommand As IDbCommand)

        Dim conn As IDbConnection = ObjectConnection()
        Try
            conn.Open()

            objectCommand.Connection = conn
            objectCommand.CommandTimeout = 12000
            ' Returns the first column of the first row, or Nothing when there is no row. An
            ' insert yields its key only if the command text also selects it.
            Return objectCommand.ExecuteScalar()

        Catch ex As ArgumentException
            Throw

        Finally
            conn.Close()
            conn.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Metodo executa lista de comandos
    ''' </summary>
    Public Shared Function ExecuteListCommand(listCommand As List(Of IDbCommand), Optional Transacao As Boolean = False) As Integer
        Dim conn As IDbConnection = ObjectConnection()
        Try
            conn.Open()
            Dim count As Integer = 0
            ' With Transacao False, trans is Nothing and each command commits on its own. With
            ' True, all commands share one transaction that is committed only after the last one
            ' succeeds, so a failure leaves it uncommitted when the connection is closed.
            Dim trans As IDbTransaction = If(Transacao, conn.BeginTransaction(), Nothing)

            For Each Item As IDbCommand In listCommand

                count += 1

                Item.Connection = conn
                Item.Transaction = trans
                ' Each command in the batch gets 120 seconds, far less than the 12000 used by the
                ' single-command methods.
                Item.CommandTimeout = 120
                Item.ExecuteNonQuery()

            Next
            If trans IsNot Nothing Then trans.Commit()
            ' Returns the number of commands run, not the rows affected; an empty list returns 0.
            Return count

        Catch ex As Exception
            Throw

        Finally
            conn.Close()
            conn.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Instanciar IDbDataParameter
    ''' </summary>
    ''' <param name="parameterName">Informar nome do 
    ''' paramentro precedido de @ </param>
    Public Shared Function ObjectParameter(parameterName As String, value As Object) As IDbDataParameter
        Try
            Dim param As IDbDataParameter = dbFactory.CreateParameter
            param.ParameterName = parameterName
            param.Value = value

            Return param
        Catch ex As ArgumentException
            Throw
        End Try
    End Function


    ''' <returns>Retornar DataTable</returns>
    Public Shared Function GetDataTable(ObjectCommand As IDbCommand) As DataTable
        Dim conn As IDbConnection = ObjectConnection()
        Dim TableData As DataTable = New DataTable()

        Try
            conn.Open()
            ObjectCommand.CommandTimeout = 12000
            ObjectCommand.Connection = conn
            ' Load reads the whole result into memory, so the table stays usable after the
            ' connection is closed in Finally. The command is disposed here only on success.
            TableData.Load(ObjectCommand.ExecuteReader())
            ObjectCommand.Dispose()
            Return TableData
        Catch ex As ArgumentException
            Throw
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Function

    ''' <returns>Retornar IDataReader</returns>
    Public Shared Function GetDataReader(ObjectCommand As IDbCommand) As IDataReader
        Dim conn As IDbConnection = ObjectConnection()
        Try
            conn.Open()
            ObjectCommand.Connection = conn
            ObjectCommand.CommandTimeout = 120000
            ' CloseConnection ties the connection's lifetime to the reader, so the caller must
            ' close or dispose the reader to free it. When no reader is produced, the Catch closes
            ' the connection instead.
            Return ObjectCommand.ExecuteReader(CommandBehavior.CloseConnection)
        Catch
            conn.Close()
            conn.Dispose()
            Throw
        End Try
    End Function

End Class
