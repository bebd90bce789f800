''' <summary>The search dialog, through the screens' search buttons.</summary>
Public Class PesquisaTests
    <Fact>
    Public Sub Pesquisa_por_cod_id_carrega_o_barramento_escolhido()
        ' Two rows whose codes differ by a single letter, so the assert shows the second row was
        ' chosen and not just the first one stored.
        Ui.Sql("insert into bdgd.bar (cod_id, descr) values ('PSQ4A771', 'Barra A'), ('PSQ4B771', 'Barra B')")
        Try
            Dim tela = Ui.Abrir(Of frmCadastroBarramento)("Barramento")
            ' The search text is in lower case while the stored codes are upper case, and exactly
            ' one hit is expected.
            Assert.Equal(1, Ui.Pesquisar("psq4b771", Sub() tela.btPesquisar.PerformClick()))
            Assert.Equal("PSQ4B771", tela.txtCod_id.Text)
            Assert.Equal("Barra B", tela.txtDescr.Text)
            Ui.Fechar(tela)
        Finally
            Ui.Sql("delete from bdgd.bar where cod_id in ('PSQ4A771', 'PSQ4B771')")
        End Try
    End Sub

    <Fact>
    Public Sub Pesquisa_por_id_carrega_a_area_de_atuacao_escolhida()
        Ui.Sql("insert into bdgd.arat (cod_id, dist, descr, fun_pr, fun_te) values ('PSQ4A771', '771', 'Área A', 1, 2)")
        ' The id of this second row is kept to check what the code box shows after it is chosen.
        Dim id = Ui.Sql("insert into bdgd.arat (cod_id, dist, descr, fun_pr, fun_te) values ('PSQ4B771', '771', 'Área B', 3, 4)")
        Try
            Dim tela = Ui.Abrir(Of frmCadastroAreaAtuacao)("Área de Atuação")
            Assert.Equal(1, Ui.Pesquisar("área b", Sub() tela.btPesquisar.PerformClick()))
            ' The code box shows the chosen row's id padded to five digits, e.g. 7 shows as 00007.
            Assert.Equal(Format(id, "00000"), tela.txtCodigoPrincipal.Text)
            Assert.Equal("PSQ4B771", tela.txtCod_ID.Text)
            Assert.Equal("Área B", tela.txtDescr.Text)
            Ui.Fechar(tela)
        Finally
            Ui.Sql("delete from bdgd.arat where cod_id in ('PSQ4A771', 'PSQ4B771')")
        End Try
    End Sub

    <Fact>
    Public Sub Cancelar_a_pesquisa_nao_carrega_nada()
        Ui.Sql("insert into bdgd.bar (cod_id, descr) values ('PSQ4C771', 'Barra C')")
        Try
            Dim tela = Ui.Abrir(Of frmCadastroBarramento)("Barramento")
            ' The search is cancelled even though the text matches an existing row.
            Assert.Equal(1, Ui.Pesquisar("PSQ4C771", Sub() tela.btPesquisar.PerformClick(), cancelar:=True))
            ' After cancelling, both the code box and the hidden id box must still be empty.
            Assert.Equal("", tela.txtCod_id.Text)
            Assert.Equal("", tela.txtId.Text)
            Ui.Fechar(tela)
        Finally
            Ui.Sql("delete from bdgd.bar where cod_id = 'PSQ4C771'")
        End Try
    End Sub
End Class
