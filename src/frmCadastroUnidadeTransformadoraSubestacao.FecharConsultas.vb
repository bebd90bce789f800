Imports Falcon_Sup

Partial Public Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits System.Windows.Forms.Form

#Region "Evento Click dos Botões de Pesquisa das Tabelas de Domínios"


    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        '# FECHAR FORMULÁRIO DE CADASTRO [UNIDADE TRANSFORMADORA DA SUBESTAÇÃO]
        Call Me.Close()

    End Sub

    Private Sub btLocalizaSubestacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSubestacao.Click

        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [sub]
        Call PesquisarSubestacao(Me, "LocalizarSubestacao", "")

    End Sub

    ''' <summary>
    ''' A Sub with no access modifier is Public in a class. This method is therefore as reachable as
    ''' the ones marked Public below, which the callback by name relies on.
    ''' </summary>
    Sub LocalizarSubestacao(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        ' A new recordset is created on each call, so rows from an earlier lookup never carry over
        ' into this one.
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [sub] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`sub` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [sub] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            ' Only the first matching row is read. When no row matches cod_id, the id and name are
            ' cleared and only the typed code remains. When the query does not succeed, nothing is
            ' written and the text boxes keep whatever they held before.
            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdSub.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdSub.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtNomSub.Text = Clas_Main.ValidarCampo(vRs.Fields("nom"), "")
            Else
                txtIdSub.Clear()
                txtNomSub.Clear()
            End If

        End If

    End Sub


    Private Sub btLocalizaBarramento1_Click(sender As Object, e As EventArgs) Handles btLocalizaBarramento1.Click

        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [bar]
        Call PesquisarBarramento(Me, "LocalizarBarramento1", "")

    End Sub

    ''' <summary>
    ''' Busbar lookups 1, 2 and 3 run the identical query on bar. Each has its own method name so
    ''' the search form's result lands in its own slot (txtIdBar_1, _2 or _3). Two buttons sharing
    ''' one name would fill the same slot.
    ''' </summary>
    Sub LocalizarBarramento1(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`bar` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"


        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdBar_1.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdBar_1.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                txtIdBar_1.Clear()
            End If

        End If

    End Sub

    Private Sub btLocalizaBarramento2_Click(sender As Object, e As EventArgs) Handles btLocalizaBarramento2.Click

        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [bar]
        Call PesquisarBarramento(Me, "LocalizarBarramento2", "")

    End Sub

    Sub LocalizarBarramento2(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`bar` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdBar_2.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdBar_2.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                txtIdBar_2.Clear()
            End If

        End If


    End Sub

    Private Sub btLocalizaBarramento3_Click(sender As Object, e As EventArgs) Handles btLocalizaBarramento3.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [bar]
        Call PesquisarBarramento(Me, "LocalizarBarramento3", "")
    End Sub

    Sub LocalizarBarramento3(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`bar` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [bar] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdBar_3.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdBar_3.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
            Else
                txtIdBar_3.Clear()
            End If

        End If

    End Sub


    Private Sub btLocalizaSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoAtivacao.Click

        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tsitati]
        Call PesquisarSituacaoAtivacao(Me, "LocalizarSituacaoAtivacao", "")

    End Sub

    Sub LocalizarSituacaoAtivacao(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tsitati] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tsitati` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"


        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tsitati] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTsitati.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTsitati.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtDescrTsitati.Text = Clas_Main.ValidarCampo(vRs.Fields("descr"), "")
            Else
                txtIdTsitati.Clear()
                txtDescrTsitati.Clear()
            End If

        End If

    End Sub


    Private Sub btLocalizaTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoUnidade.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tuni]
        Call PesquisarTipoUnidade(Me, "LocalizarTipoUnidade", "")
    End Sub

    Sub LocalizarTipoUnidade(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tuni] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tuni` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tuni] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then

                '# PREENCHER OS OBJETOS 
                txtIdTuni.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTuni.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtUnidadeTuni.Text = Clas_Main.ValidarCampo(vRs.Fields("unidade"), "")
                txtDescrTuni.Text = Clas_Main.ValidarCampo(vRs.Fields("descr"), "")

            Else
                txtIdTuni.Clear()
                txtUnidadeTuni.Clear()
                txtDescrTuni.Clear()
            End If

        End If


    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tpos]
        Call PesquisarPosse(Me, "LocalizarPosse", "")
    End Sub

    Sub LocalizarPosse(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tpos] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpos` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tpos] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTpos.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTpos.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtDescrTpos.Text = Clas_Main.ValidarCampo(vRs.Fields("descr"), "")
            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If

        End If

    End Sub

    Private Sub btLocalizaAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLocalizaAreaLocalizacao.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tare]
        Call PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")

    End Sub

    Sub LocalizarAreaLocalizacao(idCodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tare] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tare` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tare] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTare.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTare.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtDescrTare.Text = Clas_Main.ValidarCampo(vRs.Fields("descr"), "")
            Else
                txtIdTare.Clear()
                txtDescrTare.Clear()
            End If

        End If

    End Sub


    ''' <summary>
    ''' Unlike the other buttons, this one calls PesquisarConjunto1. The callback string must still
    ''' match LocalizarConjunto below.
    ''' </summary>
    Private Sub btLocalizaConjunto_Click(sender As Object, e As EventArgs) Handles btLocalizaConjunto.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [conj]
        Call PesquisarConjunto1(Me, "LocalizarConjunto", "")

    End Sub

    Public Sub LocalizarConjunto(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [conj] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`conj` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [conj] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdConj.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                ' Here cod_id goes through Set_String_MySql like id, while the substation, busbar
                ' and status lookups use ValidarCampo for it. Check which helper a field uses
                ' before copying a fill block.
                txtCodIdConj.Text = Clas_Main.Set_String_MySql(vRs.Fields("cod_id").Value, False)
                ' This reads Value.ToString directly instead of going through ValidarCampo. A NULL
                ' column arrives as DBNull, whose ToString is an empty string.
                txtNomConj.Text = vRs.Fields("nom").Value.ToString
                ' The field value is converted to Boolean implicitly, so sist_inte must hold a
                ' value that converts. A NULL arrives as DBNull, which does not convert and raises
                ' an exception here. The same applies to sist_subt on the next line.
                chkSistInteConj.Checked = vRs.Fields("sist_inte").Value
                chkSistSsubtConj.Checked = vRs.Fields("sist_subt").Value
            Else
                txtIdConj.Clear()
                txtNomConj.Clear()
                chkSistInteConj.Checked = False
                chkSistSsubtConj.Checked = False
            End If

        End If

    End Sub


    Private Sub btLocalizaTipoTransformador_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoTransformador.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [ttranf]
        Call PesquisarTipoTransformador(Me, "LocalizarTipoTransformador", "")

    End Sub

    Public Sub LocalizarTipoTransformador(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [ttranf] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`ttranf` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [ttranf] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then

                '# PREENCHER OS OBJETOS 
                txtIdTtranf.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTtranf.Text = Clas_Main.Set_String_MySql(vRs.Fields("cod_id").Value, False)
                txtDescrTtranf.Text = vRs.Fields("descr").Value.ToString

            Else
                txtIdTtranf.Clear()
                txtDescrTtranf.Clear()
            End If

        End If

    End Sub


    Private Sub btLocalizaNivelAlocacaoPerdas_Click(sender As Object, e As EventArgs) Handles btLocalizaNivelAlocacaoPerdas.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [talcprd]
        Call PesquisarNivelAlocacaoPerdas(Me, "LocalizarNivelAlocacaoPerdas", "")

    End Sub

    Public Sub LocalizarNivelAlocacaoPerdas(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [talcprd] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`talcprd` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"


        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [talcprd] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTalcprd.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTalcprd.Text = Clas_Main.Set_String_MySql(vRs.Fields("cod_id").Value, False)
                txtDescrTalcprd.Text = vRs.Fields("descr").Value.ToString
            Else
                txtIdTalcprd.Clear()
                txtDescrTalcprd.Clear()
            End If

        End If

    End Sub


    Private Sub btLocalizaFasesConexao_p_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_p.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tfascon]
        Call PesquisarFasesConexao(Me, "LocalizarFasesConexao_p", "")

    End Sub

    ''' <summary>
    ''' The _p, _s and _t variants query the same tfascon table. They differ only in which tab's
    ''' text boxes receive id, cod_id, quant_fios and fases.
    ''' </summary>
    Public Sub LocalizarFasesConexao_p(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tfascon] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"


        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tfascon] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            ' The quant_fios and fases boxes are overwritten when a row is found and cleared, with
            ' the id, when none is. A failed query leaves the previous phase selection on this tab.
            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTfascon_p.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtQuantFiosTfascon_p.Text = Clas_Main.ValidarCampo(vRs.Fields("quant_fios"), "")
                txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(vRs.Fields("fases"), "")
            Else
                txtIdTfascon_p.Clear()
                txtQuantFiosTfascon_p.Clear()
                txtFasesTfascon_p.Clear()
            End If

        End If

    End Sub

    Private Sub btLocalizaFasesConexao_s_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_s.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tfascon]
        Call PesquisarFasesConexao(Me, "LocalizarFasesConexao_s", "")
    End Sub

    Public Sub LocalizarFasesConexao_s(idcodigo As String)

        '# DECLARAR VARIÁVEIS
        Dim vSQL As String = ""
        Dim vRs As New ADODB.Recordset

        '# QUERY DE PESQUISAR A TABELA [tfascon] NO BANCO DE DADOS
        vSQL = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"


        '# SE DER CERTO A QUERY DE PESQUISAR A TABELA [tfascon] NO BANCO DE DADOS, POSSA PREENCHER OS OBJETOS:
        If Clas_MySQL.Query_Consult(vSQL, vRs, True, True) = True Then

            If vRs.RecordCount > 0 Then
                '# PREENCHER OS OBJETOS 
                txtIdTfascon_s.Text = Clas_Main.Set_String_MySql(vRs.Fields("id").Value, False)
                txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(vRs.Fields("cod_id"), "")
                txtQuantFiosTfascon_s.Text = Clas_Main.ValidarCampo(vRs.Fields("quant_fios"), "")
                txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(vRs.Fields("fases"), "")
            Else
                txtIdTfascon_s.Clear()
                txtQuantFiosTfascon_s.Clear()
                txtFasesTfascon_s.Clear()
            End If

        End If

    End Sub

    Private Sub btLocalizaFasesConexao_t_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao_t.Click
        '# INICIALIZAR FORMULÁRIO DE PESQUISA DA TABELA [tfascon]
        Call PesquisarFasesConexao(Me, "LocalizarFasesConexao_t", "")

    End Sub

#End Region

End Class
