Imports System.Reflection

''' <summary>
''' Ramal de ligação, segmento condutor and the three segmento do sistema de distribuição screens,
''' run from the main window against MariaDB. Lookup rows use codes starting "9T".
''' </summary>
Public Class Telas9Tests

    ''' <summary>Types the text in the box and presses Enter.</summary>
    Private Shared Sub Digitar(caixa As TextBox, texto As String)
        ' Setting Text directly skips any KeyPress filtering on the box, so the value goes in
        ' exactly as given.
        caixa.Text = texto
        ' The Enter runs the screen's lookup for that code. The later asserts read descriptions
        ' and ids that only this lookup can fill in.
        Tecla(caixa, Keys.Enter)
    End Sub

    ''' <summary>
    ''' One pass covers the whole lifecycle of a record: insert, update, reload through search, then
    ''' delete. Each lookup row it needs is created first.
    ''' </summary>
    <Fact>
    Public Sub RamalLigacao_salva_localiza_e_exclui()
        ' Ui.Sql returns the row's auto-increment id. These ids are compared with the hidden id
        ' boxes later, and they are used to delete exactly these rows in the Finally block.
        Dim pn1 = Ui.Sql("insert into bdgd.ponnot (cod_id) values ('9T-PN1')")
        Dim pn2 = Ui.Sql("insert into bdgd.ponnot (cod_id) values ('9T-PN2')")
        Dim utd = Ui.Sql("insert into bdgd.untrd (cod_id) values ('9T-UTD')")
        Dim ct = Ui.Sql("insert into bdgd.ctmt (cod_id, nom) values ('9T-CT', 'Circuito 9T')")
        Dim uts = Ui.Sql("insert into bdgd.untrs (cod_id) values ('9T-UTS')")
        Dim sb = Ui.Sql("insert into bdgd.sub (cod_id, nom) values ('9T-SUB', 'Subestação 9T')")
        ' sist_inte = 1 is what makes chkSist_inteConj come back checked after the reload.
        Dim cj = Ui.Sql("insert into bdgd.conj (cod_id, nom, sist_inte, sist_subt) values ('9T', 'Conjunto 9T', 1, 0)")
        Dim sg = Ui.Sql("insert into bdgd.segcon (cod_id) values ('9T-SEG')")
        Dim ar = Ui.Sql("insert into dda_nss.tare (cod_id, descr) values ('9T', 'Área 9T')")
        Dim fc = Ui.Sql("insert into dda_nss.tfascon (cod_id, quant_fios, fases) values ('9TFC', 4, 3)")
        Dim ps = Ui.Sql("insert into dda_nss.tpos (cod_id, descr) values ('9T', 'Posse 9T')")
        ' Two situação rows with distinct codes, so phase and neutral point to different records
        ' and their descriptions can be told apart on reload.
        Dim sf = Ui.Sql("insert into dda_nss.tsitcont (cod_id, descr) values ('9TF', 'Situação fase 9T')")
        Dim sn = Ui.Sql("insert into dda_nss.tsitcont (cod_id, descr) values ('9TN', 'Situação neutro 9T')")
        ' Abrir also clears Ui.Mensagens and resets Ui.Resposta to Yes. Every later message assert
        ' therefore starts from an empty list, and every confirmation is answered Yes.
        Dim tela = Ui.Abrir(Of frmCadastroRamalLigacao)("Ramal de Ligação")
        Try
            tela.txtCod_id.Text = "9T-RAMAL"
            tela.txtDist.Text = "404"
            tela.txtPac_1.Text = "PAC1"
            tela.txtPac_2.Text = "PAC2"
            tela.txtTi_fas.Text = "F1"
            tela.txtTi_neu.Text = "N1"
            ' The length is written with a comma as the decimal separator. The database check
            ' further down expects it stored as 12.5.
            tela.txtComp.Text = "12,5"
            Digitar(tela.txtCodIdPonnot_1, "9T-PN1")
            Digitar(tela.txtCodIdPonnot_2, "9T-PN2")
            Digitar(tela.txtCodIdUntrd, "9T-UTD")
            Digitar(tela.txtCodIdCtmt, "9T-CT")
            Digitar(tela.txtCodIdUntrs, "9T-UTS")
            Digitar(tela.txtCodIdSub, "9T-SUB")
            Digitar(tela.txtCodIdConj, "9T")
            ' The segment is chosen through the search dialog opened by F3 instead of by Enter. A
            ' result of 1 means the filter left exactly one row, and that row was confirmed.
            Assert.Equal(1, Ui.Pesquisar("9T-SEG", Sub() Tecla(tela.txtCodIdSegcon, Keys.F3)))
            Digitar(tela.txtCodIdTare, "9T")
            Digitar(tela.txtCodIdTfascon, "9TFC")
            Digitar(tela.txtCodIdTpos, "9T")
            Digitar(tela.txtCodIdTsitcont_fas, "9TF")
            ' The neutral situação is chosen through its button and filtered by description, not
            ' by code, to exercise the other way of searching.
            Assert.Equal(1, Ui.Pesquisar("Situação neutro 9T", Sub() tela.btLocalizaSituacaoContabil_neu.PerformClick()))
            ' No id is loaded yet, so this save inserts. The message list must hold exactly that
            ' one success text, with no validation warnings before it.
            tela.btSalvar.PerformClick()
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            ' The new id appears in txtId only after a successful insert. It is kept to tell
            ' update, reload and delete apart from a fresh insert.
            Dim id = CInt(tela.txtId.Text)
            tela.txtDescr.Text = "alterado"
            ' With txtId filled, this second save must update the same row. The count of 1 on
            ' cod_id plus the new descr shows no duplicate row was written.
            tela.btSalvar.PerformClick()
            Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd.ramlig where cod_id = '9T-RAMAL' and descr = 'alterado'")))

            ' Novo clears the screen, so everything checked below has to come back from the
            ' database through the search.
            tela.btNovo.PerformClick()
            Assert.Equal(1, Ui.Pesquisar("9T-RAMAL", Sub() tela.btPesquisar.PerformClick()))
            Assert.Equal(id, CInt(tela.txtId.Text))
            ' Hidden ids and descriptions are rebuilt from the stored foreign keys when the record
            ' loads, not kept from the typing above.
            Assert.Equal(CStr(pn2), tela.txtIdPonnot_2.Text)
            Assert.Equal("Circuito 9T", tela.txtNomCtmt.Text)
            Assert.Equal(CStr(uts), tela.txtIdUntrs.Text)
            Assert.Equal("Subestação 9T", tela.txtNomSub.Text)
            ' This checkbox reflects the sist_inte = 1 stored on the conjunto row.
            Assert.True(tela.chkSist_inteConj.Checked)
            Assert.Equal(CStr(sg), tela.txtIdSegcon.Text)
            Assert.Equal("Área 9T", tela.txtDescrTare.Text)
            Assert.Equal(4.0, CDbl(tela.txtQuant_fiosTfascon.Text))
            Assert.Equal("Posse 9T", tela.txtDescrTpos.Text)
            Assert.Equal("Situação fase 9T", tela.txtDescrTsitcont_fas.Text)
            Assert.Equal("Situação neutro 9T", tela.txtDescrTsitcont_neu.Text)
            ' The length is read straight from the table, so the check does not depend on how the
            ' screen formats the number.
            Assert.Equal(12.5, CDbl(Ui.Valor("select comp from bdgd.ramlig where id = @p0", id)))
            Assert.Equal("alterado", tela.txtDescr.Text)

            ' The confirmation box is answered Yes by the Resposta default that Abrir set.
            tela.btExcluir.PerformClick()
            Assert.Equal(0L, CLng(Ui.Valor("select count(*) from bdgd.ramlig where id = @p0", id)))
            ' An empty txtId shows the screen dropped the deleted record as well as the row.
            Assert.Equal("", tela.txtId.Text)
        Finally
            ' Cleanup runs even when an assert fails. The record goes first, by cod_id, since its
            ' id may never have been read. Then each lookup row goes by the id its insert
            ' returned.
            Ui.Fechar(tela)
            Ui.Sql("delete from bdgd.ramlig where cod_id = '9T-RAMAL'")
            Ui.Sql("delete from bdgd.ponnot where id in (@p0, @p1)", pn1, pn2)
            Ui.Sql("delete from bdgd.untrd where id = @p0", utd)
            Ui.Sql("delete from bdgd.ctmt where id = @p0", ct)
            Ui.Sql("delete from bdgd.untrs where id = @p0", uts)
            Ui.Sql("delete from bdgd.sub where id = @p0", sb)
            Ui.Sql("delete from bdgd.conj where id = @p0", cj)
            Ui.Sql("delete from bdgd.segcon where id = @p0", sg)
            Ui.Sql("delete from dda_nss.tare where id = @p0", ar)
            Ui.Sql("delete from dda_nss.tfascon where id = @p0", fc)
            Ui.Sql("delete from dda_nss.tpos where id = @p0", ps)
            Ui.Sql("delete from dda_nss.tsitcont where id in (@p0, @p1)", sf, sn)
        End Try
    End Sub

    ''' <summary>
    ''' Same lifecycle for segmento condutor, whose lookups are cable-type tables instead of network
    ''' elements.
    ''' </summary>
    <Fact>
    Public Sub SegCondutor_salva_localiza_e_exclui()
        Dim tabelas = {"tcabogeom", "tcabofor", "tcabobit", "tcabomat", "tcaboiso"}
        ' One row per table, all with code "9T" and description "<table> 9T". ids follows the
        ' order of tabelas, so ids(4) belongs to tcaboiso.
        Dim ids = tabelas.Select(Function(t) Ui.Sql("insert into dda_nss." & t & " (cod_id, descr) values ('9T', @p0)", t & " 9T")).ToArray()
        Dim tela = Ui.Abrir(Of frmCadastroSegCondutor)("Segmento Condutor")
        Try
            tela.txtCod_id.Text = "9T-SEGCON"
            tela.txtDist.Text = "404"
            ' All fourteen boxes resolve code "9T". Each phase and the neutral of bitola, material
            ' and isolamento therefore point to the same row of their table.
            For Each caixa In {tela.txtCodIdTcabogeom, tela.txtCodIdTcabofor,
                               tela.txtCodIdTcabobit_1, tela.txtCodIdTcabobit_2, tela.txtCodIdTcabobit_3, tela.txtCodIdTcabobit_neu,
                               tela.txtCodIdTcabomat_1, tela.txtCodIdTcabomat_2, tela.txtCodIdTcabomat_3, tela.txtCodIdTcabomat_neu,
                               tela.txtCodIdTcaboiso_1, tela.txtCodIdTcaboiso_2, tela.txtCodIdTcaboiso_3, tela.txtCodIdTcaboiso_neu}
                Digitar(caixa, "9T")
            Next
            tela.txtCnd_fas.Text = "3"
            tela.txtR1.Text = "1"
            tela.txtX1.Text = "2"
            tela.txtFtrcnv.Text = "1"
            tela.txtCnom.Text = "300"
            tela.txtCmax.Text = "400"
            For Each caixa In {tela.txtCm_fas, tela.txtTuc_fas, tela.txtA1_fas, tela.txtCm_neu, tela.txtTuc_neu, tela.txtA1_neu}
                caixa.Text = "1"
            Next
            ' First save inserts. It must produce only the success message.
            tela.btSalvar.PerformClick()
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            Dim id = CInt(tela.txtId.Text)
            tela.txtDescr.Text = "alterado"
            ' Second save updates the loaded id; the count below confirms it changed the one row.
            tela.btSalvar.PerformClick()
            Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd.segcon where cod_id = '9T-SEGCON' and descr = 'alterado'")))

            tela.btNovo.PerformClick()
            ' Reload after Novo, found by its cod_id.
            Assert.Equal(1, Ui.Pesquisar("9T-SEGCON", Sub() tela.btPesquisar.PerformClick()))
            Assert.Equal(id, CInt(tela.txtId.Text))
            Assert.Equal("tcabogeom 9T", tela.txtDescrTcabogeom.Text)
            Assert.Equal("tcabobit 9T", tela.txtDescrTcabobit_neu.Text)
            Assert.Equal("tcabomat 9T", tela.txtDescrTcabomat_3.Text)
            ' The neutral isolation id must equal the tcaboiso row's id, the fifth in tabelas.
            Assert.Equal(CStr(ids(4)), tela.txtIdTcaboiso_neu.Text)
            Assert.Equal("tcaboiso 9T", tela.txtDescrTcaboiso_neu.Text)
            Assert.Equal("400", tela.txtCmax.Text)
            Assert.Equal("alterado", tela.txtDescr.Text)

            ' A cable cleared with Limpar and typed again without its lookup saves without the old id.
            tela.btLimparTipoGeometriaCabo.PerformClick()
            ' Text is set without Enter, so no lookup runs and the hidden id box stays empty after
            ' Limpar.
            tela.txtCodIdTcabogeom.Text = "9T"
            ' Earlier messages are dropped so the assert sees only this save's outcome.
            Ui.Mensagens.Clear()
            tela.btSalvar.PerformClick()
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            ' The stored foreign key must be null, not the id held before Limpar.
            Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd.segcon where id = @p0 and id_tcabogeom is null", id)))

            tela.btExcluir.PerformClick()
            Assert.Equal(0L, CLng(Ui.Valor("select count(*) from bdgd.segcon where id = @p0", id)))
        Finally
            Ui.Fechar(tela)
            Ui.Sql("delete from bdgd.segcon where cod_id = '9T-SEGCON'")
            ' Index i pairs each table name with the id its insert returned.
            For i = 0 To tabelas.Length - 1
                Ui.Sql("delete from dda_nss." & tabelas(i) & " where id = @p0", ids(i))
            Next
        End Try
    End Sub

    ''' <summary>
    ''' The three segment tests differ only in menu caption and table. The helper casts each screen
    ''' to the baixa tensão form class, so all three menus are expected to open that same form type.
    ''' </summary>
    <Fact>
    Public Sub SSDBT_salva_localiza_e_exclui()
        SegmentoSalvaLocalizaEExclui("Segmento do Sist. de Distribuição de Baixa Tensão", "ssdbt")
    End Sub

    <Fact>
    Public Sub SSDMT_salva_localiza_e_exclui()
        SegmentoSalvaLocalizaEExclui("Segmento do Sist. de Distribuição de Média Tensão", "ssdmt")
    End Sub

    <Fact>
    Public Sub SSDAT_salva_localiza_e_exclui()
        SegmentoSalvaLocalizaEExclui("Segmento do Sist. de Distribuição de Alta Tensão", "ssdat")
    End Sub

    ''' <summary>
    ''' Fills the lookups by typing the id and Enter (one by its button, one by F3), saves (Ctrl+S
    ''' the second time, an update), finds the record through its search and deletes it (Ctrl+E).
    ''' </summary>
    Private Sub SegmentoSalvaLocalizaEExclui(menu As String, tabela As String)
        ' Unlike the ramal test, lookups here are typed by numeric id. The reload then checks the
        ' codes and descriptions the screen shows for them.
        Dim pn1 = Ui.Sql("insert into bdgd.ponnot (cod_id) values ('9T-PN1')")
        Dim pn2 = Ui.Sql("insert into bdgd.ponnot (cod_id) values ('9T-PN2')")
        Dim utd = Ui.Sql("insert into bdgd.untrd (cod_id) values ('9T-UTD')")
        Dim ct = Ui.Sql("insert into bdgd.ctmt (cod_id, nom) values ('9T-CT', 'Circuito 9T')")
        Dim uts = Ui.Sql("insert into bdgd.untrs (cod_id) values ('9T-UTS')")
        Dim sb = Ui.Sql("insert into bdgd.sub (cod_id, nom) values ('9T-SUB', 'Subestação 9T')")
        Dim cj = Ui.Sql("insert into bdgd.conj (cod_id, nom) values ('9T', 'Conjunto 9T')")
        Dim sg = Ui.Sql("insert into bdgd.segcon (cod_id) values ('9T-SEG')")
        Dim ar = Ui.Sql("insert into dda_nss.tare (cod_id, descr) values ('9T', 'Área 9T')")
        Dim fc = Ui.Sql("insert into dda_nss.tfascon (cod_id, quant_fios, fases) values ('9TFC', 4, 3)")
        Dim ps = Ui.Sql("insert into dda_nss.tpos (cod_id, descr) values ('9T', 'Posse 9T')")
        Dim sf = Ui.Sql("insert into dda_nss.tsitcont (cod_id, descr) values ('9TF', 'Situação fase 9T')")
        Dim sn = Ui.Sql("insert into dda_nss.tsitcont (cod_id, descr) values ('9TN', 'Situação neutro 9T')")
        ' T is the baixa tensão form whichever menu is passed. The caption picks the screen
        ' instance and the table it writes.
        Dim tela = Ui.Abrir(Of frmCadastroSegmentoSistemaDistribuicaoBaixaTensao)(menu)
        Try
            ' The cod_id carries the table name, so the three tests use different codes and each
            ' cleans up only its own row.
            tela.txtCod_id.Text = "9T-" & tabela
            tela.txtDist.Text = "404"
            tela.txtComp.Text = "12,5"
            tela.txtPac_1.Text = "PAC1"
            tela.txtPac_2.Text = "PAC2"
            tela.txtTi_fas.Text = "F1"
            tela.txtTi_neu.Text = "N1"
            Digitar(tela.txtId_ponnot_1, CStr(pn1))
            Digitar(tela.txtId_ponnot_2, CStr(pn2))
            Digitar(tela.txtId_untrd, CStr(utd))
            Digitar(tela.txtId_ctmt, CStr(ct))
            Digitar(tela.txtId_untrs, CStr(uts))
            Digitar(tela.txtId_sub, CStr(sb))
            Digitar(tela.txtId_conj, CStr(cj))
            Digitar(tela.txtId_tare, CStr(ar))
            Digitar(tela.txtId_tfascon, CStr(fc))
            ' The segmento condutor is chosen through its search button; the neutral situação
            ' below uses F3.
            Assert.Equal(1, Ui.Pesquisar("9T-SEG", Sub() tela.btPesquisarSEGCON.PerformClick()))
            Digitar(tela.txtId_tpos, CStr(ps))
            Digitar(tela.txtId_tsitcont_fas, CStr(sf))
            Assert.Equal(1, Ui.Pesquisar("Situação neutro 9T", Sub() Tecla(tela.txtId_tsitcont_neu, Keys.F3)))
            ' Nothing typed so far may raise a message box, such as an unknown id warning.
            Assert.Empty(Ui.Mensagens)
            tela.btSalvar.PerformClick()
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            Dim id = CInt(tela.txtId.Text)
            tela.txtDescr.Text = "alterado"
            ' The update is sent as Ctrl+S raised on the form itself, exercising the keyboard
            ' shortcut instead of the button.
            Tecla(tela, Keys.Control Or Keys.S)
            ' cod_id goes as a parameter, while the table name has to be concatenated.
            Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd." & tabela & " where cod_id = @p0 and descr = 'alterado'", "9T-" & tabela)))

            tela.btNovo.PerformClick()
            Assert.Equal(1, Ui.Pesquisar("9T-" & tabela, Sub() tela.btPesquisar.PerformClick()))
            Assert.Equal(id, CInt(tela.txtId.Text))
            ' After reload the id boxes show codes and names taken from the referenced rows, not
            ' the ids typed.
            Assert.Equal("9T-PN1", tela.txtPn_con_1.Text)
            Assert.Equal("9T-PN2", tela.txtPn_con_2.Text)
            Assert.Equal("9T-UTD", tela.txtUni_tr_d.Text)
            Assert.Equal("Circuito 9T", tela.txtDs_ctmt.Text)
            Assert.Equal("9T-UTS", tela.txtUni_tr_s.Text)
            Assert.Equal("Subestação 9T", tela.txtDs_sub.Text)
            Assert.Equal("Conjunto 9T", tela.txtDs_conj.Text)
            Assert.Equal("Área 9T", tela.txtDs_tare.Text)
            Assert.Equal("9TFC", tela.txtFas_con.Text)
            ' fases = 3 comes from the tfascon row. It differs from quant_fios = 4, so the check
            ' shows the right column is shown.
            Assert.Equal(3.0, CDbl(tela.txtFases_tfascon.Text))
            ' txtTip_cnd shows the code of the chosen segmento condutor.
            Assert.Equal("9T-SEG", tela.txtTip_cnd.Text)
            Assert.Equal("Posse 9T", tela.txtDs_tpos.Text)
            Assert.Equal("Situação fase 9T", tela.txtDs_tsitcont_fas.Text)
            Assert.Equal("Situação neutro 9T", tela.txtDs_tsitcont_neu.Text)
            Assert.Equal(12.5, CDbl(Ui.Valor("select comp from bdgd." & tabela & " where id = @p0", id)))
            Assert.Equal("PAC2", tela.txtPac_2.Text)
            Assert.Equal("alterado", tela.txtDescr.Text)

            ' Delete by Ctrl+E on the form. The confirmation is answered Yes by default.
            Tecla(tela, Keys.Control Or Keys.E)
            Assert.Equal(0L, CLng(Ui.Valor("select count(*) from bdgd." & tabela & " where id = @p0", id)))
            Assert.Equal("", tela.txtId.Text)
        Finally
            Ui.Fechar(tela)
            ' Deleted by cod_id, so the row is removed even if its id was never read.
            Ui.Sql("delete from bdgd." & tabela & " where cod_id = @p0", "9T-" & tabela)
            Ui.Sql("delete from bdgd.ponnot where id in (@p0, @p1)", pn1, pn2)
            Ui.Sql("delete from bdgd.untrd where id = @p0", utd)
            Ui.Sql("delete from bdgd.ctmt where id = @p0", ct)
            Ui.Sql("delete from bdgd.untrs where id = @p0", uts)
            Ui.Sql("delete from bdgd.sub where id = @p0", sb)
            Ui.Sql("delete from bdgd.conj where id = @p0", cj)
            Ui.Sql("delete from bdgd.segcon where id = @p0", sg)
            Ui.Sql("delete from dda_nss.tare where id = @p0", ar)
            Ui.Sql("delete from dda_nss.tfascon where id = @p0", fc)
            Ui.Sql("delete from dda_nss.tpos where id = @p0", ps)
            Ui.Sql("delete from dda_nss.tsitcont where id in (@p0, @p1)", sf, sn)
        End Try
    End Sub

    ''' <summary>
    ''' Save reports only the first empty required field, in the screen's order, and writes nothing.
    ''' </summary>
    <Fact>
    Public Sub SSD_campo_obrigatorio_vazio_bloqueia_o_salvar()
        Dim tela = Ui.Abrir(Of frmCadastroSegmentoSistemaDistribuicaoBaixaTensao)("Segmento do Sist. de Distribuição de Baixa Tensão")
        Try
            ' A save on the empty screen must stop at the first required field, Código
            ' Identificador, though many others are empty too.
            tela.btSalvar.PerformClick()
            ' Every required box but txtId_tsitcont_neu gets a value, so the second save has
            ' exactly one field left to report.
            For Each caixa In {tela.txtCod_id, tela.txtDist, tela.txtComp, tela.txtId_ponnot_1, tela.txtId_ponnot_2, tela.txtId_untrd,
                               tela.txtId_ctmt, tela.txtId_untrs, tela.txtId_sub, tela.txtId_conj, tela.txtId_tare, tela.txtId_tfascon,
                               tela.txtPac_1, tela.txtPac_2, tela.txtId_segcon, tela.txtId_tpos, tela.txtTi_fas, tela.txtId_tsitcont_fas, tela.txtTi_neu}
                caixa.Text = "1"
            Next
            tela.btSalvar.PerformClick()
            ' One message per save: the first from the empty screen, the second naming the only
            ' field still empty.
            Assert.Equal({"O campo ""Código Identificador"" precisa ser preenchido!",
                          "O campo ""Sit. Contábil do Ativo (Neutro)"" precisa ser preenchido!"}, Ui.Mensagens)
            ' No id means neither save wrote a row.
            Assert.Equal("", tela.txtId.Text)
        Finally
            Ui.Fechar(tela)
        End Try
    End Sub

    ''' <summary>Delete answered No keeps the row and the loaded record.</summary>
    <Fact>
    Public Sub SSD_excluir_respondido_nao_mantem_o_registro()
        ' The row is inserted directly, with only cod_id, so the screen's save path is not
        ' involved.
        Dim id = Ui.Sql("insert into bdgd.ssdmt (cod_id) values ('9T-NAO')")
        Dim tela = Ui.Abrir(Of frmCadastroSegmentoSistemaDistribuicaoBaixaTensao)("Segmento do Sist. de Distribuição de Média Tensão")
        Try
            ' Localizar loads the record by id without going through the search dialog.
            tela.Localizar(id)
            ' Set after Abrir, which resets Resposta to Yes, so this No answers the delete
            ' confirmation.
            Ui.Resposta = DialogResult.No
            tela.btExcluir.PerformClick()
            ' The only box shown is the confirmation; no success or error follows a No.
            Assert.Equal({"Deseja excluir o registro selecionado?"}, Ui.Mensagens)
            Assert.Equal(1L, CLng(Ui.Valor("select count(*) from bdgd.ssdmt where id = @p0", id)))
            ' The screen still holds the same record after the refusal.
            Assert.Equal(CInt(id), CInt(tela.txtId.Text))
        Finally
            Ui.Fechar(tela)
            Ui.Sql("delete from bdgd.ssdmt where id = @p0", id)
        End Try
    End Sub

    ''' <summary>A description with a quote and a backslash saves and comes back as typed.</summary>
    <Fact>
    Public Sub SSD_descricao_com_aspas_e_barra_volta_como_digitada()
        Dim tela = Ui.Abrir(Of frmCadastroSegmentoSistemaDistribuicaoBaixaTensao)("Segmento do Sist. de Distribuição de Baixa Tensão")
        Try
            ' Boxes are filled without Enter, so no lookup runs. The descriptive tfascon boxes and
            ' the neutral situação are set directly so validation passes.
            For Each caixa In {tela.txtDist, tela.txtComp, tela.txtId_ponnot_1, tela.txtId_ponnot_2, tela.txtId_untrd, tela.txtId_ctmt,
                               tela.txtId_untrs, tela.txtId_sub, tela.txtId_conj, tela.txtId_tare, tela.txtId_tfascon, tela.txtQuant_fios_tfascon, tela.txtFases_tfascon,
                               tela.txtPac_1, tela.txtPac_2, tela.txtId_segcon, tela.txtId_tpos, tela.txtTi_fas, tela.txtId_tsitcont_fas, tela.txtTi_neu, tela.txtId_tsitcont_neu}
                caixa.Text = "1"
            Next
            tela.txtCod_id.Text = "9T-DESCR"
            ' A single quote and a backslash both have special meaning inside MariaDB string
            ' literals. Getting them back unchanged shows the text is stored as typed.
            tela.txtDescr.Text = "O'Brien \ 1"
            tela.btSalvar.PerformClick()
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            tela.btNovo.PerformClick()
            ' The description is read back from the database through search, not from the screen
            ' state left by the save.
            Assert.Equal(1, Ui.Pesquisar("9T-DESCR", Sub() tela.btPesquisar.PerformClick()))
            Assert.Equal("O'Brien \ 1", tela.txtDescr.Text)
        Finally
            Ui.Fechar(tela)
            ' The row goes to ssdbt because the screen was opened from the baixa tensão menu.
            Ui.Sql("delete from bdgd.ssdbt where cod_id = '9T-DESCR'")
        End Try
    End Sub
End Class
