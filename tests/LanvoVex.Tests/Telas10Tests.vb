Imports System.Reflection

''' <summary>
''' Unidade consumidora de alta, baixa e média tensão (ucat, ucbt, ucmt), run from the main window.
''' Each test gets the lookup rows below and removes them, with any unit it left, at the end.
''' </summary>
Public Class Telas10Tests
    Implements IDisposable

    ''' <summary>
    ''' Every unit the three screens save uses this code, and Dispose deletes it from ucat, ucbt and
    ''' ucmt, so a failed test leaves no unit for the next one.
    ''' </summary>
    Private Const COD As String = "T10-UC-1"

    ' Each screen's Localizar* and the code it is given (the screen has the method or not).
    Private Shared ReadOnly Codigos As New Dictionary(Of String, String) From {
        {"LocalizarPontoNotavel", "T10PN"}, {"LocalizarSubestacao", "T10SUB"}, {"LocalizarConjunto", "~1"},
        {"LocalizarCircuitoAltaTensao", "T10CTAT"}, {"LocalizarMediaTensao", "T10CTMT"},
        {"LocalizarTransformadoraDistribuicao", "T10UNTRD"}, {"LocalizarTransformadoraSubestacao", "T10UNTRS"},
        {"LocalizarAtividadeEconomica", "~T10CNA"}, {"LocalizarClasse_Subclasse", "~T10"},
        {"LocalizarFasesConexao", "~T10"}, {"LocalizarGrupoTensao", "~1"}, {"LocalizarTensao", "~T1"},
        {"LocalizarGrupoTarifario", "~T10"}, {"LocalizarSituacaoAtivacao", "~1"}, {"LocalizarAreaLocalizacao", "~1"}}

    ''' <summary>
    ''' Each entry is the tail of an insert statement. Dispose takes the table from the first word
    ''' and the key from the first quoted value. These codes are the ones Codigos hands to the
    ''' Localizar methods, so each lookup finds its row.
    ''' </summary>
    Private Shared ReadOnly Cadastros() As String = {
        "bdgd.ponnot (cod_id) values ('T10PN')", "bdgd.sub (cod_id, nom) values ('T10SUB', 'Subestação T10')",
        "bdgd.conj (cod_id, nom, sist_inte, sist_subt) values ('~1', 'Conjunto T10', 1, 0)",
        "bdgd.ctat (cod_id, nom) values ('T10CTAT', 'Circuito AT T10')", "bdgd.ctmt (cod_id, nom) values ('T10CTMT', 'Circuito MT T10')",
        "bdgd.untrd (cod_id) values ('T10UNTRD')", "bdgd.untrs (cod_id) values ('T10UNTRS')",
        "bdgd.cnae (codigo, descricao) values ('~T10CNA', 'Atividade T10')",
        "dda_nss.tclasubcla (cod_id, descr) values ('~T10', 'Classe T10')",
        "dda_nss.tfascon (cod_id, quant_fios, fases) values ('~T10', 3, 3)",
        "dda_nss.tgruten (cod_id, descr) values ('~1', 'Grupo tensão T10')",
        "dda_nss.tten (cod_id, ten, descr) values ('~T1', 13.8, 'Tensão T10')",
        "dda_nss.tgrutar (cod_id, descr) values ('~T10', 'Grupo tarifa T10')",
        "dda_nss.tsitati (cod_id, descr) values ('~1', 'Situação T10')",
        "dda_nss.tare (cod_id, descr) values ('~1', 'Área T10')"}

    ''' <summary>
    ''' Dispose runs first so that rows left by an interrupted earlier run are gone before the
    ''' lookup rows are inserted again.
    ''' </summary>
    Public Sub New()
        Dispose()
        For Each c In Cadastros
            Ui.Sql("insert into " & c)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each c In Cadastros
            ' For example, "bdgd.sub (cod_id, nom) values ('T10SUB', 'Subestação T10')" gives the
            ' table bdgd.sub. Splitting on quotes gives T10SUB as element 1, the key deleted
            ' below.
            Dim tabela = c.Substring(0, c.IndexOf(" "))
            ' bdgd.cnae is keyed on codigo; every other table listed here is keyed on cod_id.
            Dim chave = If(tabela = "bdgd.cnae", "codigo", "cod_id")
            Ui.Sql("delete from " & tabela & " where " & chave & " = @p0", c.Split("'"c)(1))
        Next
        For Each t In {"ucat", "ucbt", "ucmt"}
            Ui.Sql("delete from bdgd." & t & " where cod_id = @p0", COD)
        Next
    End Sub

    Private Shared Function Caixa(f As Control, nome As String) As Control
        ' Find also searches nested containers. Single fails the test when the name is missing or
        ' appears twice.
        Return f.Controls.Find(nome, True).Single()
    End Function

    Private Shared Function Textos(f As Form) As Dictionary(Of String, String)
        ' ToDictionary throws when two boxes share a name, so names must be unique on the screen.
        Return Caixas(f).ToDictionary(Function(c) c.Name, Function(c) c.Text)
    End Function

    ''' <summary>Runs every lookup the screen has through its Localizar*.</summary>
    Private Shared Sub Localizar(tela As Form)
        For Each par In Codigos
            ' GetMethod gives Nothing when the screen has no public method of that name, so each
            ' screen runs only the lookups it has. CallByName passes the code as the single
            ' argument.
            If tela.GetType().GetMethod(par.Key) IsNot Nothing Then CallByName(tela, par.Key, CallType.Method, par.Value)
        Next
    End Sub

    ''' <summary>Fills the lookups and every box left empty (numbers by month suffix), the date and flags.</summary>
    Private Shared Sub Preencher(tela As Form)
        Localizar(tela)
        Dim n = 0
        ' Boxes that a lookup already filled keep their text, and txtId stays empty so the save
        ' inserts a new row.
        For Each c In Caixas(tela).Where(Function(x) x.Text = "" AndAlso x.Name <> "txtId")
            n += 1
            ' Like "*_##" matches names ending in an underscore and two digits. So if the 4th
            ' empty box is txtEne_01 it gets "4", and if the 3rd is txtDescr it gets "T3".
            c.Text = If(c.Name Like "*_##" OrElse {"txtMun", "txtCar_inst", "txtDic", "txtFic"}.Contains(c.Name), "", "T") & n
        Next
        ' The code is set last, so it overrides whatever the loop wrote into that box.
        Caixa(tela, "txtCod_id").Text = COD
        CType(Caixa(tela, "dtpDat_con"), DateTimePicker).Value = New Date(2021, 3, 4)
        CType(Caixa(tela, "chkLiv"), CheckBox).Checked = True
    End Sub

    Private Shared Function Marcada(f As Form, nome As String) As Boolean
        Return CType(Caixa(f, nome), CheckBox).Checked
    End Function

    ''' <summary>Clicks the tool bar button (btNovo, btSalvar, btExcluir, btPesquisar, btFechar).</summary>
    Private Shared Sub Clicar(f As Form, nome As String)
        ' Only tool strips placed directly on the form are searched. Single fails when the button
        ' is absent or duplicated.
        f.Controls.OfType(Of ToolStrip).SelectMany(Function(b) b.Items.OfType(Of ToolStripItem)).Single(Function(i) i.Name = nome).PerformClick()
    End Sub

    ''' <summary>New, Save (insert), Search and choose, Save (update), Delete.</summary>
    Private Sub Trabalho(Of T As Form)(menu As String, tabela As String)
        Dim tela = Ui.Abrir(Of T)(menu)
        Try
            ' btNovo comes first so the save starts from an empty record.
            Clicar(tela, "btNovo")
            Preencher(tela)
            ' This snapshot of every box as typed is compared with the boxes after the search
            ' reloads the record.
            Dim antes = Textos(tela)
            Clicar(tela, "btSalvar")
            Assert.Equal({"Registro salvo com sucesso."}, Ui.Mensagens)
            Dim id = Ui.Valor("select id from bdgd." & tabela & " where cod_id = @p0", COD)
            ' Right after the save the id box holds the plain id, e.g. 42, while after the search
            ' it reads 00042; hence the two formats used here.
            Assert.Equal(CStr(id), Caixa(tela, "txtId").Text)

            Clicar(tela, "btNovo")
            Assert.Equal("", Caixa(tela, "txtId").Text)
            Assert.Equal(1, Ui.Pesquisar(COD, Sub() Clicar(tela, "btPesquisar")))
            Dim depois = Textos(tela)
            Assert.Equal(Format(id, "00000"), depois("txtId"))
            ' txtId is dropped because its format differs between the two snapshots.
            antes.Remove("txtId")
            ' Every other box must read back exactly as it was typed.
            Assert.Empty(antes.Where(Function(p) depois(p.Key) <> p.Value))
            Assert.Equal(New Date(2021, 3, 4), CType(Caixa(tela, "dtpDat_con"), DateTimePicker).Value)
            ' chkSistInteConj set and chkSistSsubtConj clear come from the Conjunto row (sist_inte
            ' 1, sist_subt 0), not from Preencher.
            Assert.True(Marcada(tela, "chkLiv")) : Assert.True(Marcada(tela, "chkSistInteConj"))
            Assert.False(Marcada(tela, "chkSistSsubtConj")) : Assert.False(Marcada(tela, "chkSemred"))

            Caixa(tela, "txtDescr").Text = "alterada"
            Clicar(tela, "btSalvar")
            ' Same id and code with the new description, plus a single row for the code, show that
            ' the second save was an update.
            Assert.Equal(1L, Ui.Valor("select count(*) from bdgd." & tabela & " where cod_id = @p0 and id = @p1 and descr = 'alterada'", COD, id))
            Assert.Equal(1L, Ui.Valor("select count(*) from bdgd." & tabela & " where cod_id = @p0", COD))

            ' Cleared so that the next assert sees only the delete confirmation.
            Ui.Mensagens.Clear()
            Clicar(tela, "btExcluir")
            Assert.Equal({"Deseja excluir o registro selecionado?"}, Ui.Mensagens)
            Assert.Equal(0L, Ui.Valor("select count(*) from bdgd." & tabela & " where id = @p0", id))
            ' After the delete the screen no longer shows an id.
            Assert.Equal("", Caixa(tela, "txtId").Text)
        Finally
            Ui.Fechar(tela)
        End Try
    End Sub

    <Fact>
    Public Sub Alta_tensao_grava_localiza_altera_e_exclui()
        Trabalho(Of frmCadastroUnidadeConsumidoraAltaTensao)("Unidade Consumidora de Alta Tensão", "ucat")
    End Sub

    <Fact>
    Public Sub Baixa_tensao_grava_localiza_altera_e_exclui()
        Trabalho(Of frmCadastroUnidadeConsumidoraBaixaTensao)("Unidade Consumidora de Baixa Tensão", "ucbt")
    End Sub

    <Fact>
    Public Sub Media_tensao_grava_localiza_altera_e_exclui()
        Trabalho(Of frmCadastroUnidadeConsumidoraMediaTensao)("Unidade Consumidora de Média Tensão", "ucmt")
    End Sub

    ''' <summary>
    ''' Menu captions and tables for the three loop tests. These tests open each screen as a plain
    ''' Form and reach its controls by name.
    ''' </summary>
    Private Shared ReadOnly Telas As (Menu As String, Tabela As String)() = {
        ("Unidade Consumidora de Alta Tensão", "ucat"), ("Unidade Consumidora de Baixa Tensão", "ucbt"), ("Unidade Consumidora de Média Tensão", "ucmt")}

    ''' <summary>Every Limpar empties what its lookup filled, its hidden id and the Conjunto flags.</summary>
    <Fact>
    Public Sub Cada_Limpar_esvazia_o_codigo_a_descricao_e_o_id_oculto()
        For Each t In Telas
            Dim tela = Ui.Abrir(Of Form)(t.Menu)
            Try
                ' Lookups only and no typing, so every filled box comes from a Localizar call.
                Localizar(tela)
                Dim preenchidas = Textos(tela).Where(Function(p) p.Value <> "").Select(Function(p) p.Key).ToList()
                ' The screen's message is the menu caption, which names the screen that failed.
                Assert.True(preenchidas.Count >= 20, t.Menu)
                ' Find with False looks only among the form's direct children. Only the buttons
                ' inside GroupBox1 whose names start with btLimpar are clicked.
                For Each b In tela.Controls.Find("GroupBox1", False)(0).Controls.OfType(Of Button).Where(Function(x) x.Name.StartsWith("btLimpar"))
                    b.PerformClick()
                Next
                Dim cheias = Textos(tela).Where(Function(p) p.Value <> "").Select(Function(p) p.Key)
                ' No box may keep any text once every Limpar has run.
                Assert.Empty(cheias)
                Assert.False(Marcada(tela, "chkSistInteConj"), t.Menu)
            Finally
                Ui.Fechar(tela)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Enter in each lookup's code box, and F3 there choosing it in the search, fill what its
    ''' Localizar fills; the number boxes refuse letters and the municipality a decimal comma.
    ''' </summary>
    <Fact>
    Public Sub Enter_e_F3_nas_caixas_de_codigo_localizam_e_as_caixas_numericas_recusam_letras()
        For Each t In Telas
            Dim tela = Ui.Abrir(Of Form)(t.Menu)
            Try
                Localizar(tela)
                Dim esperado = Textos(tela)
                ' "txtCod[Ii]d?*" matches names such as txtCodIdTfascon. It does not match
                ' txtCod_id, the record's own code, or txtCodigoCnae, which has g where d is
                ' needed; that is why txtCodigoCnae is added by name.
                Dim codigos = esperado.Where(Function(p) p.Value <> "" AndAlso (p.Key Like "txtCod[Ii]d?*" OrElse p.Key = "txtCodigoCnae")).ToList()
                Assert.True(codigos.Count >= 12, t.Menu)
                For Each k In {Keys.Enter, Keys.F3}
                    ' Form_Clear empties text and combo boxes, unchecks check boxes and sets dates
                    ' to today before each key is tried.
                    Mod_Head.Form_Clear(tela)
                    For Each p In codigos
                        Dim c = Caixa(tela, p.Key)
                        If k = Keys.Enter Then
                            c.Text = p.Value
                            ' On the Enter path the code is typed into its box and Enter is
                            ' pressed there.
                            Tecla(c, k)
                        Else
                            Assert.True(Ui.Pesquisar(p.Value, Sub() Tecla(c, k)) > 0, p.Key)
                        End If
                    Next
                    Dim lidas = Textos(tela)
                    ' Both keys must leave every box exactly as Localizar left it.
                    Assert.Empty(esperado.Where(Function(p) lidas(p.Key) <> p.Value))
                    ' Form_Clear unchecked this flag, so finding it set shows that the Conjunto
                    ' lookup set it again.
                    Assert.True(Marcada(tela, "chkSistInteConj"), t.Menu)
                Next

                ' These are the number boxes: names ending in an underscore and two digits (such
                ' as txtEne_01), plus three named ones. The municipality box is checked separately
                ' below.
                For Each c In Caixas(tela).Where(Function(x) x.Name Like "txt*_##" OrElse {"txtCar_inst", "txtDic", "txtFic"}.Contains(x.Name))
                    ' ChrW(0) is the value expected for a refused key. Letters and the period are
                    ' refused; digits and the comma are accepted.
                    Assert.Equal(ChrW(0), Digitar(c, "a"c))
                    Assert.Equal("5"c, Digitar(c, "5"c))
                    ' The box is emptied so the separators are tried on a blank box.
                    c.Text = ""
                    Assert.Equal(ChrW(0), Digitar(c, "."c))
                    Assert.Equal(","c, Digitar(c, ","c))
                Next
                ' The municipality box refuses the comma that the other number boxes accept.
                Assert.Equal(ChrW(0), Digitar(Caixa(tela, "txtMun"), ","c))
            Finally
                Ui.Fechar(tela)
            End Try
        Next
    End Sub

    ''' <summary>Save with the required boxes empty shows the list and writes nothing.</summary>
    <Fact>
    Public Sub Salvar_sem_os_campos_obrigatorios_avisa_e_nao_grava()
        For Each t In Telas
            Dim tela = Ui.Abrir(Of Form)(t.Menu)
            Try
                ' The row count before the failed save must equal the count after it.
                Dim antes = Ui.Valor("select count(*) from bdgd." & t.Tabela)
                    Clicar(tela, "btSalvar")
                ' Exactly one message is expected, and it starts with the required-fields notice.
                Assert.StartsWith("Preencha os campos obrigatórios", Ui.Mensagens.Single())
                Assert.Equal(antes, Ui.Valor("select count(*) from bdgd." & t.Tabela))
            Finally
                Ui.Fechar(tela)
            End Try
        Next
    End Sub
End Class
