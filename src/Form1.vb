Public Class Form1

    Private Sub btnGetDados_Click(sender As Object, e As EventArgs) Handles btnGetDados.Click
        SelecionaDados()
    End Sub

    ''' <summary>
    ''' Chama função que obtem as informações de DataSet multi tabelas e carrega
    ''' nos GridViews de forma separadas
    ''' </summary>
    Private Sub SelecionaDados()
        ' Seleciona em vários SQL, separando por ;
        Dim strSQL As String = "Select * from Alunos;Select * from Cidades"

        Dim dsBusca As DataSet = AcessoDAL.getDadosDataSet(strSQL)

        ' Carrega os DataGridViews
        DataGridView1.DataSource = dsBusca.Tables(0)
        ' Os índices das tabelas seguem a ordem dos Select no strSQL:
        ' trocar a ordem troca os dados de Alunos e Cidades entre os grids
        DataGridView2.DataSource = dsBusca.Tables(1)

    End Sub

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chama o método de atualização de Tabelas
    ''' e atualiza os dados das tabelas através dos SQL separardo por ; e
    ''' recebe o total de registros atualizados de todas as tabelas
    ''' </summary>
    Private Sub btnAtualizaDados_Click(sender As Object, e As EventArgs) Handles btnAtualizaDados.Click
        ' Atualiza N registros, ou seja separando por ; podemos executar N instruções de Atualização que possam passar pela Connection
        Dim strSQL As String = "Update Alunos set Nome='XXXXXX' where Id=1;Update Cidades set CidadeNome='########' where CidadeId=1"

        Dim totalAtualizado = AcessoDAL.getAtualizaDados(strSQL)

        ' Recarrega os grids para mostrar os dados já atualizados
        SelecionaDados()
    End Sub
End Class
