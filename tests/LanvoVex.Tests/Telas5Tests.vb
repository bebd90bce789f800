''' <summary>
''' The screens of issue 5, each run from the main window: fill, save, find again, load, update,
''' delete. Test rows use codes starting with T5 (or 5Q in short code columns).
''' </summary>
Public Class Telas5Tests
    Implements IDisposable

    ''' <summary>
    ''' Holds cleanup statements collected during one test. xUnit builds a new instance of the class
    ''' for each test and disposes it afterwards, so each test's list starts empty and is run once,
    ''' whether the test passed or failed.
    ''' </summary>
    Private ReadOnly limpeza As New List(Of String)

    ''' <summary>
    ''' Runs the statements in the order they were added. A statement whose row the test already
    ''' deleted matches nothing and leaves the table unchanged, so registering cleanup early is
    ''' harmless even when the test removes its own row.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each comando In limpeza
            Ui.Sql(comando)
        Next
    End Sub

    ''' <summary>Inserts a lookup row (removed after the test) and returns its id.</summary>
    Private Function Linha(tabela As String, campos As String, ParamArray valores() As Object) As Long
        ' Makes one numbered placeholder per comma-separated column, by position. For example,
        ' "cod_id,ten,descr" gives @p0,@p1,@p2, which bind to valores in the same order, so the
        ' value count must match the column count.
        Dim nomes = campos.Split(","c).Select(Function(c, i) "@p" & i)
        ' Table and column names go into the text as given; only the values are bound. The
        ' returned value is taken as the new row's id.
        Dim id = Ui.Sql("insert into " & tabela & " (" & campos & ") values (" & String.Join(",", nomes) & ")", valores)
        ' Registers the delete right after the insert, so the lookup row is removed even if the
        ' test fails before reaching its own checks.
        limpeza.Add("delete from " & tabela & " where id=" & id)
        Return id
    End Function

    ''' <summary>
    ''' Searches the whole control tree, including controls nested in panels and group boxes. Single
    ''' throws when the name is absent or found twice, so a renamed box makes the test fail at once
    ''' instead of filling the wrong control.
    ''' </summary>
    Private Function Campo(tela As Form, nome As String) As Control
        Return tela.Controls.Find(nome, True).Single()
    End Function

    ''' <summary>
    ''' Counts rows with the given id: 1 while the record exists, 0 once the screen's delete has
    ''' removed it.
    ''' </summary>
    Private Function Contar(tabela As String, id As Object) As Long
        Return CLng(Ui.Valor("select count(*) from " & tabela & " where id=@p0", id))
    End Function

    <Fact>
    Public Sub AreaAtuacao()
        ' Cleanup goes by code because the id only exists after saving. The cleanup still removes
        ' the row if an assert fails before Excluir runs.
        limpeza.Add("delete from bdgd.arat where cod_id='T5ARAT'")
        Dim tela = Ui.Abrir(Of frmCadastroAreaAtuacao)("Área de Atuação")
        tela.txtCod_ID.Text = "T5ARAT"
        tela.txtDist.Text = "5555"
        tela.txtFun_PR.Text = "12"
        tela.txtFun_TE.Text = "3"
        tela.txtDescr.Text = "Área T5"
        tela.btSalvar.PerformClick()
        ' Reads the saved record's id from the screen. Later checks query the table by this id
        ' directly, without going back through the form.
        Dim id = CLng(tela.txtCodigoPrincipal.Text)

        ' Clears the screen first, so the fields asserted after the search must come from the
        ' loaded record, not from what the test typed.
        tela.btNovo.PerformClick()
        ' Expects the value 1 from searching by the test code before the loaded fields are
        ' compared.
        Assert.Equal(1, Ui.Pesquisar("T5ARAT", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal({"T5ARAT", "5555", "12", "3", "Área T5"}, {tela.txtCod_ID.Text, tela.txtDist.Text, tela.txtFun_PR.Text, tela.txtFun_TE.Text, tela.txtDescr.Text})
        tela.txtDescr.Text = "Área T5 alterada"
        tela.btSalvar.PerformClick()
        ' Checks the table rather than the screen. The row with the first id must hold the new
        ' text, so the second save has to update that row rather than add another.
        Assert.Equal("Área T5 alterada", Ui.Valor("select descr from bdgd.arat where id=@p0", id))

        tela.btExcluir.PerformClick()
        ' A count of 0 for the saved id shows Excluir removed that row.
        Assert.Equal(0L, Contar("bdgd.arat", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub AreaAtuacao_nova_traz_o_codigo_da_distribuidora_das_configuracoes()
        ' The upsert works whether or not the key already exists; @p0 appears twice and both uses
        ' bind to the one value "T5DIST".
        Ui.Sql("insert into bdgd.configuracoes (chave, valor) values ('empresa.Codigo.ANEEL', @p0) on duplicate key update valor=@p0", "T5DIST")
        limpeza.Add("delete from bdgd.configuracoes where chave='empresa.Codigo.ANEEL'")
        Dim tela = Ui.Abrir(Of frmCadastroAreaAtuacao)("Área de Atuação")
        ' The key is written before the screen opens, because a new screen takes Dist from the
        ' configuration when it is shown.
        Assert.Equal("T5DIST", tela.txtDist.Text)
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub AreaAtuacao_sem_campo_obrigatorio_nomeia_a_legenda_da_caixa()
        limpeza.Add("delete from bdgd.arat where cod_id='T5ARAT'")
        Dim tela = Ui.Abrir(Of frmCadastroAreaAtuacao)("Área de Atuação")
        ' txtFun_PR is deliberately left empty, so exactly one required field is missing.
        tela.txtCod_ID.Text = "T5ARAT"
        tela.txtDist.Text = "5555"
        tela.txtFun_TE.Text = "3"
        tela.txtDescr.Text = "Área T5"
        tela.btSalvar.PerformClick()
        ' The expected text names the box's caption "Nr Empregados", not the control name, and
        ' ends with a CRLF after the last item. Single also requires that this was the only
        ' message shown during the test.
        Assert.Equal("Preencha os campos obrigatórios:" & vbCrLf & "  - Nr Empregados" & vbCrLf, Ui.Mensagens.Single())
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub BalancoEnergia()
        ' Lookup rows are created per test with the short code "5Q", which fits the short code
        ' columns; the returned ids are passed to the screen's lookups.
        Dim subgrupo = Linha("dda_nss.tsubgrp", "cod_id,descr", "5Q", "Subgrupo T5")
        Dim origem = Linha("dda_nss.torgener", "cod_id,descr", "5Q", "Origem T5")
        limpeza.Add("delete from bdgd.be where cod_id='T5BE'")
        Dim tela = Ui.Abrir(Of frmCadastroBalancoEnergia)("Balanço de Energia")
        tela.txtCod_id.Text = "T5BE"
        tela.txtDist.Text = "5555"
        tela.LocalizarSubgrupo(subgrupo)
        tela.LocalizarOrigemEnergia(origem)
        ' Fills txtEne_01 to txtEne_12 with their month numbers; ToString("00") gives the
        ' two-digit suffix, e.g. 1 becomes "01".
        For i = 1 To 12
            Campo(tela, "txtEne_" & i.ToString("00")).Text = CStr(i)
        Next
        tela.txtDescr.Text = "Balanço T5"
        tela.btSalvar.PerformClick()
        ' Checks only the latest message shown, which must be the save confirmation.
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5BE", Sub() tela.btPesquisar.PerformClick()))
        ' The lookup ids are shown zero-padded to five digits: an id of 42 reads "00042". Months 1
        ' and 12 stand as samples for the whole series.
        Assert.Equal({"T5BE", "5555", subgrupo.ToString("00000"), "5Q", "Subgrupo T5", origem.ToString("00000"), "5Q", "Origem T5", "1", "12", "Balanço T5"},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtId_tsubgrp.Text, tela.txtSub_grp.Text, tela.txtDs_tsubgrp.Text, tela.txtId_torgener.Text, tela.txtOrg_ener.Text, tela.txtDs_torgener.Text, tela.txtEne_01.Text, tela.txtEne_12.Text, tela.txtDescr.Text})
        tela.txtEne_12.Text = "120"
        tela.btSalvar.PerformClick()
        ' The expected value is the Double 120.0, so the value read from ene_12 must equal a
        ' Double, not an integer 120.
        Assert.Equal(120.0, Ui.Valor("select ene_12 from bdgd.be where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.be", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Barramento()
        Dim subestacao = Linha("bdgd.sub", "cod_id,nom", "T5SUB", "Subestação T5")
        ' The tension row carries the numeric value 13800, which the screen shows in txtTen. The
        ' ids of these three lookups are not kept, because the screen looks them up by code.
        Linha("dda_nss.tten", "cod_id,ten,descr", "5QT", 13800, "Tensão T5")
        Linha("dda_nss.tpos", "cod_id,descr", "5Q", "Posse T5")
        Linha("dda_nss.tsitcont", "cod_id,descr", "5QS", "Situação T5")
        limpeza.Add("delete from bdgd.bar where cod_id='T5BAR'")
        Dim tela = Ui.Abrir(Of frmCadastroBarramento)("Barramento")
        tela.txtCod_id.Text = "T5BAR"
        tela.txtDist.Text = "5555"
        tela.LocalizarSubestacao("T5SUB")
        tela.LocalizarTensao("5QT")
        tela.LocalizarPosse("5Q")
        tela.LocalizarSituacaoContabil("5QS")
        tela.txtPac.Text = "PAC5"
        tela.txtTi.Text = "15"
        tela.txtCm.Text = "CM5"
        tela.txtTuc.Text = "TU5"
        tela.txtA1.Text = "A5"
        tela.txtDescr.Text = "Barramento T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5BAR", Sub() tela.btPesquisar.PerformClick()))
        ' On this screen the subestação id is shown as plain digits, without the five-digit
        ' padding used on the Balanço screen.
        Assert.Equal({CStr(subestacao), "T5SUB", "Subestação T5", "5QT", "13800", "Tensão T5", "5Q", "Posse T5", "5QS", "Situação T5", "PAC5", "15", "CM5", "TU5", "A5", "Barramento T5"},
                     {tela.txtIdSub.Text, tela.txtCodIdSub.Text, tela.txtNomSub.Text, tela.txtCodIdTten.Text, tela.txtTen.Text, tela.txtDescrTten.Text, tela.txtCodIdTpos.Text, tela.txtDescrTpos.Text, tela.txtCodIdTsitcont.Text, tela.txtDescrTsitcont.Text, tela.txtPac.Text, tela.txtTi.Text, tela.txtCm.Text, tela.txtTuc.Text, tela.txtA1.Text, tela.txtDescr.Text})
        tela.txtDescr.Text = "Barramento T5 alterado"
        tela.btSalvar.PerformClick()
        Assert.Equal("Barramento T5 alterado", Ui.Valor("select descr from bdgd.bar where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.bar", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Base()
        ' Base rows are created without a code, so cleanup matches the description with LIKE. The
        ' pattern also catches the renamed "Base T5 alterada".
        limpeza.Add("delete from bdgd.base where descr like 'Base T5%'")
        Dim tela = Ui.Abrir(Of frmCadastroBase)("Base")
        tela.txtDist.Text = "5555"
        tela.dtpDat_inc.Value = #2020-01-31#
        tela.dtpDat_fnl.Value = #2020-12-31#
        tela.dtpDat_ext.Value = #2021-02-15#
        tela.txtDescr.Text = "Base T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("Base T5", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal("5555", tela.txtDist.Text)
        ' Only the Date part is compared, so a time part added by the pickers or the stored value
        ' does not affect the check.
        Assert.Equal({#2020-01-31#, #2020-12-31#, #2021-02-15#}, {tela.dtpDat_inc.Value.Date, tela.dtpDat_fnl.Value.Date, tela.dtpDat_ext.Value.Date})
        Assert.Equal("Base T5", tela.txtDescr.Text)
        tela.txtDescr.Text = "Base T5 alterada"
        tela.btSalvar.PerformClick()
        Assert.Equal("Base T5 alterada", Ui.Valor("select descr from bdgd.base where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.base", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Bay()
        Dim subgrupo = Linha("dda_nss.tsubgrp", "cod_id,descr", "5QB", "Subgrupo T5")
        Dim posse = Linha("dda_nss.tpos", "cod_id,descr", "5Q", "Posse T5")
        Dim subestacao = Linha("bdgd.sub", "cod_id,nom", "T5SUB", "Subestação T5")
        limpeza.Add("delete from bdgd.bay where cod_id='T5BAY'")
        Dim tela = Ui.Abrir(Of frmCadastroBay)("Bay")
        tela.txtCod_id.Text = "T5BAY"
        tela.txtDist.Text = "5555"
        ' These lookups take codes, unlike the id-based ones on the Balanço screen. The returned
        ' ids are still kept to compare with the id boxes.
        tela.LocalizarSubgrupo("5QB")
        tela.LocalizarPosse("5Q")
        tela.LocalizarSubestacao("T5SUB")
        tela.txtDescr.Text = "Bay T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5BAY", Sub() tela.btPesquisar.PerformClick()))
        ' The ids here are compared as plain CStr text, with no padding.
        Assert.Equal({"5555", CStr(subgrupo), "5QB", "Subgrupo T5", CStr(posse), "5Q", "Posse T5", CStr(subestacao), "T5SUB", "Subestação T5", "Bay T5"},
                     {tela.txtDist.Text, tela.txtIdTsubgrp.Text, tela.txtCodIdTsubgrp.Text, tela.txtDescrTsubgrp.Text, tela.txtIdTpos.Text, tela.txtCodIdTpos.Text, tela.txtDescrTpos.Text, tela.txtIdSub.Text, tela.txtCodIdSub.Text, tela.txtNomSub.Text, tela.txtDescr.Text})
        tela.txtDescr.Text = "Bay T5 alterado"
        tela.btSalvar.PerformClick()
        Assert.Equal("Bay T5 alterado", Ui.Valor("select descr from bdgd.bay where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.bay", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub CircuitoAltaTensao()
        Dim tensao = Linha("dda_nss.tten", "cod_id,ten,descr", "5QA", 138000, "Tensão T5")
        limpeza.Add("delete from bdgd.ctat where cod_id='T5CTAT'")
        Dim tela = Ui.Abrir(Of frmCadastroCircuitoAltaTensao)("Circuito de Alta Tensão")
        tela.txtCod_id.Text = "T5CTAT"
        tela.txtNome.Text = "Circuito AT T5"
        ' LocalizaTensao receives the tension row's id as text, not its code "5QA"; the screen
        ' then fills the code, value and description boxes.
        tela.LocalizaTensao(CStr(tensao))
        tela.txtDist.Text = "5555"
        tela.txtDescr.Text = "Circuito T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5CTAT", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal({"T5CTAT", "Circuito AT T5", CStr(tensao), "5QA", "138000", "Tensão T5", "5555", "Circuito T5"},
                     {tela.txtCod_id.Text, tela.txtNome.Text, tela.txtTten.Text, tela.txtRefTensao.Text, tela.txtTensao.Text, tela.txtDescTensao.Text, tela.txtDist.Text, tela.txtDescr.Text})
        tela.txtDescr.Text = "Circuito T5 alterado"
        tela.btSalvar.PerformClick()
        Assert.Equal("Circuito T5 alterado", Ui.Valor("select descr from bdgd.ctat where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.ctat", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub CircuitoAltaTensao_com_tensao_inexistente_nao_salva()
        limpeza.Add("delete from bdgd.ctat where cod_id='T5CTAT'")
        Dim tela = Ui.Abrir(Of frmCadastroCircuitoAltaTensao)("Circuito de Alta Tensão")
        tela.txtCod_id.Text = "T5CTAT"
        tela.txtNome.Text = "Circuito AT T5"
        ' The id is set 1000 above the table's current maximum, or to 1000 when the table is
        ' empty, so no tension row can have it. For example, a maximum of 57 gives 1057.
        tela.txtTten.Text = CStr(CLng(Ui.Valor("select coalesce(max(id), 0) + 1000 from dda_nss.tten")))
        tela.btSalvar.PerformClick()
        Assert.Equal("A tensão informada é inexistente.", Ui.Mensagens.Last())
        ' No row with the test code may exist, so the rejected save wrote nothing.
        Assert.Equal(0L, CLng(Ui.Valor("select count(*) from bdgd.ctat where cod_id='T5CTAT'")))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub CircuitoMediaTensao()
        ' The barramento and transformer rows get only cod_id, which is all the screen's lookups
        ' by code need here.
        Dim barramento = Linha("bdgd.bar", "cod_id", "T5BR1")
        Dim subestacao = Linha("bdgd.sub", "cod_id,nom", "T5SUB", "Subestação T5")
        Dim tensao = Linha("dda_nss.tten", "cod_id,ten,descr", "5QM", 13800, "Tensão T5")
        Dim transformador = Linha("bdgd.untrs", "cod_id", "T5UT1")
        limpeza.Add("delete from bdgd.ctmt where cod_id='T5CTMT'")
        Dim tela = Ui.Abrir(Of frmCadastroCircuitoMediaTensao)("Circuito de Média Tensão")
        tela.txtCod_id.Text = "T5CTMT"
        tela.txtNom.Text = "Circuito MT T5"
        tela.txtPac.Text = "PAC5"
        tela.txtDist.Text = "5555"
        tela.txtTen_ope.Text = "1"
        tela.LocalizarBarramento("T5BR1")
        tela.LocalizarSubestacao("T5SUB")
        tela.LocalizarTensao("5QM")
        tela.LocalizarTransformadoraSubestacao("T5UT1")
        tela.chkReconfig.Checked = True
        ' Fills 36 monthly boxes, 12 for each of the three prefixes, with the values 1 to 12.
        For Each prefixo In {"txtEnes_", "txtPntmt_", "txtPntbt_"}
            For i = 1 To 12
                Campo(tela, prefixo & i.ToString("00")).Text = CStr(i)
            Next
        Next
        ' Sets every one of the ten loss boxes to "2"; txtPerd_b_a4 is checked later as a sample.
        For Each perda In {"a3a", "a4", "b", "med", "a3a_a4", "a3a_b", "a4_a3a", "a4_b", "b_a3a", "b_a4"}
            Campo(tela, "txtPerd_" & perda).Text = "2"
        Next
        tela.txtDescr.Text = "Circuito T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5CTMT", Sub() tela.btPesquisar.PerformClick()))
        ' Only month 12 of each series and one loss box are compared; the others follow the same
        ' naming and fill pattern.
        Assert.Equal({"Circuito MT T5", "PAC5", "5555", "1", CStr(barramento), "T5BR1", CStr(subestacao), "T5SUB", "Subestação T5", CStr(tensao), "5QM", "13800", "Tensão T5", CStr(transformador), "T5UT1", "12", "12", "12", "2", "Circuito T5"},
                     {tela.txtNom.Text, tela.txtPac.Text, tela.txtDist.Text, tela.txtTen_ope.Text, tela.txtIdBar.Text, tela.txtCodidBar.Text, tela.txtIdSub.Text, tela.txtCodIdSub.Text, tela.txtNomSub.Text, tela.txtIdTten.Text, tela.txtCodIdTten.Text, tela.txtTenTten.Text, tela.txtDescrTten.Text, tela.txtIdUntrs.Text, tela.txtCodIdUntrs.Text, tela.txtEnes_12.Text, tela.txtPntmt_12.Text, tela.txtPntbt_12.Text, tela.txtPerd_b_a4.Text, tela.txtDescr.Text})
        ' chkAtip was never touched and must load unchecked, while chkReconfig must load with the
        ' True that was saved.
        Assert.False(tela.chkAtip.Checked)
        Assert.True(tela.chkReconfig.Checked)

        ' The transformer is optional: Limpar and Save leave the circuit with none, id included.
        tela.btLimparTransfSubestacao.PerformClick()
        tela.btSalvar.PerformClick()
        ' The id column must come back as DBNull and the code column as an empty string, so
        ' clearing removes both the reference and its text. CObj makes the expected array Object,
        ' matching the values read.
        Assert.Equal({DBNull.Value, CObj("")}, {Ui.Valor("select id_untrs from bdgd.ctmt where id=@p0", id), Ui.Valor("select uni_tr_s from bdgd.ctmt where id=@p0", id)})

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.ctmt", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub CircuitoMediaTensao_atalhos_de_teclado()
        Dim tela = Ui.Abrir(Of frmCadastroCircuitoMediaTensao)("Circuito de Média Tensão")
        ' The owner is taken while the screen is still alive, so the main window can still be
        ' closed after Escape disposes the screen.
        Dim principal = tela.Owner
        tela.txtCod_id.Text = "T5CTMT"
        ' Ctrl+N must act like Novo and clear the code box. Nothing is saved in this test, so no
        ' cleanup is registered.
        Tecla(tela, Keys.Control Or Keys.N)
        Assert.Equal("", tela.txtCod_id.Text)
        Tecla(tela, Keys.Escape)
        ' Escape must close the screen for good; a disposed form shows it was closed, not just
        ' hidden.
        Assert.True(tela.IsDisposed)
        principal.Close()
    End Sub

    <Fact>
    Public Sub Cnae()
        ' Cleanup by code, for the same reason as on the other screens: the id is unknown until
        ' the save.
        limpeza.Add("delete from bdgd.cnae where codigo='T5CNAE01'")
        Dim tela = Ui.Abrir(Of frmCadastroCnae)("CNAE")
        tela.btNovo.PerformClick()
        tela.txtCodigoCnae.Text = "T5CNAE01"
        tela.txtDescricaoCnae.Text = "CNAE T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5CNAE01", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal({"T5CNAE01", "CNAE T5"}, {tela.txtCodigoCnae.Text, tela.txtDescricaoCnae.Text})
        ' A record saved with the box untouched loads as active. Unchecking it and saving must
        ' store "Inativo" in situacao.
        Assert.True(tela.chkAtivo.Checked)
        tela.chkAtivo.Checked = False
        tela.btSalvar.PerformClick()
        Assert.Equal("Inativo", Ui.Valor("select situacao from bdgd.cnae where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.cnae", id))

        ' A plain seven-digit code splits into divisao 01, grupo 1, classe 13, subclasse 01.
        tela.txtCodigoCnae.Text = "0111301"
        ' This second record is saved on the same screen right after the delete, without pressing
        ' Novo.
        tela.txtDescricaoCnae.Text = "CNAE T5"
        tela.btSalvar.PerformClick()
        ' Cleanup is registered by the id the screen shows after this save, since this record's
        ' code has no LIKE or code-based cleanup of its own.
        limpeza.Add("delete from bdgd.cnae where id=" & CLng(tela.txtId.Text))
        Assert.Equal("01|1|13|01", Ui.Valor("select concat_ws('|', divisao, grupo, classe, subclasse) from bdgd.cnae where id=@p0", CLng(tela.txtId.Text)))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Conjunto()
        ' Cleanup matches the name pattern, which covers both "Conjunto T5" and the renamed
        ' "Conjunto T5 alterado".
        limpeza.Add("delete from bdgd.conj where nom like 'Conjunto T5%'")
        Dim tela = Ui.Abrir(Of frmCadastroConj)("Conjunto")
        tela.txtCod_id.Text = "5Q"
        tela.txtDist.Text = "5555"
        tela.txtNom.Text = "Conjunto T5"
        tela.chkSist_inte.Checked = True
        tela.txtDescr.Text = "Conjunto T5 livre"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("Conjunto T5", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal({"5Q", "5555", "Conjunto T5", "Conjunto T5 livre"}, {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtNom.Text, tela.txtDescr.Text})
        Assert.True(tela.chkSist_inte.Checked)
        ' Only chkSist_inte was checked before saving, so chkSist_subt must load unchecked.
        Assert.False(tela.chkSist_subt.Checked)
        tela.txtNom.Text = "Conjunto T5 alterado"
        tela.btSalvar.PerformClick()
        Assert.Equal("Conjunto T5 alterado", Ui.Valor("select nom from bdgd.conj where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.conj", id))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub EnergiaPassante()
        ' Two subgroup rows with different codes, so the primary and secondary boxes can be told
        ' apart after loading.
        Dim primario = Linha("dda_nss.tsubgrp", "cod_id,descr", "5QP", "Primário T5")
        Dim secundario = Linha("dda_nss.tsubgrp", "cod_id,descr", "5QS", "Secundário T5")
        limpeza.Add("delete from bdgd.ep where cod_id='T5EP'")
        Dim tela = Ui.Abrir(Of frmCadastroEnergiaPassante)("Energia Passante")
        tela.txtCod_id.Text = "T5EP"
        tela.txtDist.Text = "5555"
        ' Both subgroup lookups take ids, and the ids come back padded to five digits in
        ' txtId_tsubgrp1 and txtId_tsubgrp2.
        tela.LocalizarSubgrupoPrimario(primario)
        tela.LocalizarSubgrupoSecundario(secundario)
        For i = 1 To 12
            Campo(tela, "txtEne_" & i.ToString("00")).Text = CStr(i)
        Next
        tela.txtDescr.Text = "Energia T5"
        tela.btSalvar.PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim id = CLng(tela.txtId.Text)

        tela.btNovo.PerformClick()
        Assert.Equal(1, Ui.Pesquisar("T5EP", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal({"T5EP", "5555", primario.ToString("00000"), "5QP", "Primário T5", secundario.ToString("00000"), "5QS", "Secundário T5", "1", "12", "Energia T5"},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtId_tsubgrp1.Text, tela.txtSub_grp1.Text, tela.txtDs_tsubgrp1.Text, tela.txtId_tsubgrp2.Text, tela.txtSub_grp2.Text, tela.txtDs_tsubgrp2.Text, tela.txtEne_01.Text, tela.txtEne_12.Text, tela.txtDescr.Text})
        tela.txtEne_12.Text = "120"
        tela.btSalvar.PerformClick()
        ' As on the Balanço screen, the updated month is read back as the Double 120.0 from the
        ' row with the saved id.
        Assert.Equal(120.0, Ui.Valor("select ene_12 from bdgd.ep where id=@p0", id))

        tela.btExcluir.PerformClick()
        Assert.Equal(0L, Contar("bdgd.ep", id))
        Ui.Fechar(tela)
    End Sub
End Class
