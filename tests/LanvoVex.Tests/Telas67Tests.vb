Imports System.Reflection

''' <summary>
''' The equipment screens (issues 6 and 7), each opened from the main window: fill, save (insert,
''' then update), find through its search, check, delete.
''' </summary>
Public Class Telas67Tests
    Implements IDisposable

    Private Const Salvo As String = "Registro salvo com sucesso."
    Private Const Pergunta As String = "Deseja excluir o registro selecionado?"
    ''' <summary>
    ''' Each entry is a two-element array holding a table and a cod_id. Dispose deletes every one of
    ''' them, so rows from Inserir and the records the screens are expected to save are removed even
    ''' when an assertion fails partway through. Entries for records that Excluir already deleted
    ''' stay in the list, and their delete then matches no row.
    ''' </summary>
    Private ReadOnly apagar As New List(Of String())
    ''' <summary>
    ''' This is the fixed date that Comuns puts into dtpDat_imo and that SalvarAcharExcluir reads
    ''' back after the search. The check uses .Value.Date, so only the day has to survive the save
    ''' and reload, not any time of day.
    ''' </summary>
    Private ReadOnly dataImo As New Date(2015, 3, 5)

    ''' <summary>Inserts a row (first pair is cod_id) and has it removed after the test.</summary>
    Private Function Inserir(tabela As String, ParamArray pares() As Object) As Long
        ' The arguments in pares alternate column name and value, so n is the number of pairs.
        ' Integer division drops an odd trailing name: five arguments give n = 2. For example,
        ' ("cod_id", "X67", "descr", "Situação X67") gives n = 2 and valores = {"X67", "Situação
        ' X67"}.
        Dim n = pares.Length \ 2
        Dim valores = Enumerable.Range(0, n).Select(Function(i) pares(2 * i + 1)).ToArray()
        ' The cleanup key is valores(0), so every caller must pass cod_id as the first pair. The
        ' entry is recorded before the insert runs, so a failing insert still leaves a delete
        ' queued for Dispose.
        apagar.Add({tabela, CStr(valores(0))})
        ' Each column name is wrapped in backticks, and each value is bound in pair order as @p0
        ' to @p(n-1). The example above becomes insert into dda_nss.tsitcont (`cod_id`,`descr`)
        ' values (@p0,@p1). The table name is concatenated as given, so callers pass it with its
        ' schema prefix. Compensador_de_reativo compares the value returned for bdgd.sub with
        ' eqcr.id_sub.
        Return Ui.Sql("insert into " & tabela & " (" & String.Join(",", Enumerable.Range(0, n).Select(Function(i) "`" & CStr(pares(2 * i)) & "`")) &
                      ") values (" & String.Join(",", Enumerable.Range(0, n).Select(Function(i) "@p" & i)) & ")", valores)
    End Function

    ''' <summary>
    ''' xUnit creates a new instance of the class for each test and disposes it after that test. The
    ''' cleanup below therefore covers only that test's rows, and they are deleted in the order they
    ''' were added.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each a In apagar
            ' The delete filters on cod_id alone, so any other row in that table with the same
            ' code is deleted as well.
            Ui.Sql("delete from " & a(0) & " where cod_id = @p0", a(1))
        Next
    End Sub

    ''' <summary>The fields every equipment screen has; its situação contábil chosen through the search.</summary>
    Private Sub Comuns(tela As Form, codigo As String)
        ' Every test that calls Comuns inserts its own situação contábil row X67 before pressing
        ' the search button. The assertion expects the search for its description to report
        ' exactly one match, which picks that row.
        Inserir("dda_nss.tsitcont", "cod_id", "X67", "descr", "Situação X67")
        Assert.Equal(1, Ui.Pesquisar("Situação X67", Sub() Controle(tela, "btLocalizaSituacaoContabil").PerformClick()))
        ' This code is the cod_id that SalvarAcharExcluir later queries and searches for, so both
        ' calls must be given the same value.
        Controle(tela, "txtCod_id").Text = codigo
        Controle(tela, "txtDist").Text = "Distribuidora 67"
        Controle(tela, "txtTi").Text = "T1"
        Controle(tela, "txtCm").Text = "C01"
        Controle(tela, "txtTuc").Text = "345"
        Controle(tela, "txtA1").Text = "A1"
        Controle(tela, "txtA2").Text = "A2"
        Controle(tela, "txtOdi").Text = "ODI67"
        Controle(tela, "dtpDat_imo").Value = dataImo
        ' Descr starts as "Primeira". SalvarAcharExcluir changes it to "Alterada" before the
        ' second save, so finding "Alterada" after the search shows that the update reached the
        ' row.
        Controle(tela, "txtDescr").Text = "Primeira"
    End Sub

    ''' <summary>
    ''' Saves (insert), changes the description and saves again (update), clears with Novo, finds
    ''' the record through the search and checks the common fields; then the caller checks its own,
    ''' and Excluir (answered Yes) removes the row.
    ''' </summary>
    Private Sub SalvarAcharExcluir(tela As Form, tabela As String, codigo As String, conferir As Action)
        ' Cleanup is registered before the first save, so the record is deleted even if a later
        ' assertion fails. The bdgd prefix is added here, while the queries below add it
        ' themselves and put backticks around the table name.
        apagar.Add({"bdgd." & tabela, codigo})
        Controle(tela, "btSalvar").PerformClick()
        ' After the first save the row must exist, and its id must equal the one the screen put in
        ' txtId. Having that id on the screen is what turns the second save into an update.
        Dim id = Ui.Valor("select id from bdgd.`" & tabela & "` where cod_id = @p0", codigo)
        Assert.NotNull(id)
        Assert.Equal(CLng(id), CLng(Controle(tela, "txtId").Text))
        Controle(tela, "txtDescr").Text = "Alterada"
        Controle(tela, "btSalvar").PerformClick()
        ' A count of exactly 1 after the second save shows that it updated the same row rather
        ' than inserting a second row with the same cod_id.
        Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd.`" & tabela & "` where cod_id = @p0", codigo)))
        ' Novo must empty both the code and the hidden id. Otherwise the search below could pass
        ' on the values still showing, without loading anything.
        Controle(tela, "btNovo").PerformClick()
        Assert.Equal("", Controle(tela, "txtCod_id").Text)
        Assert.Equal("", Controle(tela, "txtId").Text)

        ' The search for the code must report one match. The checks that follow then read values
        ' loaded from the database, not the ones typed earlier.
        Assert.Equal(1, Ui.Pesquisar(codigo, Sub() Controle(tela, "btPesquisar").PerformClick()))

        Assert.Equal(CLng(id), CLng(Controle(tela, "txtId").Text))
        Assert.Equal(codigo, Controle(tela, "txtCod_id").Text)
        Assert.Equal("Distribuidora 67", Controle(tela, "txtDist").Text)
        Assert.Equal("A2", Controle(tela, "txtA2").Text)
        Assert.Equal("ODI67", Controle(tela, "txtOdi").Text)
        Assert.Equal(dataImo, Controle(tela, "dtpDat_imo").Value.Date)
        Assert.Equal("Alterada", Controle(tela, "txtDescr").Text)
        ' conferir runs after the common checks and before the delete, while the loaded record is
        ' still on screen, so the caller's own checks also read reloaded values.
        conferir()

        Controle(tela, "btExcluir").PerformClick()
        ' After Excluir the row must be gone from the table and txtId must be empty.
        Assert.Null(Ui.Valor("select id from bdgd.`" & tabela & "` where cod_id = @p0", codigo))
        Assert.Equal("", Controle(tela, "txtId").Text)
        ' The message list must be exactly two save messages followed by the delete question. Any
        ' extra message, such as a validation error or a second confirmation, makes this assertion
        ' fail.
        Assert.Equal({Salvo, Salvo, Pergunta}, Ui.Mensagens.ToArray())
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Compensador_de_reativo()
        ' idSub is kept so it can be compared with the id_sub written by the second save, which
        ' only has the code typed in.
        Dim idSub = Inserir("bdgd.sub", "cod_id", "X67SUB", "nom", "Subestação 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipCompReativo)("Equip. Compensador de Reativo")
        Comuns(tela, "X67CR")
        ' Pac_1 and Pac_2 are typed directly; only Pac_2 is checked after the reload.
        tela.txtPac_1.Text = "PAC1"
        tela.txtPac_2.Text = "PAC2"
        tela.LocalizarSubestacao("X67SUB")
        SalvarAcharExcluir(tela, "eqcr", "X67CR",
            Sub()
                Assert.Equal("PAC2", tela.txtPac_2.Text)
                Assert.Equal("X67SUB", tela.txtCodIdSub.Text)
                Assert.Equal("Subestação 67", tela.txtNomSub.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)

        ' A new record with the substation and situação contábil codes typed, without Enter or F3.
        tela = Ui.Abrir(Of frmCadastroEquipCompReativo)("Equip. Compensador de Reativo")
        ' Cleanup for the second code is registered before its save. This part does not call
        ' Comuns, so it relies on the tsitcont row X67 from the first part, which stays in place
        ' until Dispose.
        apagar.Add({"bdgd.eqcr", "X67CR2"})
        tela.txtCod_id.Text = "X67CR2"
        tela.txtDist.Text = "Distribuidora 67"
        tela.txtPac_1.Text = "PAC1"
        tela.txtTi.Text = "T1"
        tela.txtCm.Text = "C01"
        tela.txtTuc.Text = "345"
        tela.txtA1.Text = "A1"
        tela.txtCodIdSub.Text = "X67SUB"
        ' Both codes go straight into the code boxes, without Enter or F3. The save itself must
        ' therefore resolve them to ids, and the id_sub check below proves that it did for the
        ' substation.
        tela.txtCodIdTsitcont.Text = "X67"
        tela.btSalvar.PerformClick()
        ' The list holds only the save message here, which shows that typing the codes without a
        ' lookup raised no validation message.
        Assert.Equal({Salvo}, Ui.Mensagens.ToArray())
        ' The id stored for the typed code X67SUB must be the id of the bdgd.sub row inserted at
        ' the start.
        Assert.Equal(idSub, CLng(Ui.Valor("select id_sub from bdgd.eqcr where cod_id = 'X67CR2'")))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Medidor()
        ' The kWh stored for unit X67 and the fases value 3 stored for X67F are what the lookups
        ' should show after the reload.
        Inserir("dda_nss.tuni", "cod_id", "X67", "unidade", "kWh", "descr", "Unidade 67")
        Inserir("dda_nss.tfascon", "cod_id", "X67F", "quant_fios", 4, "fases", 3)
        Dim tela = Ui.Abrir(Of frmCadastroEquipMedidor)("Equip. Medidor")
        Comuns(tela, "X67ME")
        tela.txtPac.Text = "PAC"
        ' The value 2 is accepted here. The refusal test below shows that 3 blocks the save.
        tela.txtTipmed.Text = "2"
        tela.LocalizarTipoUnidade("X67")
        tela.LocalizarFasesConexao("X67F")
        SalvarAcharExcluir(tela, "eqme", "X67ME",
            Sub()
                Assert.Equal("2", tela.txtTipmed.Text)
                Assert.Equal("kWh", tela.txtUnidadeTuni.Text)
                Assert.Equal("X67F", tela.txtCodIdTfascon.Text)
                Assert.Equal("3", tela.txtFasesTfascon.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Regulador()
        Inserir("dda_nss.tpotaprt", "cod_id", "X67", "pot", 75, "descr", "Potência 67")
        Inserir("dda_nss.tregu", "cod_id", "X6", "descr", "Regulador 67")
        ' There are two tfascon rows so that primary and secondary phases point to different
        ' records. X67P has fases 2 and X67S has fases 3. Reading "3" from txtFasesTfascon_s shows
        ' that the secondary lookup was not filled from the primary one.
        Inserir("dda_nss.tfascon", "cod_id", "X67P", "quant_fios", 3, "fases", 2)
        Inserir("dda_nss.tfascon", "cod_id", "X67S", "quant_fios", 4, "fases", 3)
        Inserir("dda_nss.tcor", "cod_id", "X67", "corr", "100", "descr", "Corrente 67")
        Inserir("dda_nss.treltp", "cod_id", "X67", "descr", "Relação TP 67")
        Inserir("dda_nss.treltc", "cod_id", "X67", "descr", "Relação TC 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipRegulador)("Equip. Regulador")
        Comuns(tela, "X67RE")
        tela.txtPac_1.Text = "PAC1"
        tela.txtPac_2.Text = "PAC2"
        tela.txtTen_reg.Text = "13800"
        ' All sixteen number boxes get "1", then Ene_12 is changed to "12". That lets the check of
        ' txtEne_12 tell this box apart from its neighbours after the reload.
        For Each caixa In {tela.txtPer_fer, tela.txtPer_tot, tela.txtR, tela.txtXhl, tela.txtEne_01, tela.txtEne_02, tela.txtEne_03, tela.txtEne_04, tela.txtEne_05, tela.txtEne_06,
                       tela.txtEne_07, tela.txtEne_08, tela.txtEne_09, tela.txtEne_10, tela.txtEne_11, tela.txtEne_12}
            caixa.Text = "1"
        Next
        tela.txtEne_12.Text = "12"
        tela.LocalizarPotenciaNominal("X67")
        tela.LocalizarTipoRegulador("X6")
        tela.LocalizarFasesPrim("X67P")
        tela.LocalizarFasesSec("X67S")
        tela.LocalizarCorrenteNominal("X67")
        tela.LocalizarTransformadorPotencial("X67")
        tela.LocalizarTransformadorCorrente("X67")
        SalvarAcharExcluir(tela, "eqre", "X67RE",
            Sub()
                Assert.Equal("75", tela.txtPotTpotaprt.Text)
                Assert.Equal("Regulador 67", tela.txtDescrTregu.Text)
                Assert.Equal("13800", tela.txtTen_reg.Text)
                Assert.Equal("X67P", tela.txtCodIdTfascon_p.Text)
                Assert.Equal("3", tela.txtFasesTfascon_s.Text)
                Assert.Equal("100", tela.txtCorrTcor.Text)
                Assert.Equal("Relação TP 67", tela.txtDescrTreltp.Text)
                Assert.Equal("Relação TC 67", tela.txtDescrTreltc.Text)
                Assert.Equal("12", tela.txtEne_12.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Seccionador()
        Inserir("dda_nss.tclaten", "cod_id", "X67", "ten", 15, "descr", "Classe 67")
        Inserir("dda_nss.tcapelfu", "cod_id", "X67E", "descr", "Elo 67")
        Inserir("dda_nss.tmeiiso", "cod_id", "X6", "descr", "Isolante 67")
        Inserir("dda_nss.tfascon", "cod_id", "X67F", "quant_fios", 4, "fases", 3)
        Inserir("dda_nss.tcor", "cod_id", "X67", "corr", "200", "descr", "Corrente 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipSeccionador)("Equip. Seccionador")
        Comuns(tela, "X67SE")
        tela.txtPac_1.Text = "PAC1"
        tela.txtPac_2.Text = "PAC2"
        ' The check box is set to True so that the reload has to restore a value that differs from
        ' unchecked.
        tela.chkAber_crg.Checked = True
        tela.LocalizarClasseTensao("X67")
        tela.LocalizarEloFusivel("X67E")
        tela.LocalizarMeioIsolante("X6")
        tela.LocalizarFasesConexao("X67F")
        tela.LocalizarCorrenteNominal("X67")
        SalvarAcharExcluir(tela, "eqse", "X67SE",
            Sub()
                Assert.True(tela.chkAber_crg.Checked)
                Assert.Equal("15", tela.txtTenTclaten.Text)
                Assert.Equal("Elo 67", tela.txtDescrTcapelfu.Text)
                Assert.Equal("Isolante 67", tela.txtDescrTmeiiso.Text)
                ' The "4" comes from quant_fios of row X67F, while "200" comes from corr of tcor
                ' row X67.
                Assert.Equal("4", tela.txtQuant_fiosTfascon.Text)
                Assert.Equal("200", tela.txtCorrTcor.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sistema_de_aterramento()
        Inserir("bdgd.sub", "cod_id", "X67SUB", "nom", "Subestação 67")
        Inserir("dda_nss.tuni", "cod_id", "X67", "unidade", "m", "descr", "Unidade 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipSistAterramento)("Equip. Sistema de Aterramento")
        Comuns(tela, "X67SIAT")
        ' The length is typed with a dot. The check reads comp back from the database as the
        ' number 12.5 rather than comparing the text box.
        tela.txtComp.Text = "12.5"
        tela.LocalizarSubestacao("X67SUB")
        tela.LocalizarTipoUnidade("X67")
        SalvarAcharExcluir(tela, "eqsiat", "X67SIAT",
            Sub()
                Assert.Equal(12.5, CDbl(Ui.Valor("select comp from bdgd.eqsiat where cod_id = 'X67SIAT'")))
                Assert.Equal("Subestação 67", tela.txtNomSub.Text)
                Assert.Equal("m", tela.txtUnidadeTuni.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Transformador_de_distribuicao()
        Inserir("dda_nss.tclaten", "cod_id", "X67", "ten", 15, "descr", "Classe 67")
        Inserir("dda_nss.tpotaprt", "cod_id", "X67", "pot", 75, "descr", "Potência 67")
        Inserir("dda_nss.tlig", "cod_id", "X67LIG", "descr", "Ligação 67")
        Inserir("dda_nss.tfascon", "cod_id", "X67F", "quant_fios", 4, "fases", 3)
        Inserir("dda_nss.tfascon", "cod_id", "X67P", "quant_fios", 3, "fases", 2)
        ' Two voltage rows let the windings differ: X67 is 13800 for the primary, and X68 is 380
        ' for the secondary and tertiary. The checks read 13800 and 380 from the primary and
        ' tertiary boxes.
        Inserir("dda_nss.tten", "cod_id", "X67", "ten", 13800, "descr", "Tensão 67")
        Inserir("dda_nss.tten", "cod_id", "X68", "ten", 380, "descr", "Tensão 68")
        Dim tela = Ui.Abrir(Of frmCadastroEquipTransforDistribuicao)("Equip. Transformador de Distribuição")
        Comuns(tela, "X67TRD")
        tela.txtPac_1.Text = "PAC1"
        tela.txtPac_2.Text = "PAC2"
        tela.txtIduc.Text = "UC67"
        tela.txtPer_fer.Text = "1"
        tela.txtPer_tot.Text = "2"
        tela.txtR.Text = "3"
        tela.txtXhl.Text = "4"
        tela.LocalizarClasseTensao("X67")
        tela.LocalizarPotenciaNominal("X67")
        tela.LocalizarEsquemaLigacao("X67LIG")
        tela.LocalizarFasesConexao("X67F")
        tela.LocalizarTensaoPrim("X67")
        tela.LocalizarTensaoSec("X68")
        tela.LocalizarTensaoTer("X68")
        ' The primary phases use X67P (fases 2), while the secondary and tertiary use X67F (fases
        ' 3). The checks expect X67P in the primary code box and "3" in the tertiary phases box.
        tela.LocalizarFasesPrim("X67P")
        tela.LocalizarFasesSec("X67F")
        tela.LocalizarFasesTer("X67F")
        SalvarAcharExcluir(tela, "eqtrd", "X67TRD",
            Sub()
                Assert.Equal("15", tela.txtTenTclaten.Text)
                Assert.Equal("75", tela.txtPotTpotaprt.Text)
                Assert.Equal("Ligação 67", tela.txtDescrTlig.Text)
                Assert.Equal("13800", tela.txtTenTten_pri.Text)
                Assert.Equal("380", tela.txtTenTten_ter.Text)
                Assert.Equal("X67P", tela.txtCodIdTfascon_p.Text)
                Assert.Equal("3", tela.txtFasesTfascon_t.Text)
                Assert.Equal("4", tela.txtXhl.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Transformador_de_medida()
        Inserir("bdgd.sub", "cod_id", "X67SUB", "nom", "Subestação 67")
        Inserir("dda_nss.tuni", "cod_id", "X67", "unidade", "V", "descr", "Unidade 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipTransforMedida)("Equip. Transformador de Medida")
        Comuns(tela, "X67TRM")
        ' This screen has a single Pac box, and its typed value is checked after the reload.
        tela.txtPac.Text = "PAC"
        tela.LocalizarSubestacao("X67SUB")
        tela.LocalizarTipoUnidade("X67")
        SalvarAcharExcluir(tela, "eqtrm", "X67TRM",
            Sub()
                Assert.Equal("PAC", tela.txtPac.Text)
                Assert.Equal("Subestação 67", tela.txtNomSub.Text)
                Assert.Equal("V", tela.txtUnidadeTuni.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Transformador_de_servico_auxiliar()
        Inserir("bdgd.sub", "cod_id", "X67SUB", "nom", "Subestação 67")
        Inserir("dda_nss.tuni", "cod_id", "X67", "unidade", "kVA", "descr", "Unidade 67")
        Dim tela = Ui.Abrir(Of frmCadastroEquipTransforServiAux)("Equip. Transformador de Serviço Auxiliar")
        Comuns(tela, "X67TRSX")
        ' This screen gets no fields of its own beyond the common ones, only the substation and
        ' unit lookups.
        tela.LocalizarSubestacao("X67SUB")
        tela.LocalizarTipoUnidade("X67")
        SalvarAcharExcluir(tela, "eqtrsx", "X67TRSX",
            Sub()
                Assert.Equal("Subestação 67", tela.txtNomSub.Text)
                Assert.Equal("kVA", tela.txtUnidadeTuni.Text)
                Assert.Equal("Situação X67", tela.txtDescrTsitcont.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Transformador_de_subestacao()
        Inserir("dda_nss.tclaten", "cod_id", "X67", "ten", 138, "descr", "Classe 67")
        Inserir("dda_nss.tpotaprt", "cod_id", "X67", "pot", 25000, "descr", "Potência 67")
        Inserir("dda_nss.tlig", "cod_id", "X67LIG", "descr", "Ligação 67")
        Inserir("dda_nss.tpos", "cod_id", "X6", "descr", "Posse 67")
        Inserir("dda_nss.tfascon", "cod_id", "X67F", "quant_fios", 4, "fases", 3)
        Inserir("dda_nss.tten", "cod_id", "X67", "ten", 138000, "descr", "Tensão 67")
        Inserir("dda_nss.tten", "cod_id", "X68", "ten", 13800, "descr", "Tensão 68")
        Dim tela = Ui.Abrir(Of frmCadastroEquipTransforSubestação)("Equip. Transformador de Subestação")
        Comuns(tela, "X67TRS")
        tela.txtPac_1.Text = "PAC1"
        tela.txtPac_2.Text = "PAC2"
        tela.txtIduc.Text = "UC67"
        tela.txtPer_fer.Text = "1"
        tela.txtPer_tot.Text = "2"
        tela.txtPot_f01.Text = "20000"
        tela.txtPot_f02.Text = "25000"
        ' flx_inv is checked so that the reload has to restore a value that differs from
        ' unchecked.
        tela.chkflx_inv.Checked = True
        tela.LocalizarClasseTensao("X67")
        tela.LocalizarPotenciaNominal("X67")
        tela.LocalizarEsquemaLigacao("X67LIG")
        tela.LocalizarPosse("X6")
        tela.LocalizarFasesConexao("X67F")
        tela.LocalizarTensaoPrim("X67")
        tela.LocalizarTensaoSec("X68")
        tela.LocalizarTensaoTer("X68")
        SalvarAcharExcluir(tela, "eqtrs", "X67TRS",
            Sub()
                Assert.True(tela.chkflx_inv.Checked)
                Assert.Equal("138", tela.txtTenTclaten.Text)
                Assert.Equal("25000", tela.txtPotTpotaprt.Text)
                Assert.Equal("Ligação 67", tela.txtDescrTlig.Text)
                Assert.Equal("Posse 67", tela.txtDescrTpos.Text)
                Assert.Equal("13800", tela.txtTenTten_sec.Text)
                Assert.Equal("25000", tela.txtPot_f02.Text)
                ' On this screen the situação contábil description box is named txtDescTsitcont.
                Assert.Equal("Situação X67", tela.txtDescTsitcont.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Regulador, Transformador de Distribuição and Transformador de Subestação: the form's own
    ''' KeyDown runs the shortcuts (Ctrl+N clears, Esc closes) and Load takes the owner's icon.
    ''' </summary>
    <Fact>
    Public Sub Regulador_e_transformadores_de_distribuicao_e_subestacao_atendem_atalhos_e_tomam_o_icone()
        ' The three screens are opened first and then checked one at a time in the loop below.
        Dim telas As Form() = {Ui.Abrir(Of frmCadastroEquipRegulador)("Equip. Regulador"),
                               Ui.Abrir(Of frmCadastroEquipTransforDistribuicao)("Equip. Transformador de Distribuição"),
                               Ui.Abrir(Of frmCadastroEquipTransforSubestação)("Equip. Transformador de Subestação")}
        ' OnKeyDown is protected on Form, so it is reached through reflection. Invoking it raises
        ' the form's KeyDown event directly, without needing keyboard focus or a running message
        ' loop.
        Dim teclar = GetType(Form).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each tela In telas
            ' The screen's Icon must be the very same object as its owner's, not merely an equal
            ' one.
            Assert.Same(tela.Owner.Icon, tela.Icon)
            ' The owner is captured before Escape hides the screen, so it can still be closed at
            ' the end of the iteration.
            Dim principal = tela.Owner
            Controle(tela, "txtCod_id").Text = "X67"
            ' Ctrl+N must empty the code that was just typed.
            teclar.Invoke(tela, {New KeyEventArgs(Keys.Control Or Keys.N)})
            Assert.Equal("", Controle(tela, "txtCod_id").Text)
            teclar.Invoke(tela, {New KeyEventArgs(Keys.Escape)})
            ' Only visibility is checked for these screens after Escape.
            Assert.False(tela.Visible)
            principal.Close()
        Next
    End Sub

    ''' <summary>Medidor: an empty required field, or a Tipo de Medição other than 1 or 2, blocks the save.</summary>
    <Fact>
    Public Sub Medidor_recusa_campo_obrigatorio_vazio_e_tipo_de_medicao_invalido()
        Dim tela = Ui.Abrir(Of frmCadastroEquipMedidor)("Equip. Medidor")
        ' Cleanup is registered even though both saves are expected to fail, so a row saved by
        ' mistake is still removed.
        apagar.Add({"bdgd.eqme", "X67ME"})
        Comuns(tela, "X67ME")
        tela.txtPac.Text = "PAC"
        tela.txtCodIdTuni.Text = "X67"
        tela.txtCodIdTfascon.Text = "X67F"
        ' Two faults are present at once: Tipo de Medição is 3 and Ti is empty. The first save
        ' must report the required field, so the empty-field check runs before the Tipo de Medição
        ' check.
        tela.txtTipmed.Text = "3"
        tela.txtTi.Text = ""
        tela.btSalvar.PerformClick()
        Assert.StartsWith("Preencha os campos obrigatórios:", Ui.Mensagens.Last())
        ' Once Ti is filled again, only the Tipo de Medição fault remains, and that message must
        ' be the last one.
        tela.txtTi.Text = "T1"
        tela.btSalvar.PerformClick()
        Assert.Equal("O campo ""Tipo de Medição"" esta com o valor invalido!", Ui.Mensagens.Last())
        ' Neither refused save may have written a row.
        Assert.Null(Ui.Valor("select id from bdgd.eqme where cod_id = 'X67ME'"))
        Ui.Fechar(tela)
    End Sub
End Class
