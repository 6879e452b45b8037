Imports Npgsql

''' <summary>
''' Acesso ao banco: cada função abre a conexão, executa o lote de SQL
''' separados por ; em um só comando e fecha a conexão
''' </summary>
Module AcessoDAL

    ''' <summary>
    ''' Retorna um DataSet com uma tabela para cada Select do lote, na ordem do lote
    ''' </summary>
    Public Function getDadosDataSet(strSQL As String) As DataSet
        Dim dsDados As New DataSet
        Using con As New NpgsqlConnection(My.Settings.StringConexao)
            Using da As New NpgsqlDataAdapter(strSQL, con)
                da.Fill(dsDados)
            End Using
        End Using
        Return dsDados
    End Function

    ''' <summary>
    ''' Executa o lote de atualizações e retorna o total de registros atualizados de todas as tabelas
    ''' </summary>
    Public Function getAtualizaDados(strSQL As String) As Integer
        Using con As New NpgsqlConnection(My.Settings.StringConexao)
            con.Open()
            Using cmd As New NpgsqlCommand(strSQL, con)
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function
End Module
