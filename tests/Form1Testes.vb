''' <summary>
''' Testes do Form1 como o usuário o usa, contra o banco criado por criabanco.sh
''' </summary>
Public Class Form1Testes

    <Fact>
    Sub Inicio_AbreForm1_ESairEncerraOPrograma()
        ' app.Run blocks until the application's message loop ends, so the form is found, clicked
        ' and closed from a timer tick that runs inside that loop.
        Dim app As New MultiplasTabelas_SqlCommand.My.MyApplication
        Dim aberto As Form1 = Nothing
        Dim fechou As Boolean
        Dim relogio As New Timer With {.Interval = 500}
        AddHandler relogio.Tick, Sub()
                                     ' Stopping first makes the handler run only once, even though
                                     ' the rest of the handler takes time.
                                     relogio.Stop()
                                     aberto = Application.OpenForms.OfType(Of Form1).Single()
                                     aberto.btnSair.PerformClick()
                                     ' If clicking Sair did not close the form, it is disposed
                                     ' here so that Run can return and the assert reports the
                                     ' failure instead of waiting.
                                     fechou = aberto.IsDisposed
                                     If Not fechou Then aberto.Dispose()
                                 End Sub
        relogio.Start()
        app.Run(New String() {})
        Assert.Equal("Dados de Múltiplas tabelas", aberto.Text)
        Assert.True(fechou)
    End Sub

    <Fact>
    Sub ObterDados_MostraAlunosEmCimaECidadesEmBaixo()
        Using frm = Clica(Function(f) f.btnGetDados)
            ' Rows are found by their key value rather than by position, so the asserts do not
            ' depend on the order of the rows.
            Assert.Equal("Bruno", Linha(frm.DataGridView1, "id", 2).Cells("nome").Value)
            Assert.Equal("Recife", Linha(frm.DataGridView2, "cidadeid", 4).Cells("cidadenome").Value)
        End Using
    End Sub

    <Fact>
    Sub AtualizarDados_GradesMostramOsNovosValores()
        Using frm = Clica(Function(f) f.btnAtualizaDados)
            Assert.Equal("XXXXXX", Linha(frm.DataGridView1, "id", 1).Cells("nome").Value)
            Assert.Equal("########", Linha(frm.DataGridView2, "cidadeid", 1).Cells("cidadenome").Value)
        End Using
    End Sub

    <Fact>
    Sub getAtualizaDados_RetornaOTotalDeTodasAsTabelas()
        Dim dsBusca = AcessoDAL.getDadosDataSet("Select * from Alunos;Select * from Cidades")
        Dim total = AcessoDAL.getAtualizaDados("Update Alunos set Nome=Nome;Update Cidades set CidadeNome=CidadeNome")
        ' The no-op updates touch every row, so ExecuteNonQuery sums both statements: with 3
        ' students and 4 cities, the total is 7.
        Assert.Equal(dsBusca.Tables(0).Rows.Count + dsBusca.Tables(1).Rows.Count, total)
    End Sub

    ' Mostra o Form1 e clica o botão
    Private Function Clica(botao As Func(Of Form1, Button)) As Form1
        ' Show must come first, since PerformClick only clicks a button that can be selected; the
        ' caller disposes the returned form.
        Dim frm As New Form1
        frm.Show()
        botao(frm).PerformClick()
        Return frm
    End Function

    ' Linha da grade cuja coluna chave vale id
    Private Function Linha(grade As DataGridView, chave As String, id As Integer) As DataGridViewRow
        ' Equals on a boxed Integer matches only Integer cells, and First throws if no row
        ' matches.
        Return grade.Rows.Cast(Of DataGridViewRow).First(Function(r) id.Equals(r.Cells(chave).Value))
    End Function
End Class
