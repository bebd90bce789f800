Imports System.Reflection

''' <summary>Unidades seccionadoras de alta, média e baixa tensão; transformadoras de distribuição e de subestação.</summary>
Public Class Telas12Tests

    ' Linhas das tabelas relacionadas: tabela, cod_id, descr
    Private Shared ReadOnly Tipos(,) As String = {
        {"dda_nss.tsitati", "7S", "Situação T12"}, {"dda_nss.tnorope", "7N", "Posição T12"},
        {"dda_nss.tcapelfu", "T12E", "Elo T12"}, {"dda_nss.tpos", "7P", "Posse T12"},
        {"dda_nss.tare", "7L", "Área T12"}, {"dda_nss.tconfig", "7C", "Config T12"},
        {"dda_nss.tpostotran", "7O", "Posto T12"}, {"dda_nss.ttranf", "7R", "Trafo T12"},
        {"dda_nss.talcprd", "7A", "Alocação T12"}}
    ''' <summary>
    ''' The rows Apagar removes, given as table and cod_id. They are the other lookup rows Dados
    ''' inserts plus the units the tests save (T12-AT, T12-MT, T12-BT, T12-TD, T12-TS). bdgd.untrd
    ''' and bdgd.untrs each appear twice, once for the lookup row and once for the saved unit.
    ''' </summary>
    Private Shared ReadOnly Outros(,) As String = {
        {"dda_nss.tfascon", "T12F"}, {"dda_nss.tuni", "T12"}, {"dda_nss.tcor", "T12"}, {"bdgd.sub", "T12SUB"},
        {"bdgd.conj", "7J"}, {"bdgd.ctmt", "T12CTMT"}, {"bdgd.untrs", "T12UNTRS"}, {"bdgd.untrd", "T12UNTRD"},
        {"bdgd.bar", "T12BAR1"}, {"bdgd.bar", "T12BAR2"},
        {"bdgd.unseat", "T12-AT"}, {"bdgd.unsemt", "T12-MT"}, {"bdgd.unsebt", "T12-BT"}, {"bdgd.untrd", "T12-TD"}, {"bdgd.untrs", "T12-TS"}}

    ''' <summary>
    ''' Apagar runs first so that a row left by an interrupted earlier run cannot sit beside the
    ''' fresh inserts. Each test that calls this also calls Apagar again in its Finally.
    ''' </summary>
    Private Shared Sub Dados()
        Apagar()
        ' Every Tipos row has the same (cod_id, descr) shape, so one parameterized insert serves
        ' all nine; the other tables need their own columns and get their own inserts.
        For i = 0 To Tipos.GetLength(0) - 1
            Ui.Sql("insert into " & Tipos(i, 0) & " (cod_id, descr) values (@p0, @p1)", Tipos(i, 1), Tipos(i, 2))
        Next
        Ui.Sql("insert into dda_nss.tfascon (cod_id, descr, quant_fios, fases) values ('T12F', 'Fases T12', 4, 3)")
        Ui.Sql("insert into dda_nss.tuni (cod_id, unidade, descr) values ('T12', 'UN', 'Tipo T12')")
        Ui.Sql("insert into dda_nss.tcor (cod_id, corr, descr) values ('T12', '100 A', 'Corrente T12')")
        Ui.Sql("insert into bdgd.sub (cod_id, nom) values ('T12SUB', 'Subestação T12')")
        ' sist_inte 1 and sist_subt 0 are the values behind the later flag checks: chkSistInteConj
        ' set and chkSistSsubtConj clear.
        Ui.Sql("insert into bdgd.conj (cod_id, nom, sist_inte, sist_subt) values ('7J', 'Conjunto T12', 1, 0)")
        Ui.Sql("insert into bdgd.ctmt (cod_id, nom) values ('T12CTMT', 'Circuito T12')")
        Ui.Sql("insert into bdgd.untrs (cod_id) values ('T12UNTRS')")
        Ui.Sql("insert into bdgd.untrd (cod_id) values ('T12UNTRD')")
        ' Two busbars so the substation transformer screen can point its first and second busbar
        ' at different rows.
        Ui.Sql("insert into bdgd.bar (cod_id) values ('T12BAR1'), ('T12BAR2')")
    End Sub

    ''' <summary>
    ''' Rows are deleted by cod_id, not by id, so this works whether or not Dados ran and whether or
    ''' not a test's save succeeded.
    ''' </summary>
    Private Shared Sub Apagar()
        For i = 0 To Tipos.GetLength(0) - 1
            Ui.Sql("delete from " & Tipos(i, 0) & " where cod_id = @p0", Tipos(i, 1))
        Next
        For i = 0 To Outros.GetLength(0) - 1
            Ui.Sql("delete from " & Outros(i, 0) & " where cod_id = @p0", Outros(i, 1))
        Next
    End Sub

    ''' <summary>
    ''' The id is read as text so it can sit in the same string arrays as the screen boxes in the
    ''' asserts.
    ''' </summary>
    Private Shared Function Id(tabela As String, cod As String) As String
        Return CStr(Ui.Valor("select id from " & tabela & " where cod_id = @p0", cod))
    End Function

    ''' <summary>Saves (insert), changes descr and saves again (update), clears, finds the record through the search.</summary>
    Private Shared Sub SalvarAlterarPesquisar(tela As Form, tabela As String, cod As String)
        Controle(tela, "btSalvar").PerformClick()
        Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
        Dim idNovo = Id(tabela, cod)
        ' Compared as Long so that a padded id box still matches, e.g. CLng("00042") = 42.
        Assert.Equal(CLng(idNovo), CLng(Controle(tela, "txtId").Text))
        Controle(tela, "txtDescr").Text = "Alterada T12"
        Controle(tela, "btSalvar").PerformClick()
        ' Finding one row for the code after the second save shows that save updated the record
        ' instead of inserting another.
        Assert.Equal(1L, CLng(Ui.Valor("select count(*) from " & tabela & " where cod_id = @p0", cod)))
        Assert.Equal("Alterada T12", Ui.Valor("select descr from " & tabela & " where id = @p0", idNovo))
        Controle(tela, "btNovo").PerformClick()
        ' Joining both boxes checks in one assert that btNovo emptied both the code and the id.
        Assert.Equal("", CStr(Controle(tela, "txtCod_id").Text & Controle(tela, "txtId").Text))
        ' Exactly one hit is expected for the code; choosing it must bring back the same id, code
        ' and changed description.
        Assert.Equal(1, Ui.Pesquisar(cod, Sub() Controle(tela, "btPesquisar").PerformClick()))
        Assert.Equal(CLng(idNovo), CLng(Controle(tela, "txtId").Text))
        Assert.Equal(cod, CStr(Controle(tela, "txtCod_id").Text))
        Assert.Equal("Alterada T12", CStr(Controle(tela, "txtDescr").Text))
    End Sub

    Private Shared Sub Excluir(tela As Form, tabela As String, cod As String)
        Controle(tela, "btExcluir").PerformClick()
        ' Last() looks only at the newest message, so earlier save messages from the same test do
        ' not affect this check.
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        ' No row may remain for the code after the delete.
        Assert.Null(Ui.Valor("select id from " & tabela & " where cod_id = @p0", cod))
        Assert.Equal("", CStr(Controle(tela, "txtId").Text))
    End Sub

    <Fact>
    Public Sub Unidade_seccionadora_de_alta_tensao()
        Dados()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeSeccionadoraAltaTensao)("Unidade Seccionadora de Alta Tensão")
        Try
            tela.txtCod_id.Text = "T12-AT" : tela.txtDist.Text = "771" : tela.txtPac_1.Text = "P1" : tela.txtPac_2.Text = "P2"
            tela.txtMun.Text = "3550308" : tela.chkTlcd.Checked = True : tela.dtpDat_con.Value = #5/17/2020#
            ' The screen's public Localizar methods are called directly with each lookup's code;
            ' the low-voltage test covers the Enter path instead.
            tela.LocalizarFasesConexao("T12F") : tela.LocalizarSituacaoAtivacao("7S") : tela.LocalizarTipoUnidade("T12")
            tela.LocalizarPosicaoNormalOperacao("7N") : tela.LocalizarEloFusivel("T12E") : tela.LocalizarCorrenteNominal("T12")
            tela.LocalizarSubestacao("T12SUB") : tela.LocalizarConjunto("7J") : tela.LocalizarPosse("7P")
            SalvarAlterarPesquisar(tela, "bdgd.unseat", "T12-AT")
            Assert.Equal("P2", tela.txtPac_2.Text)
            Assert.Equal("3550308", tela.txtMun.Text)
            Assert.True(tela.chkTlcd.Checked)
            Assert.Equal(#5/17/2020#, tela.dtpDat_con.Value.Date)
            ' The tfascon row was inserted with quant_fios 4 and fases 3, and both values come
            ' back after the search.
            Assert.Equal({"4", "3"}, {tela.txtQuantFiosTfascon.Text, tela.txtFasesTfascon.Text})
            ' The current lookup shows its own id (read back from dda_nss.tcor), its code, its
            ' current text and its description.
            Assert.Equal({Id("dda_nss.tcor", "T12"), "T12", "100 A", "Corrente T12"}, {tela.txtIdTcor.Text, tela.txtCodIdTcor.Text, tela.txtCorrTcor.Text, tela.txtDescrTcor.Text})
            Assert.Equal({"7J", "Conjunto T12"}, {tela.txtCodIdConj.Text, tela.txtNomConj.Text})
            ' Set because the Conjunto row has sist_inte 1.
            Assert.True(tela.chkSistInteConj.Checked)
            Assert.Equal({"7P", "Posse T12"}, {tela.txtCodIdTpos.Text, tela.txtDescrTpos.Text})
            Excluir(tela, "bdgd.unseat", "T12-AT")
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    <Fact>
    Public Sub Unidade_seccionadora_de_media_tensao()
        Dados()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeSeccionadoraMediaTensao)("Unidade Seccionadora de Média Tensão")
        Try
            tela.txtCod_id.Text = "T12-MT" : tela.txtDist.Text = "771" : tela.txtPac_1.Text = "P1" : tela.txtPac_2.Text = "P2"
            tela.txtMun.Text = "3550308" : tela.dtpDat_con.Value = #5/17/2020#
            tela.LocalizarFasesConexao("T12F") : tela.LocalizarSituacaoAtivacao("7S") : tela.LocalizarTipoUnidade("T12")
            tela.LocalizarPosicaoNormalOperacao("7N") : tela.LocalizarEloFusivel("T12E") : tela.LocalizarCorrenteNominal("T12")
            ' Unlike the high-voltage screen, this one also has lookups for the substation
            ' transformer, the medium-voltage circuit and the area.
            tela.LocalizarPosse("7P") : tela.LocalizarTransformadoraSubestacao("T12UNTRS") : tela.LocalizarMediaTensao("T12CTMT")
            tela.LocalizarSubestacao("T12SUB") : tela.LocalizarConjunto("7J") : tela.LocalizarAreaLocalizacao("7L")
            SalvarAlterarPesquisar(tela, "bdgd.unsemt", "T12-MT")
            Assert.Equal(#5/17/2020#, tela.dtpDat_con.Value.Date)
            ' The substation transformer lookup shows both the row's id and its code.
            Assert.Equal({Id("bdgd.untrs", "T12UNTRS"), "T12UNTRS"}, {tela.txtIdUntrs.Text, tela.txtCodIdUntrs.Text})
            Assert.Equal({"T12CTMT", "Circuito T12"}, {tela.txtCodIdCtmt.Text, tela.txtNomCtmt.Text})
            Assert.Equal({"7L", "Área T12"}, {tela.txtCodIdTare.Text, tela.txtDescrTare.Text})
            Assert.Equal({"7N", "Posição T12"}, {tela.txtCodIdTnorope.Text, tela.txtDescrTnorope.Text})
            Excluir(tela, "bdgd.unsemt", "T12-MT")
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    <Fact>
    Public Sub Unidade_seccionadora_de_baixa_tensao()
        Dados()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeSeccionadoraBaixaTensao)("Unidade Seccionadora de Baixa Tensão")
        Try
            tela.txtCod_id.Text = "T12-BT" : tela.txtDist.Text = "771" : tela.txtPac_1.Text = "P1" : tela.txtPac_2.Text = "P2"
            tela.txtMun.Text = "3550308" : tela.dtpDat_con.Value = #5/17/2020#
            ' Each lookup through Enter in its code box
            For Each par In New Dictionary(Of TextBox, String) From {
                {tela.txtCodIdTfascon, "T12F"}, {tela.txtCodIdTsitati, "7S"}, {tela.txtCodIdTuni, "T12"},
                {tela.txtCodIdTnorope, "7N"}, {tela.txtCodIdTcapelfu, "T12E"}, {tela.txtCodIdTcor, "T12"},
                {tela.txtCodIdTpos, "7P"}, {tela.txtCodIdUntrd, "T12UNTRD"}, {tela.txtCodIdCtmt, "T12CTMT"},
                {tela.txtCodIdUntrs, "T12UNTRS"}, {tela.txtCodIdSub, "T12SUB"}, {tela.txtCodIdConj, "7J"},
                {tela.txtCodIdTare, "7L"}}
                par.Key.Text = par.Value
                Tecla(par.Key, Keys.Enter)
            Next
            SalvarAlterarPesquisar(tela, "bdgd.unsebt", "T12-BT")
            ' The plain fields are checked after the search reload to show they were saved and
            ' read back.
            Assert.Equal({"771", "P1", "P2", "3550308"}, {tela.txtDist.Text, tela.txtPac_1.Text, tela.txtPac_2.Text, tela.txtMun.Text})
            Assert.Equal(#5/17/2020#, tela.dtpDat_con.Value.Date)
            Assert.Equal({Id("bdgd.untrd", "T12UNTRD"), "T12UNTRD"}, {tela.txtIdUntrd.Text, tela.txtCodIdUntrd.Text})
            ' The saved row's uni_tr_d column holds the distribution transformer's code text, not
            ' its id.
            Assert.Equal("T12UNTRD", Ui.Valor("select uni_tr_d from bdgd.unsebt where cod_id = 'T12-BT'"))
            Assert.Equal({Id("bdgd.untrs", "T12UNTRS"), "T12UNTRS"}, {tela.txtIdUntrs.Text, tela.txtCodIdUntrs.Text})
            Assert.Equal({"4", "3"}, {tela.txtQuantFiosTfascon.Text, tela.txtFasesTfascon.Text})
            Assert.Equal({"Situação T12", "UN", "Tipo T12", "Posição T12", "Elo T12", "100 A", "Corrente T12", "Posse T12"},
                         {tela.txtDescrTsitati.Text, tela.txtUnidadeTuni.Text, tela.txtDescrTuni.Text, tela.txtDescrTnorope.Text,
                          tela.txtDescrTcapelfu.Text, tela.txtCorrTcor.Text, tela.txtDescrTcor.Text, tela.txtDescrTpos.Text})
            Assert.Equal({"Circuito T12", "Subestação T12", "Conjunto T12", "Área T12"}, {tela.txtNomCtmt.Text, tela.txtNomSub.Text, tela.txtNomConj.Text, tela.txtDescrTare.Text})
            Assert.True(tela.chkSistInteConj.Checked)
            ' sist_subt was inserted as 0, so this flag stays clear.
            Assert.False(tela.chkSistSsubtConj.Checked)
            Excluir(tela, "bdgd.unsebt", "T12-BT")
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    ''' <summary>A description with a quote and a backslash is saved and found again (Enter in the code box) exactly as typed.</summary>
    <Fact>
    Public Sub Unidade_seccionadora_de_baixa_tensao_descricao_com_aspa_e_barra()
        ' Dados is not called here, so no lookup rows exist; Apagar in Finally still removes the
        ' saved unit by its code.
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeSeccionadoraBaixaTensao)("Unidade Seccionadora de Baixa Tensão")
        Try
            ' Every box except txtId gets the same text, so the save inserts a new row with no
            ' required field left empty.
            For Each c In Caixas(tela).Where(Function(x) x IsNot tela.txtId)
                c.Text = "7"
            Next
            ' The description holds a single quote and a backslash.
            tela.txtCod_id.Text = "T12-BT" : tela.txtDescr.Text = "O'Brien \ 1"
            tela.btSalvar.PerformClick()
            Assert.Equal("Registro salvo com sucesso.", Ui.Mensagens.Last())
            tela.btNovo.PerformClick()
            tela.txtCod_id.Text = "T12-BT"
            ' Enter in the record's own code box reloads it, a different path from btPesquisar.
            Tecla(tela.txtCod_id, Keys.Enter)
            ' The text must match exactly, quote and backslash included.
            Assert.Equal("O'Brien \ 1", tela.txtDescr.Text)
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    <Fact>
    Public Sub Unidade_transformadora_de_distribuicao()
        Dados()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeTransformadoraDistribuicao)("Unidade Transformadora de Distribuição")
        Try
            tela.txtCod_id.Text = "T12-TD" : tela.txtDist.Text = "771" : tela.txtPac_1.Text = "P1" : tela.txtPac_2.Text = "P2"
            tela.txtAtrb_per.Text = "2" : tela.txtTen_lin_sec.Text = "220" : tela.txtTap.Text = "1" : tela.txtPot_nom.Text = "75"
            ' These losses are typed with a period; per_tot is later read back from the table as
            ' the number 1.2.
            tela.txtPer_fer.Text = "0.3" : tela.txtPer_tot.Text = "1.2" : tela.txtMun.Text = "3550308" : tela.chkMrt.Checked = True
            tela.dtpDat_con.Value = #5/17/2020#
            ' The phase connection is looked up three times, once for each box set suffixed _p, _s
            ' and _t, all with the same row.
            tela.LocalizarFasesConexao_p("T12F") : tela.LocalizarFasesConexao_s("T12F") : tela.LocalizarFasesConexao_t("T12F")
            tela.LocalizarSituacaoAtivacao("7S") : tela.LocalizarTipoUnidade("T12") : tela.LocalizarPosse("7P")
            tela.LocalizarEloFusivel("T12E") : tela.LocalizarCorrenteNominal("T12") : tela.LocalizarAreaLocalizacao("7L")
            tela.LocalizarConfiguracaoCircuito("7C") : tela.LocalizarPostoTransformacao("7O")
            tela.LocalizarTransformadoraSubestacao("T12UNTRS") : tela.LocalizarSubestacao("T12SUB") : tela.LocalizarConjunto("7J")
            tela.LocalizarTipoTransformador("7R")
            SalvarAlterarPesquisar(tela, "bdgd.untrd", "T12-TD")
            Assert.Equal({"2", "75", "3550308"}, {tela.txtAtrb_per.Text, tela.txtPot_nom.Text, tela.txtMun.Text})
            ' CDbl makes the comparison independent of the column's numeric type.
            Assert.Equal(1.2, CDbl(Ui.Valor("select per_tot from bdgd.untrd where cod_id = 'T12-TD'")))
            Assert.True(tela.chkMrt.Checked)
            Assert.Equal(#5/17/2020#, tela.dtpDat_con.Value.Date)
            Assert.Equal({"T12", "100 A"}, {tela.txtCodIdTcor.Text, tela.txtCorrTcor.Text})
            Assert.Equal({"7C", "Config T12", "7O", "Posto T12", "7R", "Trafo T12"},
                         {tela.txtCodIdTconfig.Text, tela.txtDescrTconfig.Text, tela.txtCodIdTpostotran.Text, tela.txtDescrTpostotran.Text, tela.txtCodIdTtranf.Text, tela.txtDescrTtranf.Text})
            ' The third phase set shows the tfascon code and its fases value, 3.
            Assert.Equal({"T12UNTRS", "T12F", "3"}, {tela.txtCodIdUntrs.Text, tela.txtCodIdTfascon_t.Text, tela.txtFasesTfascon_t.Text})
            Excluir(tela, "bdgd.untrd", "T12-TD")
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    ''' <summary>Leaves the optional third busbar, pot_f01 and pot_f02 empty: they are saved as NULL; so is a third busbar cleared by its Limpar.</summary>
    <Fact>
    Public Sub Unidade_transformadora_de_subestacao()
        Dados()
        Dim tela = Ui.Abrir(Of frmCadastroUnidadeTransformadoraSubestacao)("Unidade Transformadora de Subestação")
        Try
            tela.txtCod_id.Text = "T12-TS" : tela.txtDist.Text = "771" : tela.txtPac_1.Text = "P1" : tela.txtPac_2.Text = "P2"
            tela.txtPot_nom.Text = "25000" : tela.txtPer_fer.Text = "10" : tela.txtPer_tot.Text = "60" : tela.txtMun.Text = "3550308"
            tela.chkBanc.Checked = True : tela.dtpDat_con.Value = #5/17/2020#
            For m = 1 To 12
                ' For months 01 to 12, txtEnes_mm gets m and txtEnet_mm gets 100 + m; e.g. month
                ' 12 gets 12 and 112, the values checked after the search.
                CType(tela.Controls.Find("txtEnes_" & m.ToString("00"), True)(0), TextBox).Text = CStr(m)
                CType(tela.Controls.Find("txtEnet_" & m.ToString("00"), True)(0), TextBox).Text = CStr(100 + m)
            Next
            ' Only busbars 1 and 2 are looked up; the third is left empty on purpose.
            tela.LocalizarSubestacao("T12SUB") : tela.LocalizarBarramento1("T12BAR1") : tela.LocalizarBarramento2("T12BAR2")
            tela.LocalizarFasesConexao_p("T12F") : tela.LocalizarFasesConexao_s("T12F") : tela.LocalizarFasesConexao_t("T12F")
            tela.LocalizarSituacaoAtivacao("7S") : tela.LocalizarTipoUnidade("T12") : tela.LocalizarPosse("7P")
            tela.LocalizarAreaLocalizacao("7L") : tela.LocalizarConjunto("7J") : tela.LocalizarTipoTransformador("7R")
            tela.LocalizarNivelAlocacaoPerdas("7A")
            SalvarAlterarPesquisar(tela, "bdgd.untrs", "T12-TS")
            ' coalesce gives DBNull only when id_bar_3, pot_f01 and pot_f02 are all NULL, so one
            ' query checks all three.
            Assert.Equal(DBNull.Value, Ui.Valor("select coalesce(id_bar_3, pot_f01, pot_f02) from bdgd.untrs where cod_id = 'T12-TS'"))
            Assert.Equal({"", "", ""}, {tela.txtCodIdBar_3.Text, tela.txtPot_f01.Text, tela.txtPot_f02.Text})
            Assert.Equal({"T12BAR1", "T12BAR2", "25000", "3550308"}, {tela.txtCodIdBar_1.Text, tela.txtCodIdBar_2.Text, tela.txtPot_nom.Text, tela.txtMun.Text})
            Assert.Equal({"12", "112"}, {tela.txtEnes_12.Text, tela.txtEnet_12.Text})
            Assert.True(tela.chkBanc.Checked)
            Assert.Equal(#5/17/2020#, tela.dtpDat_con.Value.Date)
            Assert.Equal({"7A", "Alocação T12"}, {tela.txtCodIdTalcprd.Text, tela.txtDescrTalcprd.Text})
            ' A third busbar saved, then cleared by its Limpar and saved again, leaves no id behind.
            tela.LocalizarBarramento3("T12BAR2") : tela.btSalvar.PerformClick()
            Assert.NotEqual(DBNull.Value, Ui.Valor("select id_bar_3 from bdgd.untrs where cod_id = 'T12-TS'"))
            ' After its Limpar and another save, id_bar_3 must be NULL again rather than keep the
            ' old id.
            tela.btLimparBarramento3.PerformClick() : tela.btSalvar.PerformClick()
            Assert.Equal(DBNull.Value, Ui.Valor("select id_bar_3 from bdgd.untrs where cod_id = 'T12-TS'"))
            Excluir(tela, "bdgd.untrs", "T12-TS")
        Finally
            Ui.Fechar(tela)
            Apagar()
        End Try
    End Sub

    ''' <summary>Ctrl+N clears and Esc closes, through the form's KeyDown (KeyPreview).</summary>
    <Fact>
    Public Sub Atalhos_de_teclado()
        For Each menu In {"Unidade Seccionadora de Média Tensão", "Unidade Seccionadora de Baixa Tensão",
                          "Unidade Transformadora de Distribuição", "Unidade Transformadora de Subestação"}
            Dim tela = Ui.Abrir(Of Form)(menu)
            ' The owner is read before Esc, because the screen is disposed afterwards.
            Dim principal = tela.Owner
            Controle(tela, "txtCod_id").Text = "T12"
            ' Keys.Control Or Keys.N is the Ctrl+N chord, and it must empty the code box.
            Tecla(tela, Keys.Control Or Keys.N)
            Assert.Equal("", CStr(Controle(tela, "txtCod_id").Text))
            Tecla(tela, Keys.Escape)
            ' The menu caption is the failure message, naming the screen that stayed open.
            Assert.True(tela.IsDisposed, menu)
            ' The owning window is closed after each screen, once the screen itself is gone.
            principal.Close()
        Next
    End Sub
End Class
