Imports System.Reflection

''' <summary>
''' Indicadores gerenciais, perdas técnicas e não técnicas, ponto de iluminação pública e ponto
''' notável, run from the main window against MariaDB.
''' </summary>
Public Class Telas8Tests
    Implements IDisposable

    ''' <summary>The rows this test made (table, cod_id), removed at the end.</summary>
    Private ReadOnly criadas As New List(Of Tuple(Of String, String))

    ''' <summary>
    ''' The deletes run in registration order. Records that Excluir already removed are still in the
    ''' list, and their delete matches no row. A code registered twice is simply deleted twice.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each c In criadas
            Ui.Sql("delete from " & c.Item1 & " where cod_id = @p0", c.Item2)
        Next
    End Sub

    ''' <summary>Marks a record of the screen's table for removal at the end (and removes a leftover).</summary>
    Private Sub Apagar(tabela As String, codigo As String)
        ' Deleting first removes anything left behind by an earlier run. The insert and the counts
        ' that follow then start with no row for that code.
        Ui.Sql("delete from " & tabela & " where cod_id = @p0", codigo)
        criadas.Add(Tuple.Create(tabela, codigo))
    End Sub

    ''' <summary>Inserts a lookup row with cod_id and the (column, value) pairs given; returns its id.</summary>
    Private Function Linha(tabela As String, codigo As String, ParamArray mais() As Object) As Long
        ' For example, Linha("dda_nss.testesf", "Q8", "descr", "Esforço Q8", "esf", 300) builds
        ' "insert into dda_nss.testesf set cod_id = @p0, `descr` = @p1, `esf` = @p2". The pair at
        ' mais index i is bound as parameter i \ 2 + 1.
        Apagar(tabela, codigo)
        Dim sql = "insert into " & tabela & " set cod_id = @p0"
        For i = 0 To mais.Length - 1 Step 2
            sql &= ", `" & CStr(mais(i)) & "` = @p" & (i \ 2 + 1)
        Next
        ' The parameters are codigo followed by the values at the odd positions of mais.
        ' Continuing the example, that gives {"Q8", "Esforço Q8", 300}. When no pairs are given,
        ' only @p0 is bound.
        Return Ui.Sql(sql, {CObj(codigo)}.Concat(mais.Where(Function(v, i) i Mod 2 = 1)).ToArray())
    End Function

    ''' <summary>Types the code in the lookup's code box and presses Enter.</summary>
    Private Shared Sub Buscar(caixa As TextBox, codigo As String)
        caixa.Text = codigo
        ' Enter is what runs the screen's lookup for the typed code. The Limpar test below shows
        ' that a code that finds nothing empties the hidden id.
        Tecla(caixa, Keys.Enter)
    End Sub

    Private Shared Function Quantos(tabela As String, codigo As String) As Long
        ' The count filters on cod_id alone. The tests expect 1 after two saves and 0 after
        ' Excluir.
        Return CLng(Ui.Valor("select count(*) from " & tabela & " where cod_id = @p0", codigo))
    End Function

    ''' <summary>A lookup of a screen: its code box, hidden id box, Limpar button, code and row id.</summary>
    Private Class Busca
        ''' <summary>
        ''' Cod is the code typed into the Codigo box. Linha is the id that Linha returned, which
        ''' must reappear in the Id box after a reload. It stays 0 for entries built without Linha,
        ''' which only the Limpar test uses.
        ''' </summary>
        Public Codigo As TextBox, Id As TextBox, Limpar As Button, Cod As String, Linha As Long
    End Class

    ''' <summary>
    ''' The lookup rows are inserted while the list is being built, so each call both creates the
    ''' data and pairs every box with its expected id. The first entry is Tipo de ponto notável,
    ''' which Ponto_notavel_salva_acha_e_exclui fills by F3 rather than Enter. Conjunto Q8 is
    ''' created with sist_inte and sist_subt both 1.
    ''' </summary>
    Private Function Ponto_notavel_buscas(tela As frmCadastroPontoNotavel) As List(Of Busca)
        Return New List(Of Busca) From {
            New Busca With {.Codigo = tela.txtCodIdTponnot, .Id = tela.txtIdTponnot, .Limpar = tela.btLimparTipoPontoNotavel, .Cod = "Q8P", .Linha = Linha("dda_nss.tponnot", "Q8P", "descr", "Tipo Q8")},
            New Busca With {.Codigo = tela.txtCodIdTpos, .Id = tela.txtIdTpos, .Limpar = tela.btLimparPosse, .Cod = "Q8", .Linha = Linha("dda_nss.tpos", "Q8", "descr", "Posse Q8")},
            New Busca With {.Codigo = tela.txCodIdTestr, .Id = tela.txtIdTestr, .Limpar = tela.btLimparTipoEstrutura, .Cod = "Q8", .Linha = Linha("dda_nss.testr", "Q8", "descr", "Estrutura Q8")},
            New Busca With {.Codigo = tela.txtCodIdTestmat, .Id = tela.txtIdTestmat, .Limpar = tela.btLimparMaterialEstrutura, .Cod = "Q8", .Linha = Linha("dda_nss.testmat", "Q8", "descr", "Material Q8")},
            New Busca With {.Codigo = tela.txtCodIdTestesf, .Id = tela.txtIdTestesf, .Limpar = tela.btLimparEsforcoEstrutura, .Cod = "Q8", .Linha = Linha("dda_nss.testesf", "Q8", "descr", "Esforço Q8", "esf", 300)},
            New Busca With {.Codigo = tela.txtCodIdTestalt, .Id = tela.txtIdTestalt, .Limpar = tela.btLimparAlturaEstrutura, .Cod = "Q8", .Linha = Linha("dda_nss.testalt", "Q8", "descr", "Altura Q8", "alt", 11)},
            New Busca With {.Codigo = tela.txtCodIdTare, .Id = tela.txtIdTare, .Limpar = tela.btLimparAreaLocalizacao, .Cod = "Q8", .Linha = Linha("dda_nss.tare", "Q8", "descr", "Área Q8")},
            New Busca With {.Codigo = tela.txtCodIdConj, .Id = tela.txtIdConj, .Limpar = tela.btLimparConjunto, .Cod = "Q8", .Linha = Linha("bdgd.conj", "Q8", "nom", "Conjunto Q8", "sist_inte", 1, "sist_subt", 1)},
            New Busca With {.Codigo = tela.txtCodIdTsitcont, .Id = tela.txtIdTsitcont, .Limpar = tela.btLimparSituacaoContabil, .Cod = "Q8S", .Linha = Linha("dda_nss.tsitcont", "Q8S", "descr", "Situação Q8")}}
    End Function

    ''' <summary>
    ''' The Conjunto Q8 made here has sist_subt 0, so this screen expects {True, False} for the two
    ''' conjunto check boxes. The untrs, untrd and ponnot rows carry only a cod_id.
    ''' </summary>
    Private Function Pip_buscas(tela As frmCadastroPontoIluminacaoPublica) As List(Of Busca)
        Return New List(Of Busca) From {
            New Busca With {.Codigo = tela.txtCodIdConj, .Id = tela.txtIdConj, .Limpar = tela.btLimparConjunto, .Cod = "Q8", .Linha = Linha("bdgd.conj", "Q8", "nom", "Conjunto Q8", "sist_inte", 1, "sist_subt", 0)},
            New Busca With {.Codigo = tela.txtCodIdSub, .Id = tela.txtIdSub, .Limpar = tela.btLimparSubestacao, .Cod = "T8SUB", .Linha = Linha("bdgd.sub", "T8SUB", "nom", "Subestação Q8")},
            New Busca With {.Codigo = tela.txtCodIdUntrs, .Id = tela.txtIdUntrs, .Limpar = tela.btLimparTransformadoraSubestacao, .Cod = "T8UNTRS", .Linha = Linha("bdgd.untrs", "T8UNTRS")},
            New Busca With {.Codigo = tela.txtCodIdCtmt, .Id = tela.txtIdCtmt, .Limpar = tela.btLimparMediaTensao, .Cod = "T8CTMT", .Linha = Linha("bdgd.ctmt", "T8CTMT", "nom", "Circuito Q8")},
            New Busca With {.Codigo = tela.txtCodIdUntrd, .Id = tela.txtIdUntrd, .Limpar = tela.btLimparTransformadoraDistribuicao, .Cod = "T8UNTRD", .Linha = Linha("bdgd.untrd", "T8UNTRD")},
            New Busca With {.Codigo = tela.txtCodIdPonnot, .Id = tela.txtIdPonnot, .Limpar = tela.btLimparPontoNotavel, .Cod = "T8PONNOT", .Linha = Linha("bdgd.ponnot", "T8PONNOT")},
            New Busca With {.Codigo = tela.txtCodIdTclasubcla, .Id = tela.txtIdTclasubcla, .Limpar = tela.btLimparClasse_Subclasse, .Cod = "Q8C", .Linha = Linha("dda_nss.tclasubcla", "Q8C", "descr", "Classe Q8")},
            New Busca With {.Codigo = tela.txtCodIdTfascon, .Id = tela.txtIdTfascon, .Limpar = tela.btLimparFasesConexao, .Cod = "Q8F", .Linha = Linha("dda_nss.tfascon", "Q8F", "quant_fios", 3, "fases", 2)},
            New Busca With {.Codigo = tela.txtCodIdTgruten, .Id = tela.txtIdTgruten, .Limpar = tela.btLimparGrupoTensao, .Cod = "Q8", .Linha = Linha("dda_nss.tgruten", "Q8", "descr", "Grupo tensão Q8")},
            New Busca With {.Codigo = tela.txtCodIdTten, .Id = tela.txtIdTten, .Limpar = tela.btLimparTensao, .Cod = "Q8T", .Linha = Linha("dda_nss.tten", "Q8T", "ten", 0.22, "descr", "Tensão Q8")},
            New Busca With {.Codigo = tela.txtCodIdTgrutar, .Id = tela.txtIdTgrutar, .Limpar = tela.btLimparGrupoTarifario, .Cod = "Q8G", .Linha = Linha("dda_nss.tgrutar", "Q8G", "descr", "Grupo tarifário Q8")},
            New Busca With {.Codigo = tela.txtCodIdTsitati, .Id = tela.txtIdTsitati, .Limpar = tela.btLimparSituacaoAtivacao, .Cod = "Q8", .Linha = Linha("dda_nss.tsitati", "Q8", "descr", "Ativação Q8")},
            New Busca With {.Codigo = tela.txtCodIdTare, .Id = tela.txtIdTare, .Limpar = tela.btLimparAreaLocalizacao, .Cod = "Q8", .Linha = Linha("dda_nss.tare", "Q8", "descr", "Área Q8")}}
    End Function

    ''' <summary>
    ''' Saves (insert, then update of the same row), finds the record by its code, checks the
    ''' loaded fields and deletes it. The keyboard shortcuts drive New, Save, Delete and Close.
    ''' </summary>
    <Fact>
    Public Sub Indicadores_gerenciais_salva_acha_e_exclui()
        Apagar("bdgd.indger", "T8IG")
        Dim tela = Ui.Abrir(Of frmCadastroIndicadoresGerenciais)("Indicadores Gerenciais")
        Dim principal = tela.Owner
        Assert.Same(principal.Icon, tela.Icon)
        ' Every box that Caixas returns except txtId gets its position plus one as text. For
        ' example, the third box gets "3".
        Dim campos = Caixas(tela).Where(Function(c) c IsNot tela.txtId).ToList()
        For i = 0 To campos.Count - 1
            campos(i).Text = CStr(i + 1)
        Next
        tela.txtCod_id.Text = "T8IG"
        tela.txtDist.Text = "Distribuidora Q8"
        tela.txtDescr.Text = "Indicadores Q8"
        Tecla(tela, Keys.Control Or Keys.S)
        ' After the first Ctrl+S the message list must hold only the save message.
        Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
        Dim id = CLng(tela.txtId.Text)
        ' The value is typed with a comma, and the database must hold 7.25. The box is then set to
        ' CStr(7.25) because the text after a reload is compared with a number formatted in the
        ' current culture.
        tela.txtNcm.Text = "7,25"
        Tecla(tela, Keys.Control Or Keys.S)
        Assert.Equal(1L, Quantos("bdgd.indger", "T8IG"))
        Assert.Equal(7.25, CDbl(Ui.Valor("select ncm from bdgd.indger where id = @p0", id)))
        tela.txtNcm.Text = CStr(7.25)
        ' The texts of all boxes are captured here and compared with what the search loads back
        ' after Ctrl+N has emptied them.
        Dim valores = campos.Select(Function(c) c.Text).ToList()

        Tecla(tela, Keys.Control Or Keys.N)
        Assert.All(campos, Sub(c) Assert.Equal("", c.Text))
        ' Ctrl+L must open the search, and the search must report one match for the code.
        Assert.Equal(1, Ui.Pesquisar("T8IG", Sub() Tecla(tela, Keys.Control Or Keys.L)))
        Assert.Equal(id, CLng(tela.txtId.Text))
        Assert.Equal(valores, campos.Select(Function(c) c.Text).ToList())

        Tecla(tela, Keys.Control Or Keys.E)
        ' Ctrl+E must ask the delete question, and the row must then be gone.
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        Assert.Equal(0L, Quantos("bdgd.indger", "T8IG"))
        Tecla(tela, Keys.Escape)
        ' Escape must dispose this screen, not just hide it.
        Assert.True(tela.IsDisposed)
        principal.Close()
    End Sub

    <Fact>
    Public Sub Perda_nao_tecnica_salva_acha_e_exclui()
        ' The subcategory id is kept because txtIdTsubgrp must show it as text after the reload.
        Dim subgrupo = Linha("dda_nss.tsubgrp", "Q8S", "descr", "Subgrupo Q8")
        Apagar("bdgd.pnt", "T8PNT")
        Dim tela = Ui.Abrir(Of frmCadastroPerdaNaoTecnica)("Perda Não Técnica")
        Dim energias = {tela.txtEne_01, tela.txtEne_02, tela.txtEne_03, tela.txtEne_04, tela.txtEne_05, tela.txtEne_06,
                        tela.txtEne_07, tela.txtEne_08, tela.txtEne_09, tela.txtEne_10, tela.txtEne_11, tela.txtEne_12}
        tela.txtCod_id.Text = "T8PNT"
        tela.txtDist.Text = "Distribuidora Q8"
        tela.txtDescr.Text = "Perda Q8"
        Buscar(tela.txtCodIdTsubgrp, "Q8S")
        For i = 0 To 11
            energias(i).Text = CStr(i + 1)
        Next
        tela.btSalvar.PerformClick()
        Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
        Dim id = CLng(tela.txtId.Text)
        ' The box is set to "12,5", and the expected text is CStr(12.5), which is 12.5 formatted
        ' in the current culture.
        tela.txtEne_12.Text = "12,5"
        tela.btSalvar.PerformClick()
        Assert.Equal(1L, Quantos("bdgd.pnt", "T8PNT"))

        tela.btNovo.PerformClick()
        Assert.Equal("", tela.txtId.Text)
        Assert.Equal(1, Ui.Pesquisar("T8PNT", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal(id, CLng(tela.txtId.Text))
        ' Both arrays are compared position by position: code, distributor, description, the
        ' lookup's id, code and description, then the first and last monthly energy.
        Assert.Equal({"T8PNT", "Distribuidora Q8", "Perda Q8", subgrupo.ToString(), "Q8S", "Subgrupo Q8", "1", CStr(12.5)},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtDescr.Text, tela.txtIdTsubgrp.Text, tela.txtCodIdTsubgrp.Text, tela.txtDescrTsubgrp.Text, tela.txtEne_01.Text, tela.txtEne_12.Text})

        tela.btExcluir.PerformClick()
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        Assert.Equal(0L, Quantos("bdgd.pnt", "T8PNT"))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Perda_tecnica_salva_acha_e_exclui()
        Dim categoria = Linha("dda_nss.tcatpt", "Q8CAT", "descr", "Categoria Q8")
        Apagar("bdgd.pt", "T8PT")
        Dim tela = Ui.Abrir(Of frmCadastroPerdaTecnica)("Perda Técnica")
        Dim energias = {tela.txtEne_01, tela.txtEne_02, tela.txtEne_03, tela.txtEne_04, tela.txtEne_05, tela.txtEne_06,
                        tela.txtEne_07, tela.txtEne_08, tela.txtEne_09, tela.txtEne_10, tela.txtEne_11, tela.txtEne_12}
        tela.txtCod_id.Text = "T8PT"
        tela.txtDist.Text = "Distribuidora Q8"
        tela.txtDescr.Text = "Perda técnica Q8"
        Buscar(tela.txtCodIdTcatpt, "Q8CAT")
        For i = 0 To 11
            energias(i).Text = CStr(i + 1)
        Next
        tela.btSalvar.PerformClick()
        Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
        Dim id = CLng(tela.txtId.Text)
        ' An integer value is used here, so the reloaded text must be exactly "120".
        tela.txtEne_12.Text = "120"
        tela.btSalvar.PerformClick()
        Assert.Equal(1L, Quantos("bdgd.pt", "T8PT"))

        tela.btNovo.PerformClick()
        Assert.Equal("", tela.txtId.Text)
        Assert.Equal(1, Ui.Pesquisar("T8PT", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal(id, CLng(tela.txtId.Text))
        Assert.Equal({"T8PT", "Distribuidora Q8", "Perda técnica Q8", categoria.ToString(), "Q8CAT", "Categoria Q8", "1", "120"},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtDescr.Text, tela.txtIdTcatpt.Text, tela.txtCodIdTcatpt.Text, tela.txtDescrTcatpt.Text, tela.txtEne_01.Text, tela.txtEne_12.Text})

        tela.btExcluir.PerformClick()
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        Assert.Equal(0L, Quantos("bdgd.pt", "T8PT"))
        Ui.Fechar(tela)
    End Sub

    <Fact>
    Public Sub Ponto_iluminacao_publica_salva_acha_e_exclui()
        Apagar("bdgd.pip", "T8PIP")
        Dim tela = Ui.Abrir(Of frmCadastroPontoIluminacaoPublica)("Ponto de Iluminação Pública")
        Dim principal = tela.Owner
        Assert.Same(principal.Icon, tela.Icon)
        Dim buscas = Pip_buscas(tela)
        tela.txtCod_id.Text = "T8PIP"
        tela.txtDist.Text = "Distribuidora Q8"
        tela.txtDescr.Text = "Poste Q8"
        ' The município gets a plain integer code.
        tela.txtMun.Text = "3550308"
        For Each b In buscas
            Buscar(b.Codigo, b.Cod)
        Next
        ' These fifteen boxes get 1 to 15 in order: Ene_01 is 1, Ene_12 is 12, Dic is 13, Fic is
        ' 14 and Car_inst is 15.
        Dim numeros = {tela.txtEne_01, tela.txtEne_02, tela.txtEne_03, tela.txtEne_04, tela.txtEne_05, tela.txtEne_06,
                       tela.txtEne_07, tela.txtEne_08, tela.txtEne_09, tela.txtEne_10, tela.txtEne_11, tela.txtEne_12,
                       tela.txtDic, tela.txtFic, tela.txtCar_inst}
        For i = 0 To numeros.Length - 1
            numeros(i).Text = CStr(i + 1)
        Next
        tela.txtPac.Text = "PAC Q8"
        tela.txtTip_cc.Text = "IP-Q8"
        tela.chkLiv.Checked = True
        tela.dtpDat_con.Value = New Date(2021, 3, 4)
        Tecla(tela, Keys.Control Or Keys.S)
        Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
        Dim id = CLng(tela.txtId.Text)
        ' Car_inst is changed to "0,25" before the second save, and it is expected back as
        ' CStr(0.25).
        tela.txtCar_inst.Text = "0,25"
        Tecla(tela, Keys.Control Or Keys.S)
        Assert.Equal(1L, Quantos("bdgd.pip", "T8PIP"))

        Tecla(tela, Keys.Control Or Keys.N)
        Assert.Equal("", tela.txtId.Text)
        Assert.Equal(1, Ui.Pesquisar("T8PIP", Sub() Tecla(tela, Keys.Control Or Keys.L)))
        Assert.Equal(id, CLng(tela.txtId.Text))
        ' Each lookup is compared as "code/id" against the id that Linha returned, so a lookup
        ' that loads the right code but the wrong row fails.
        Assert.Equal(buscas.Select(Function(b) b.Cod & "/" & b.Linha), buscas.Select(Function(b) b.Codigo.Text & "/" & b.Id.Text))
        ' The "3" and "2" come from quant_fios and fases of tfascon Q8F, and 0.22 comes from
        ' tensão Q8T.
        Assert.Equal({"T8PIP", "Distribuidora Q8", "Poste Q8", "3550308", "Conjunto Q8", "Subestação Q8", "Circuito Q8", "3", "2", CStr(0.22), "Área Q8", "PAC Q8", "IP-Q8", "1", CStr(0.25)},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtDescr.Text, tela.txtMun.Text, tela.txtNomConj.Text, tela.txtNomSub.Text, tela.txtNomCtmt.Text,
                      tela.txtQuantFiosTfascon.Text, tela.txtFasesTfascon.Text, tela.txtTenTten.Text, tela.txtDescrTare.Text, tela.txtPac.Text, tela.txtTip_cc.Text, tela.txtEne_01.Text, tela.txtCar_inst.Text})
        ' The conjunto Q8 made for this screen has sist_inte 1 and sist_subt 0. Liv was checked
        ' above, while Semred was never set.
        Assert.Equal({True, False, True, False}, {tela.chkSistInteConj.Checked, tela.chkSistSsubtConj.Checked, tela.chkLiv.Checked, tela.chkSemred.Checked})
        Assert.Equal(New Date(2021, 3, 4), tela.dtpDat_con.Value.Date)

        Tecla(tela, Keys.Control Or Keys.E)
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        Assert.Equal(0L, Quantos("bdgd.pip", "T8PIP"))
        Tecla(tela, Keys.Escape)
        Assert.True(tela.IsDisposed)
        principal.Close()
    End Sub

    ''' <summary>Ponto notável's lookups are filled by Enter in their code boxes, the first by F3 and its search.</summary>
    <Fact>
    Public Sub Ponto_notavel_salva_acha_e_exclui()
        Apagar("bdgd.ponnot", "T8PN")
        Dim tela = Ui.Abrir(Of frmCadastroPontoNotavel)("Ponto Notável")
        Dim buscas = Ponto_notavel_buscas(tela)
        tela.txtCod_id.Text = "T8PN"
        tela.txtDist.Text = "Distribuidora Q8"
        tela.txtDescr.Text = "Ponto Q8"
        ' The first lookup is skipped here because it is filled through F3 and the search just
        ' below.
        For Each b In buscas.Skip(1)
            Buscar(b.Codigo, b.Cod)
        Next
        ' F3 in the tipo code box must open the search, and the search must find exactly one
        ' description "Tipo Q8".
        Assert.Equal(1, Ui.Pesquisar("Tipo Q8", Sub() Tecla(tela.txtCodIdTponnot, Keys.F3)))
        tela.txtMun.Text = "3550308"
        tela.txtTi.Text = "T1"
        tela.txtCm.Text = "CM1"
        tela.txtTuc.Text = "TU1"
        tela.txtA1.Text = "A1"
        tela.btSalvar.PerformClick()
        Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
        Dim id = CLng(tela.txtId.Text)
        ' A2 is filled only before the second save, so finding it after the reload shows that the
        ' update was stored.
        tela.txtA2.Text = "A2"
        tela.btSalvar.PerformClick()
        Assert.Equal(1L, Quantos("bdgd.ponnot", "T8PN"))

        tela.btNovo.PerformClick()
        Assert.Equal("", tela.txtId.Text)
        Assert.Equal(1, Ui.Pesquisar("T8PN", Sub() tela.btPesquisar.PerformClick()))
        Assert.Equal(id, CLng(tela.txtId.Text))
        Assert.Equal(buscas.Select(Function(b) b.Cod & "/" & b.Linha), buscas.Select(Function(b) b.Codigo.Text & "/" & b.Id.Text))
        Assert.Equal({"T8PN", "Distribuidora Q8", "Ponto Q8", "Tipo Q8", "Posse Q8", "Estrutura Q8", "Material Q8", "300", "Esforço Q8", "11", "Altura Q8", "Área Q8", "Conjunto Q8", "Situação Q8", "3550308", "T1", "CM1", "TU1", "A1", "A2"},
                     {tela.txtCod_id.Text, tela.txtDist.Text, tela.txtDescr.Text, tela.txtDescrTponnot.Text, tela.txtDescrTpos.Text, tela.txtDescrTestr.Text, tela.txtDescrTestmat.Text,
                      tela.txtEsfTestesf.Text, tela.txtDescrTestesf.Text, tela.txtAltTestalt.Text, tela.txtDescrTestalt.Text, tela.txtDescrTare.Text, tela.txtNomConj.Text,
                      tela.txtDescrTsitcont.Text, tela.txtMun.Text, tela.txtTi.Text, tela.txtCm.Text, tela.txtTuc.Text, tela.txtA1.Text, tela.txtA2.Text})
        ' Both check boxes come from conjunto Q8, which Ponto_notavel_buscas creates with
        ' sist_inte and sist_subt set to 1.
        Assert.True(tela.chkSistInteConj.Checked AndAlso tela.chkSistSubtConj.Checked)

        tela.btExcluir.PerformClick()
        Assert.Equal("Deseja excluir o registro selecionado?", Ui.Mensagens.Last())
        Assert.Equal(0L, Quantos("bdgd.ponnot", "T8PN"))
        Ui.Fechar(tela)
    End Sub

    ''' <summary>
    ''' Each Limpar empties its lookup's code and hidden id (Conjunto also its two check boxes), and
    ''' a code that finds nothing empties the id, so a save cannot write the old id beside a new code.
    ''' </summary>
    <Fact>
    Public Sub Limpar_apaga_o_codigo_e_o_id_escondido()
        Dim pn = Ui.Abrir(Of frmCadastroPontoNotavel)("Ponto Notável")
        Dim pip = Ui.Abrir(Of frmCadastroPontoIluminacaoPublica)("Ponto de Iluminação Pública")
        Dim pnt = Ui.Abrir(Of frmCadastroPerdaNaoTecnica)("Perda Não Técnica")
        Dim pt = Ui.Abrir(Of frmCadastroPerdaTecnica)("Perda Técnica")
        Dim bay = Ui.Abrir(Of frmCadastroBay)("Bay")
        ' Both lists create bdgd.conj Q8 and dda_nss.tare Q8. The second Linha call deletes and
        ' re-inserts those rows, so the ids held by the first list no longer match them. This test
        ' only checks that the id box is non-empty, so it does not use those ids.
        Dim buscas = Ponto_notavel_buscas(pn).Concat(Pip_buscas(pip)).ToList()
        Linha("dda_nss.tsubgrp", "Q8S")
        ' The same tsubgrp row Q8S serves both the Perda Não Técnica and the Bay screens.
        buscas.Add(New Busca With {.Codigo = pnt.txtCodIdTsubgrp, .Id = pnt.txtIdTsubgrp, .Limpar = pnt.btLimparSubgrupo, .Cod = "Q8S"})
        buscas.Add(New Busca With {.Codigo = bay.txtCodIdTsubgrp, .Id = bay.txtIdTsubgrp, .Limpar = bay.btLimparSubgrupo, .Cod = "Q8S"})
        Linha("dda_nss.tcatpt", "Q8CAT")
        buscas.Add(New Busca With {.Codigo = pt.txtCodIdTcatpt, .Id = pt.txtIdTcatpt, .Limpar = pt.btLimparCategoria, .Cod = "Q8CAT"})
        For Each b In buscas
            Buscar(b.Codigo, b.Cod)
            Assert.NotEqual("", b.Id.Text)
            ' No row is inserted with code Q8NADA, so its lookup must empty the id left by the
            ' previous lookup.
            Buscar(b.Codigo, "Q8NADA")
            Assert.Equal("", b.Id.Text)
            ' The real code is looked up again so that Limpar starts from a filled code and id.
            Buscar(b.Codigo, b.Cod)
            b.Limpar.PerformClick()
            ' A result of "/" means both the code box and the id box are empty.
            Assert.Equal("/", b.Codigo.Text & "/" & b.Id.Text)
        Next
        ' Ponto notável's conjunto check boxes were checked by its lookup, since conj Q8 has both
        ' flags set to 1, and Limpar must uncheck them.
        Assert.False(pn.chkSistInteConj.Checked OrElse pn.chkSistSubtConj.Checked)
        For Each tela As Form In {pn, pip, pnt, pt, bay}
            Ui.Fechar(tela)
        Next
    End Sub

    ''' <summary>The indicators' number boxes take a number only; Ponto notável's município an integer.</summary>
    <Fact>
    Public Sub Caixas_de_numero_so_aceitam_numeros()
        Dim ig = Ui.Abrir(Of frmCadastroIndicadoresGerenciais)("Indicadores Gerenciais")
        Dim pn = Ui.Abrir(Of frmCadastroPontoNotavel)("Ponto Notável")
        For Each caixa In {ig.txtNcm, ig.txtVtp, ig.txtNmorpop}
            ' A digit and a comma must pass through unchanged, while a letter must come back as
            ' ChrW(0), the result expected for a refused key.
            Assert.Equal({"7"c, ","c, ChrW(0)}, {Digitar(caixa, "7"c), Digitar(caixa, ","c), Digitar(caixa, "x"c)})
        Next
        ' The município box accepts digits but refuses the comma, which the indicator boxes
        ' accept.
        Assert.Equal({"3"c, ChrW(0)}, {Digitar(pn.txtMun, "3"c), Digitar(pn.txtMun, ","c)})
        Ui.Fechar(ig)
        Ui.Fechar(pn)
    End Sub
End Class
