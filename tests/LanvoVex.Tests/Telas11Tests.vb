Imports System.Reflection

''' <summary>
''' Issue 11: the generating units of high, low and medium voltage (ugat, ugbt, ugmt), run from
''' the main window against MariaDB.
''' </summary>
Public Class Telas11Tests
    Implements IDisposable

    ''' <summary>The lookup rows the screens read, by table; made for each test and removed after.</summary>
    Private ReadOnly ids As New Dictionary(Of String, Long)

    ''' <summary>
    ''' Each id is stored under a key that names its table and also its screen box
    ''' txtId_&lt;key&gt;. Dispose and Preencher both rely on these keys.
    ''' </summary>
    Public Sub New()
        ids("ponnot") = Ui.Sql("insert into bdgd.ponnot (cod_id) values ('T11PN')")
        ids("ctat") = Ui.Sql("insert into bdgd.ctat (cod_id, nom) values ('T11CTAT', 'Circuito AT T11')")
        ids("ctmt") = Ui.Sql("insert into bdgd.ctmt (cod_id, nom) values ('T11CTMT', 'Circuito MT T11')")
        ids("untrd") = Ui.Sql("insert into bdgd.untrd (cod_id) values ('T11TD')")
        ids("untrs") = Ui.Sql("insert into bdgd.untrs (cod_id) values ('T11TS')")
        ids("sub") = Ui.Sql("insert into bdgd.sub (cod_id, nom) values ('T11SUB', 'Subestação T11')")
        ids("conj") = Ui.Sql("insert into bdgd.conj (cod_id, nom) values ('Q9', 'Conjunto T11')")
        ids("cnae") = Ui.Sql("insert into bdgd.cnae (codigo, descricao) values ('9911001', 'Atividade T11')")
        ids("tfascon") = Ui.Sql("insert into dda_nss.tfascon (cod_id, quant_fios, fases, descr) values ('T1AB', 3, 2, 'Fases T11')")
        ids("tgruten") = Ui.Sql("insert into dda_nss.tgruten (cod_id, descr) values ('T11', 'Grupo T11')")
        ids("tten") = Ui.Sql("insert into dda_nss.tten (cod_id, ten, descr) values ('T1X', 13.8, 'Tensão T11')")
        ids("tsitati") = Ui.Sql("insert into dda_nss.tsitati (cod_id, descr) values ('T11', 'Situação T11')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each par In ids
            ' Keys starting with t are dda_nss tables and the rest are bdgd tables, e.g. tfascon
            ' goes to dda_nss.tfascon and ponnot to bdgd.ponnot. Each row is deleted by its stored
            ' id.
            Ui.Sql("delete from " & If(par.Key.StartsWith("t"), "dda_nss.", "bdgd.") & par.Key & " where id = @p0", par.Value)
        Next
        For Each tabela In {"ugat", "ugbt", "ugmt"}
            ' This catches every unit a test saved (T11A, T11B, T11M, T11L), including one whose
            ' test stopped before deleting it.
            Ui.Sql("delete from bdgd." & tabela & " where cod_id like 'T11%'")
        Next
    End Sub

    <Fact>
    Public Sub Unidade_geradora_de_alta_tensao()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeGeradoraAltaTensao)("Unidade Geradora de Alta Tensão")
        ' F3 in the circuit id box opens the search; one hit is expected, and choosing it fills
        ' the circuit description.
        Assert.Equal(1, Ui.Pesquisar("T11CTAT", Sub() Tecla(tela.txtId_ctat, Keys.F3)))
        Assert.Equal("Circuito AT T11", tela.txtDs_ctat.Text)
        Ciclo(tela, "ugat", "T11A")
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Unidade_geradora_de_baixa_tensao()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeGeradoraBaixaTensao)("Unidade Geradora de Baixa Tensão")
        Assert.Equal(1, Ui.Pesquisar("T11TD", Sub() Tecla(tela.txtId_untrd, Keys.F3)))
        ' The remaining lookups go through Enter, using the ids the constructor stored.
        Consultar(tela.txtId_ctmt, ids("ctmt"))
        Consultar(tela.txtId_untrs, ids("untrs"))
        ' The distribution transformer chosen through F3 also puts its code in txtUni_tr_d.
        Assert.Equal("T11TD", tela.txtUni_tr_d.Text)
        Ciclo(tela, "ugbt", "T11B")
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Unidade_geradora_de_media_tensao()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeGeradoraMediaTensao)("Unidade Geradora de Média Tensão")
        Assert.Equal(1, Ui.Pesquisar("T11CTMT", Sub() Tecla(tela.txtId_ctmt, Keys.F3)))
        Consultar(tela.txtId_untrs, ids("untrs"))
        Assert.Equal("Circuito MT T11", tela.txtDs_ctmt.Text)
        Ciclo(tela, "ugmt", "T11M")
        Ui.Fechar(tela)
    End Sub

    ''' <summary>Limpar empties its lookup, and Save then stops on it.</summary>
    <Fact>
    Public Sub Limpar_esvazia_a_consulta_e_Salvar_a_exige()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeGeradoraAltaTensao)("Unidade Geradora de Alta Tensão")
        Consultar(tela.txtId_ctat, ids("ctat"))
        Preencher(tela, "T11L")
        ' This Limpar empties the circuit's id, code and description boxes together.
        tela.btLimparCTAT.PerformClick()
        Assert.Equal({"", "", ""}, {tela.txtId_ctat.Text, tela.txtCtat.Text, tela.txtDs_ctat.Text})
        tela.btSalvar.PerformClick()
        ' Save then stops with a single message naming the empty circuit field.
        Assert.Equal({"O campo ""Circuito de Alta Tensão"" precisa ser preenchido!"}, Ui.Mensagens)
        ' Nothing was written for the test code.
        Assert.Equal(0L, Ui.Valor("select count(*) from bdgd.ugat where cod_id = 'T11L'"))
        Ui.Fechar(tela)
    End Sub

    ''' <summary>A circuit or supply voltage id that is not found is named in the message.</summary>
    <Fact>
    Public Sub Consulta_nao_encontrada_nomeia_o_que_falta()
        Dim telas As Form() = {Ui.Abrir(Of frmCadastroUnidadeGeradoraBaixaTensao)("Unidade Geradora de Baixa Tensão"),
                               Ui.Abrir(Of frmCadastroUnidadeGeradoraMediaTensao)("Unidade Geradora de Média Tensão")}
        ' Cleared after both screens open, so only the messages from the lookups are compared.
        Ui.Mensagens.Clear()
        For Each t As Object In telas
            ' 99999 is an id the test never inserts.
            Consultar(Controle(t, "txtId_ctmt"), 99999)
            Consultar(Controle(t, "txtId_tten"), 99999)
            Ui.Fechar(t)
        Next
        ' For each screen the messages come in this order: medium-voltage circuit, then supply
        ' voltage.
        Assert.Equal({"Circuito de Média Tensão não encontrado!", "Tensão de Fornecimento não encontrada!",
                      "Circuito de Média Tensão não encontrado!", "Tensão de Fornecimento não encontrada!"}, Ui.Mensagens)
    End Sub

    ''' <summary>
    ''' Fills the screen, saves, finds the record again and checks every box came back as saved,
    ''' saves it changed (update) and deletes it.
    ''' </summary>
    Private Sub Ciclo(tela As Object, tabela As String, cod As String)
        ' Reads one column, or an expression such as count(*), from the saved row, found by its
        ' code.
        Dim valor = Function(coluna As String) Ui.Valor("select " & coluna & " from bdgd." & tabela & " where cod_id = @p0", cod)
        Preencher(tela, cod)
        Controle(tela, "btSalvar").PerformClick()
        ' The id the first save put in the box; it is reused to check the record the search
        ' reloads.
        Dim id = CInt(Controle(tela, "txtId").Text)
        ' The date was typed as 2021-03-05. The VB literal #3/5/2021# is month/day/year, so it is
        ' the same date, 5 March 2021.
        Assert.Equal(#3/5/2021#, valor("dat_con"))
        Dim salvos = Campos(tela)

        Controle(tela, "btNovo").PerformClick()
        Assert.Equal("", Controle(tela, "txtId").Text)
        ' btNovo has just emptied the id, so the id check after the search shows the record was
        ' reloaded.
        Assert.Equal(1, Ui.Pesquisar(cod, Sub() Controle(tela, "btPesquisar").PerformClick()))
        Assert.Equal(id, CInt(Controle(tela, "txtId").Text))
        ' Every box except the date must read back as it was saved.
        Assert.Equal(salvos, Campos(tela))
        Assert.Equal(#3/5/2021#, CDate(Controle(tela, "txtDat_con").Text))
        ' The tten row (code T1X, ten 13.8) shows on the screen as code T1X and voltage 13,8.
        Assert.Equal({"T1X", "13,8"}, {Controle(tela, "txtTen_tten").Text, Controle(tela, "txtTen_forn").Text})

        Controle(tela, "txtDescr").Text = "Alterada"
        Controle(tela, "btSalvar").PerformClick()
        ' One row, the new description, and a date the update left unchanged.
        Assert.Equal({1L, "Alterada", #3/5/2021#}, {valor("count(*)"), valor("descr"), valor("dat_con")})

        Controle(tela, "btExcluir").PerformClick()
        Assert.Equal(0L, valor("count(*)"))
        ' Two save messages and then the delete confirmation, in that order.
        Assert.Equal({"Registro salvo com sucesso.", "Registro salvo com sucesso.", "Deseja excluir o registro selecionado?"}, Ui.Mensagens)
    End Sub

    ''' <summary>The fields all three screens share; the lookups through Enter in their id boxes.</summary>
    Private Sub Preencher(tela As Object, cod As String)
        ' Name/value pairs, read two at a time by the loop. Decimals are typed with commas.
        Dim valores = {"txtCod_id", cod, "txtDist", "T11", "txtPac", "PAC11", "txtCeg", "CEG11", "txtLgrd", "Rua Onze",
                       "txtCep", "01234567", "txtBrr", "Centro", "txtMun", "3550308", "txtDat_con", "2021-03-05",
                       "txtPot_inst", "120,5", "txtPot_cont", "100", "txtDic", "1,25", "txtFic", "2", "txtDescr", "Unidade T11"}
        For i = 0 To valores.Length - 1 Step 2
            Controle(tela, valores(i)).Text = valores(i + 1)
        Next
        ' Each key must exist in ids and match a box named txtId_<key>.
        For Each t In {"ponnot", "sub", "conj", "cnae", "tfascon", "tgruten", "tten", "tsitati"}
            Consultar(Controle(tela, "txtId_" & t), ids(t))
        Next
        ' Each monthly box a value of its own, so a column saved from the wrong box shows.
        Dim n = 0
        ' The first matching box gets 1,5, the second 2,5, and so on.
        For Each caixa In Caixas(tela).Where(Function(c) c.Name Like "txtDem_*" OrElse c.Name Like "txtEne_*")
            n += 1
            caixa.Text = n & ",5"
        Next
    End Sub

    ''' <summary>Types the id into the lookup's id box and presses Enter there.</summary>
    Private Sub Consultar(caixa As TextBox, id As Long)
        caixa.Text = id.ToString()
        Tecla(caixa, Keys.Enter)
    End Sub

    ''' <summary>Every box's text but the date's (its shape follows the culture), by name.</summary>
    Private Function Campos(tela As Control) As String()
        ' Sorting the name=text strings lets two calls be compared as arrays, whatever order the
        ' boxes come in.
        Return Caixas(tela).Where(Function(c) c.Name <> "txtDat_con").Select(Function(c) c.Name & "=" & c.Text).OrderBy(Function(s) s).ToArray()
    End Function

End Class
