' Maintains one segment record of the distribution-system table chosen at construction ("ssdbt",
' "ssdmt" or "ssdat") in the database named by Integracao.BD_Bdgd. A record is loaded by
' Localizar, which the table search calls back by name. Each lookup group has its own Localizar
' method, reached from the group's search button, from F3 in its id box, or from Enter on a typed
' id. Each lookup copies the referenced id, zero-padded, plus its code and often a description
' into the group's boxes, so the saved row carries these copied values. txtId is the shared state:
' empty makes Salvar insert; filled makes Salvar update that id and lets Excluir delete it.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head

Partial Public Class frmCadastroSegmentoSistemaDistribuicaoBaixaTensao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Table name given to the constructor. Localizar puts it unquoted into its FROM clause, Salvar
    ''' and Excluir wrap it in backticks, and btPesquisar_Click uses it to pick the search. A value
    ''' other than the three handled ones leaves the title placeholder in place and makes the main
    ''' search button do nothing.
    ''' </summary>
    Dim tabela As String = ""

    ''' <summary>
    ''' Builds the designer controls first, because the title text edited below exists only after
    ''' InitializeComponent. Then it stores the table and replaces the "[tensao]" placeholder with
    ''' the voltage word for that table.
    ''' </summary>
    Public Sub New(ByVal pTabela As String)
        Me.InitializeComponent()
        tabela = pTabela
        Select Case tabela
            Case "ssdbt"
                Me.Text = Replace(Me.Text, "[tensao]", "Baixa")
                ' Reads Me.Text after the line above has already substituted it, so the group box
                ' receives the finished form title.
                Me.GroupBox1.Text = Replace(Me.Text, "[tensao]", "Baixa")
            Case "ssdmt"
                Me.Text = Replace(Me.Text, "[tensao]", "Média")
                Me.GroupBox1.Text = Replace(Me.Text, "[tensao]", "Média")
            Case "ssdat"
                Me.Text = Replace(Me.Text, "[tensao]", "Alta")
                Me.GroupBox1.Text = Replace(Me.Text, "[tensao]", "Alta")
        End Select
    End Sub

    ''' <summary>
    ''' Starts a new record by clearing the form through Form_Clear. The cursor goes to the
    ''' identifier code, the first field btSalvar_Click checks.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        'Foca no controle
        txtCod_id.Select()
    End Sub

    ''' <summary>
    ''' Checks the required fields in the order of this chain and stops at the first empty one,
    ''' showing that field's message and focusing it. Salvar runs only when every check passes.
    ''' Typed text fields are compared after Trim, so blanks alone count as empty, while the lookup
    ''' id boxes are compared as they are. The description and the two odi boxes are not checked, so
    ''' they may be saved empty.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSalvar.Click
        If Trim(txtCod_id.Text) = "" Then
            MsgBox("O campo ""Código Identificador"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtCod_id.Select()
        ElseIf Trim(txtDist.Text) = "" Then
            MsgBox("O campo ""Código da Distribuidora"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtDist.Select()
        ElseIf Trim(txtComp.Text) = "" Then
            MsgBox("O campo ""Comp. Segmento de Rede (m)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtComp.Select()
        ElseIf txtId_ponnot_1.Text = "" Then
            MsgBox("O campo ""Ponto Notável Conectado 1"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_ponnot_1.Select()
        ElseIf txtId_ponnot_2.Text = "" Then
            MsgBox("O campo ""Ponto Notável Conectado 2"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_ponnot_2.Select()
        ElseIf txtId_untrd.Text = "" Then
            MsgBox("O campo ""Transformador de Distribuição"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_untrd.Select()
        ElseIf txtId_ctmt.Text = "" Then
            MsgBox("O campo ""Circuito de Média Tensão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_ctmt.Select()
        ElseIf txtId_untrs.Text = "" Then
            MsgBox("O campo ""Transformador de Subestação"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_untrs.Select()
        ElseIf txtId_sub.Text = "" Then
            MsgBox("O campo ""Subestação"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_sub.Select()
        ElseIf txtId_conj.Text = "" Then
            MsgBox("O campo ""Conjunto"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_conj.Select()
        ElseIf txtId_tare.Text = "" Then
            MsgBox("O campo ""Área de Localização"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tare.Select()
        ElseIf txtId_tfascon.Text = "" Then
            MsgBox("O campo ""Fases de Conexão"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tfascon.Select()
        ElseIf Trim(txtPac_1.Text) = "" Then
            MsgBox("O campo ""Ponto Acopl. Comum Elétr. 1"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtPac_1.Select()
        ElseIf Trim(txtPac_2.Text) = "" Then
            MsgBox("O campo ""Ponto Acopl. Comum Elétr. 2"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtPac_2.Select()
        ElseIf txtId_segcon.Text = "" Then
            MsgBox("O campo ""Tipo de Segmento Condutor"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_segcon.Select()
        ElseIf txtId_tpos.Text = "" Then
            MsgBox("O campo ""Propriedade (Posse)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tpos.Select()
        ElseIf Trim(txtTi_fas.Text) = "" Then
            MsgBox("O campo ""TI Fase"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtTi_fas.Select()
        ElseIf txtId_tsitcont_fas.Text = "" Then
            MsgBox("O campo ""Sit. Contábil do Ativo (Fase)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsitcont_fas.Select()
        ElseIf Trim(txtTi_neu.Text) = "" Then
            MsgBox("O campo ""TI Neutro"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtTi_neu.Select()
        ElseIf txtId_tsitcont_neu.Text = "" Then
            MsgBox("O campo ""Sit. Contábil do Ativo (Neutro)"" precisa ser preenchido!", MsgBoxStyle.Exclamation)
            txtId_tsitcont_neu.Select()
        Else
            Salvar()
        End If
    End Sub

    Private Sub btExcluir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub

    ''' <summary>
    ''' Opens the table search that matches tabela and passes "Localizar" as the callback name, so
    ''' the chosen row is loaded by Localizar below.
    ''' </summary>
    Private Sub btPesquisar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisar.Click
        Select Case tabela
            Case "ssdbt"
                PesquisarSSDBT(Me, "Localizar", "")
            Case "ssdmt"
                PesquisarSSDMT(Me, "Localizar", "")
            Case "ssdat"
                PesquisarSSDAT(Me, "Localizar", "")
        End Select
    End Sub

    Private Sub btFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the row whose id is pId from the current table into the same set of boxes Salvar
    ''' writes back. This lets a record be opened, edited and saved column for column. The form is
    ''' cleared through Form_Clear before the query runs.
    ''' </summary>
    Sub Localizar(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        Form_Clear(Me)

        ' All columns are selected and each is then read by name. A name used below that the table
        ' lacks would fail when its field is read.
        sql = "SELECT * "
        sql += "FROM " & Integracao.BD_Bdgd & "." & tabela & " "
        ' pId is an Integer, so the concatenated text is only digits and possibly a minus sign.
        sql += "WHERE `id` = " & pId & " "

        ' When Query_Consult returns False, this method shows nothing. Only a successful query
        ' with no rows gets the not-found message.
        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                ' Ids are shown padded to five digits: 42 becomes "00042". Longer ids such as
                ' 123456 keep all their digits. Salvar's Val turns "00042" back into 42.
                txtId.Text = Format(pId, "00000")
                txtCod_id.Text = rs.Fields("cod_id").Value.ToString
                txtId_ponnot_1.Text = Format(rs.Fields("id_ponnot_1").Value, "00000")
                txtPn_con_1.Text = rs.Fields("pn_con_1").Value.ToString
                txtId_ponnot_2.Text = Format(rs.Fields("id_ponnot_2").Value, "00000")
                txtPn_con_2.Text = rs.Fields("pn_con_2").Value.ToString
                txtId_untrd.Text = Format(rs.Fields("id_untrd").Value, "00000")
                txtUni_tr_d.Text = rs.Fields("uni_tr_d").Value.ToString
                txtId_ctmt.Text = Format(rs.Fields("id_ctmt").Value, "00000")
                txtCtmt.Text = rs.Fields("ctmt").Value.ToString
                txtDs_ctmt.Text = rs.Fields("ds_ctmt").Value.ToString
                txtId_untrs.Text = Format(rs.Fields("id_untrs").Value, "00000")
                txtUni_tr_s.Text = rs.Fields("uni_tr_s").Value.ToString
                txtId_sub.Text = Format(rs.Fields("id_sub").Value, "00000")
                txtSub.Text = rs.Fields("sub").Value.ToString
                txtDs_sub.Text = rs.Fields("ds_sub").Value.ToString
                txtId_conj.Text = Format(rs.Fields("id_conj").Value, "00000")
                txtConj.Text = rs.Fields("conj").Value.ToString
                txtDs_conj.Text = rs.Fields("ds_conj").Value.ToString
                txtId_tare.Text = Format(rs.Fields("id_tare").Value, "00000")
                txtAre_loc.Text = rs.Fields("are_loc").Value.ToString
                txtDs_tare.Text = rs.Fields("ds_tare").Value.ToString
                txtId_tfascon.Text = Format(rs.Fields("id_tfascon").Value, "00000")
                txtFas_con.Text = rs.Fields("fas_con").Value.ToString
                ' These two fields are assigned without ToString, so the field value is converted
                ' by Visual Basic's implicit rules.
                txtQuant_fios_tfascon.Text = rs.Fields("quant_fios_tfascon").Value
                txtFases_tfascon.Text = rs.Fields("fases_tfascon").Value
                txtDist.Text = rs.Fields("dist").Value.ToString
                txtPac_1.Text = rs.Fields("pac_1").Value.ToString
                txtPac_2.Text = rs.Fields("pac_2").Value.ToString
                txtId_segcon.Text = Format(rs.Fields("id_segcon").Value, "00000")
                txtTip_cnd.Text = rs.Fields("tip_cnd").Value.ToString
                txtId_tpos.Text = Format(rs.Fields("id_tpos").Value, "00000")
                txtPos.Text = rs.Fields("pos").Value.ToString
                txtDs_tpos.Text = rs.Fields("ds_tpos").Value.ToString
                txtOdi_fas.Text = rs.Fields("odi_fas").Value.ToString
                txtTi_fas.Text = rs.Fields("ti_fas").Value.ToString
                txtId_tsitcont_fas.Text = Format(rs.Fields("id_tsitcont_fas").Value, "00000")
                txtSitcont_fas.Text = rs.Fields("sitcont_fas").Value.ToString
                txtDs_tsitcont_fas.Text = rs.Fields("ds_tsitcont_fas").Value.ToString
                txtOdi_neu.Text = rs.Fields("odi_neu").Value.ToString
                txtTi_neu.Text = rs.Fields("ti_neu").Value.ToString
                txtId_tsitcont_neu.Text = Format(rs.Fields("id_tsitcont_neu").Value, "00000")
                txtSitcont_neu.Text = rs.Fields("sitcont_neu").Value.ToString
                txtDs_tsitcont_neu.Text = rs.Fields("ds_tsitcont_neu").Value.ToString
                ' comp is shown as stored, and Salvar passes it through Numero on the way back.
                txtComp.Text = rs.Fields("comp").Value.ToString
                txtDescr.Text = rs.Fields("descr").Value.ToString
            Else
                MsgBox("Registro não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus and selection go to the identifier code whatever the outcome, so the user can type
        ' over it at once.
        txtCod_id.Select()
        txtCod_id.SelectAll()
    End Sub

    ''' <summary>
    ''' The search and the F3/Enter handler reach lookups by name and pass only the id. These
    ''' one-argument public entry points therefore fix which of the two connected-point groups
    ''' LocalizarPONNOT fills.
    ''' </summary>
    Sub LocalizarPONNOT1(ByVal pIdPONNOT As Integer)
        LocalizarPONNOT(1, pIdPONNOT)
    End Sub

    Sub LocalizarPONNOT2(ByVal pIdPONNOT As Integer)
        LocalizarPONNOT(2, pIdPONNOT)
    End Sub

    ''' <summary>
    ''' Shared by both connected-point groups. pIndex 1 fills txtId_ponnot_1 and txtPn_con_1, and
    ''' any other value fills the second pair. The target pair is cleared before querying, so an id
    ''' that is not found leaves it empty and btSalvar_Click will then stop on that group.
    ''' </summary>
    Private Sub LocalizarPONNOT(ByVal pIndex As Integer, ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        If pIndex = 1 Then
            txtId_ponnot_1.Clear()
            txtPn_con_1.Clear()
        Else
            txtId_ponnot_2.Clear()
            txtPn_con_2.Clear()
        End If

        ' Only the point's code is read from `ponnot`. It is stored on the segment as pn_con_1 or
        ' pn_con_2.
        sql = "SELECT `cod_id` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`ponnot` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                If pIndex = 1 Then
                    txtId_ponnot_1.Text = Format(pId, "00000")
                    txtPn_con_1.Text = rs.Fields("cod_id").Value.ToString
                Else
                    txtId_ponnot_2.Text = Format(pId, "00000")
                    txtPn_con_2.Text = rs.Fields("cod_id").Value.ToString
                End If
            Else
                MsgBox("Ponto Notável não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        ' Focus returns to the id box of the same group that was filled, with its text selected.
        If pIndex = 1 Then
            txtId_ponnot_1.Select()
            txtId_ponnot_1.SelectAll()
        Else
            txtId_ponnot_2.Select()
            txtId_ponnot_2.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Follows the pattern every lookup here shares: clear the group, query by id, then fill the
    ''' padded id and code or warn. Finally it focuses the id box with its text selected, so the
    ''' user can press Enter or F3 again.
    ''' </summary>
    Sub LocalizarUNTRD(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_untrd.Clear()
        txtUni_tr_d.Clear()

        sql = "SELECT `cod_id` "
        ' The transformer code is stored on the segment as uni_tr_d. The substation transformer
        ' below uses uni_tr_s.
        sql += "FROM " & Integracao.BD_Bdgd & ".`untrd` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_untrd.Text = Format(pId, "00000")
                txtUni_tr_d.Text = rs.Fields("cod_id").Value.ToString
            Else
                MsgBox("Transformador de Distribuição não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_untrd.Select()
        txtId_untrd.SelectAll()
    End Sub

    Sub LocalizarCTMT(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_ctmt.Clear()
        txtCtmt.Clear()
        txtDs_ctmt.Clear()

        ' Besides the code it reads `nom`, the circuit name, into the description box. The
        ' substation and set lookups below do the same.
        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`ctmt` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_ctmt.Text = Format(pId, "00000")
                txtCtmt.Text = rs.Fields("cod_id").Value.ToString
                txtDs_ctmt.Text = rs.Fields("nom").Value.ToString
            Else
                MsgBox("Circuito de Média Tensão não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_ctmt.Select()
        txtId_ctmt.SelectAll()
    End Sub

    Sub LocalizarUNTRS(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_untrs.Clear()
        txtUni_tr_s.Clear()

        sql = "SELECT `cod_id` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`untrs` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_untrs.Text = Format(pId, "00000")
                txtUni_tr_s.Text = rs.Fields("cod_id").Value.ToString
            Else
                MsgBox("Transformador de Subestação não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_untrs.Select()
        txtId_untrs.SelectAll()
    End Sub

    Sub LocalizarSUB(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_sub.Clear()
        txtSub.Clear()
        txtDs_sub.Clear()

        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`sub` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_sub.Text = Format(pId, "00000")
                txtSub.Text = rs.Fields("cod_id").Value.ToString
                txtDs_sub.Text = rs.Fields("nom").Value.ToString
            Else
                MsgBox("Subestação não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_sub.Select()
        txtId_sub.SelectAll()
    End Sub

    Sub LocalizarCONJ(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_conj.Clear()
        txtConj.Clear()
        txtDs_conj.Clear()

        sql = "SELECT `cod_id`, `nom` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`conj` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_conj.Text = Format(pId, "00000")
                txtConj.Text = rs.Fields("cod_id").Value.ToString
                txtDs_conj.Text = rs.Fields("nom").Value.ToString
            Else
                MsgBox("Conjunto não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_conj.Select()
        txtId_conj.SelectAll()
    End Sub

    Sub LocalizarTARE(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_tare.Clear()
        txtAre_loc.Clear()
        txtDs_tare.Clear()

        ' The network-element lookups above read Integracao.BD_Bdgd. The area comes from
        ' Integracao.BD_Dda_Nss instead, and its description column is `descr`.
        sql = "SELECT `cod_id`, `descr` "
        sql += "FROM " & Integracao.BD_Dda_Nss & ".`tare` "
        sql += "WHERE `id` = " & pId & " "

        If Query_Consult(sql, rs, True, True) Then
            If rs.RecordCount > 0 Then
                txtId_tare.Text = Format(pId, "00000")
                txtAre_loc.Text = rs.Fields("cod_id").Value.ToString
                txtDs_tare.Text = rs.Fields("descr").Value.ToString
            Else
                MsgBox("Área não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tare.Select()
        txtId_tare.SelectAll()
    End Sub

    ''' <summary>
    ''' Phase-connection lookup, also from Integracao.BD_Dda_Nss. Besides the code it copies the
    ''' wire count and the phases, so this group has four boxes.
    ''' </summary>
    Sub LocalizarTFASCON(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_tfascon.Clear()
        txtFas_con.Clear()
        txtQuant_fios_tfascon.Clear()
        txtFases_tfascon.Clear()

        sql = "SELECT `cod_id`, `quant_fios`, `fases` "
        sql += "FROM " & Integracao.BD_Dda_Nss & ".`tfascon` "
        ' The id travels as the named parameter @id in the dictionary given to Query_Consult,
        ' instead of being joined into the SQL text.
        sql += "WHERE `id` = @id "

        If Query_Consult(sql, rs, True, True, New Dictionary(Of String, Object) From {{"id", pId}}) Then
            If rs.RecordCount > 0 Then
                txtId_tfascon.Text = Format(pId, "00000")
                txtFas_con.Text = rs.Fields("cod_id").Value.ToString
                ' quant_fios and fases are stored on the segment under the suffixed names
                ' quant_fios_tfascon and fases_tfascon. Salvar passes both through Numero.
                txtQuant_fios_tfascon.Text = rs.Fields("quant_fios").Value.ToString
                txtFases_tfascon.Text = rs.Fields("fases").Value.ToString
            Else
                MsgBox("Fase de Conexão não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tfascon.Select()
        txtId_tfascon.SelectAll()
    End Sub

    ''' <summary>
    ''' Segment-conductor lookup. Its code (from `segcon` in the Bdgd database) is kept as tip_cnd.
    ''' </summary>
    Sub LocalizarSEGCON(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_segcon.Clear()
        txtTip_cnd.Clear()

        sql = "SELECT `cod_id` "
        sql += "FROM " & Integracao.BD_Bdgd & ".`segcon` "
        sql += "WHERE `id` = @id "

        If Query_Consult(sql, rs, True, True, New Dictionary(Of String, Object) From {{"id", pId}}) Then
            If rs.RecordCount > 0 Then
                txtId_segcon.Text = Format(pId, "00000")
                ' Only the code is kept; this group has no description box.
                txtTip_cnd.Text = rs.Fields("cod_id").Value.ToString
            Else
                MsgBox("Segmento Condutor não encontrado!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_segcon.Select()
        txtId_segcon.SelectAll()
    End Sub

    ''' <summary>
    ''' Ownership lookup, from `tpos` in Integracao.BD_Dda_Nss.
    ''' </summary>
    Sub LocalizarTPOS(ByVal pId As Integer)
        Dim sql As String = ""
        Dim rs As New Recordset

        txtId_tpos.Clear()
        txtPos.Clear()
        txtDs_tpos.Clear()

        sql = "SELECT `cod_id`, `descr` "
        sql += "FROM " & Integracao.BD_Dda_Nss & ".`tpos` "
        sql += "WHERE `id` = @id "

        If Query_Consult(sql, rs, True, True, New Dictionary(Of String, Object) From {{"id", pId}}) Then
            If rs.RecordCount > 0 Then
                txtId_tpos.Text = Format(pId, "00000")
                txtPos.Text = rs.Fields("cod_id").Value.ToString
                txtDs_tpos.Text = rs.Fields("descr").Value.ToString
            Else
                MsgBox("Posse não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        txtId_tpos.Select()
        txtId_tpos.SelectAll()
    End Sub

    ''' <summary>
    ''' Phase and neutral share LocalizarTSITCONT. These wrappers only choose the three boxes to
    ''' fill and give the one-id signature that the search and CallByName need.
    ''' </summary>
    Sub LocalizarTSITCONT_FAS(ByVal pId As Integer)
        LocalizarTSITCONT(pId, txtId_tsitcont_fas, txtSitcont_fas, txtDs_tsitcont_fas)
    End Sub

    Sub LocalizarTSITCONT_NEU(ByVal pId As Integer)
        LocalizarTSITCONT(pId, txtId_tsitcont_neu, txtSitcont_neu, txtDs_tsitcont_neu)
    End Sub

    ''' <summary>
    ''' Accounting-status lookup, from `tsitcont` in Integracao.BD_Dda_Nss, into the phase's or the
    ''' neutral's three boxes.
    ''' </summary>
    Private Sub LocalizarTSITCONT(ByVal pId As Integer, ByVal pId_tsitcont As TextBox, ByVal pSitcont As TextBox, ByVal pDs_tsitcont As TextBox)
        ' Works on whichever boxes it is handed, so the warning and the final focus go to the
        ' phase or neutral group that asked.
        Dim sql As String = ""
        Dim rs As New Recordset

        pId_tsitcont.Clear()
        pSitcont.Clear()
        pDs_tsitcont.Clear()

        sql = "SELECT `cod_id`, `descr` "
        sql += "FROM " & Integracao.BD_Dda_Nss & ".`tsitcont` "
        sql += "WHERE `id` = @id "

        If Query_Consult(sql, rs, True, True, New Dictionary(Of String, Object) From {{"id", pId}}) Then
            If rs.RecordCount > 0 Then
                pId_tsitcont.Text = Format(pId, "00000")
                pSitcont.Text = rs.Fields("cod_id").Value.ToString
                pDs_tsitcont.Text = rs.Fields("descr").Value.ToString
            Else
                MsgBox("Situação Contábil não encontrada!", MsgBoxStyle.Exclamation)
            End If
        End If

        pId_tsitcont.Select()
        pId_tsitcont.SelectAll()
    End Sub

    ''' <summary>
    ''' Writes every column Localizar reads: an insert when txtId is empty, otherwise an update of
    ''' that id. btSalvar_Click has already refused empty required fields.
    ''' </summary>
    Private Sub Salvar()
        Dim sql As String = ""
        ' An empty txtId selects INSERT. A filled one selects UPDATE of that id; it is set by
        ' Localizar or by an earlier successful insert.
        Dim novo As Boolean = (txtId.Text = "")

        If novo Then
            ' Both statements use MySQL's SET assignment list, so one list of column assignments
            ' serves insert and update alike.
            sql = "INSERT INTO " & Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        Else
            sql = "UPDATE " & Integracao.BD_Bdgd & ".`" & tabela & "` SET "
        End If

        ' Ids go in as numbers (Val drops the padding: "00042" is 42); texts as typed.
        Dim valores As New Dictionary(Of String, Object) From {
            {"cod_id", txtCod_id.Text},
            {"id_ponnot_1", Val(txtId_ponnot_1.Text)},
            {"pn_con_1", txtPn_con_1.Text},
            {"id_ponnot_2", Val(txtId_ponnot_2.Text)},
            {"pn_con_2", txtPn_con_2.Text},
            {"id_untrd", Val(txtId_untrd.Text)},
            {"uni_tr_d", txtUni_tr_d.Text},
            {"id_ctmt", Val(txtId_ctmt.Text)},
            {"ctmt", txtCtmt.Text},
            {"ds_ctmt", txtDs_ctmt.Text},
            {"id_untrs", Val(txtId_untrs.Text)},
            {"uni_tr_s", txtUni_tr_s.Text},
            {"id_sub", Val(txtId_sub.Text)},
            {"sub", txtSub.Text},
            {"ds_sub", txtDs_sub.Text},
            {"id_conj", Val(txtId_conj.Text)},
            {"conj", txtConj.Text},
            {"ds_conj", txtDs_conj.Text},
            {"id_tare", Val(txtId_tare.Text)},
            {"are_loc", txtAre_loc.Text},
            {"ds_tare", txtDs_tare.Text},
            {"id_tfascon", Val(txtId_tfascon.Text)},
            {"fas_con", txtFas_con.Text},
            {"quant_fios_tfascon", Numero(txtQuant_fios_tfascon.Text)},
            {"fases_tfascon", Numero(txtFases_tfascon.Text)},
            {"dist", txtDist.Text},
            {"pac_1", txtPac_1.Text},
            {"pac_2", txtPac_2.Text},
            {"id_segcon", Val(txtId_segcon.Text)},
            {"tip_cnd", txtTip_cnd.Text},
            {"id_tpos", Val(txtId_tpos.Text)},
            {"pos", txtPos.Text},
            {"ds_tpos", txtDs_tpos.Text},
            {"odi_fas", txtOdi_fas.Text},
            {"ti_fas", txtTi_fas.Text},
            {"id_tsitcont_fas", Val(txtId_tsitcont_fas.Text)},
            {"sitcont_fas", txtSitcont_fas.Text},
            {"ds_tsitcont_fas", txtDs_tsitcont_fas.Text},
            {"odi_neu", txtOdi_neu.Text},
            {"ti_neu", txtTi_neu.Text},
            {"id_tsitcont_neu", Val(txtId_tsitcont_neu.Text)},
            {"sitcont_neu", txtSitcont_neu.Text},
            {"ds_tsitcont_neu", txtDs_tsitcont_neu.Text},
            {"comp", Numero(txtComp.Text)},
            {"descr", txtDescr.Text}}
        ' valores is used twice: ListaSet builds the assignment text from it, and Execute receives
        ' it as the parameter values. Val of an empty box would give 0, but validation has already
        ' stopped that for the required id boxes.
        sql += ListaSet(valores) & " "

        ' "id" is added only after ListaSet has run, so it serves the WHERE parameter alone.
        ' Adding it earlier would also hand it to ListaSet.
        If Not novo Then
            sql += "WHERE `id` = @id "
            valores.Add("id", Val(txtId.Text))
        End If

        ' A failed statement leaves txtId as it was, so the next save tries the same again.
        If Execute(sql, True, True, 0, valores) Then
            If novo Then
                ' Reads back the new id for this table and shows it padded; 1207 becomes "01207".
                ' txtId is now filled, so saving again updates this row instead of inserting
                ' another.
                txtId.Text = Format(Get_Last_Insert_ID(tabela, ""), "00000")
            End If
            MsgBox("Registro salvo com sucesso.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Asks, then deletes the loaded record by id and clears the form. Does nothing with no record
    ''' loaded.
    ''' </summary>
    Private Sub Excluir()
        ' A non-empty txtId is the loaded-record test, the reverse of Salvar's novo check.
        If txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Val reduces the padded id to its number for @id. The form is cleared and
                ' refocused after this call whatever Execute returns.
                Execute("DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = @id", True, True, 0, New Dictionary(Of String, Object) From {{"id", Val(txtId.Text)}})
                Form_Clear(Me)
                txtCod_id.Select()
            End If
        End If
    End Sub

    ' Each group's button opens its search, which hands the chosen id to the named callback.
    Private Sub btPesquisarPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarPONNOT1.Click
        ' Both connected-point searches use PesquisarPONNOT. Only the callback name decides which
        ' group receives the chosen id.
        PesquisarPONNOT(Me, "LocalizarPONNOT1", "")
    End Sub

    Private Sub btPesquisarPONNOT2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarPONNOT2.Click
        PesquisarPONNOT(Me, "LocalizarPONNOT2", "")
    End Sub

    Private Sub btPesquisarUNTRD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarUNTRD.Click
        PesquisarUNTRD(Me, "LocalizarUNTRD", "")
    End Sub

    Private Sub btPesquisarCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCTMT.Click
        PesquisarCTMT(Me, "LocalizarCTMT", "")
    End Sub

    Private Sub btPesquisarUNTRS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarUNTRS.Click
        PesquisarUNTRS(Me, "LocalizarUNTRS", "")
    End Sub

    Private Sub btPesquisarSUB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarSUB.Click
        PesquisarSUB(Me, "LocalizarSUB", "")
    End Sub

    Private Sub btPesquisarCONJ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarCONJ.Click
        PesquisarCONJ(Me, "LocalizarCONJ", "")
    End Sub

    Private Sub btPesquisarTARE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTARE.Click
        PesquisarTARE(Me, "LocalizarTARE", "")
    End Sub

    Private Sub btPesquisarTFASCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTFASCON.Click
        PesquisarTFASCON(Me, "LocalizarTFASCON", "")
    End Sub

    Private Sub btPesquisarSEGCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarSEGCON.Click
        PesquisarSEGCON(Me, "LocalizarSEGCON", "")
    End Sub

    Private Sub btPesquisarTPOS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTPOS.Click
        PesquisarTPOS(Me, "LocalizarTPOS", "")
    End Sub

    Private Sub btPesquisarTSITCONT_FAS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTSITCONT_FAS.Click
        ' Phase and neutral statuses both use the generic search on table "tsitcont". The callback
        ' name chooses the group.
        Pesquisar_DDA_Tabela_Padrao_1(Me, "LocalizarTSITCONT_FAS", "tsitcont")
    End Sub

    Private Sub btPesquisarTSITCONT_NEU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btPesquisarTSITCONT_NEU.Click
        Pesquisar_DDA_Tabela_Padrao_1(Me, "LocalizarTSITCONT_NEU", "tsitcont")
    End Sub

    ' Each Limpar button empties its group's boxes and puts the cursor in the group's id box.
    Private Sub btLimparPONNOT1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparPONNOT1.Click
        txtId_ponnot_1.Clear()
        txtPn_con_1.Clear()
        txtId_ponnot_1.Select()
    End Sub

    Private Sub btLimparPONNOT2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparPONNOT2.Click
        txtId_ponnot_2.Clear()
        txtPn_con_2.Clear()
        txtId_ponnot_2.Select()
    End Sub

    Private Sub btLimparUNTRD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparUNTRD.Click
        txtId_untrd.Clear()
        txtUni_tr_d.Clear()
        txtId_untrd.Select()
    End Sub

    Private Sub btLimparCTMT_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCTMT.Click
        txtId_ctmt.Clear()
        txtCtmt.Clear()
        txtDs_ctmt.Clear()
        txtId_ctmt.Select()
    End Sub

    Private Sub btLimparUNTRS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparUNTRS.Click
        txtId_untrs.Clear()
        txtUni_tr_s.Clear()
        txtId_untrs.Select()
    End Sub

    Private Sub btLimparSUB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparSUB.Click
        txtId_sub.Clear()
        txtSub.Clear()
        txtDs_sub.Clear()
        txtId_sub.Select()
    End Sub

    Private Sub btLimparCONJ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparCONJ.Click
        txtId_conj.Clear()
        txtConj.Clear()
        txtDs_conj.Clear()
        txtId_conj.Select()
    End Sub

    Private Sub btLimparTARE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTARE.Click
        txtId_tare.Clear()
        txtAre_loc.Clear()
        txtDs_tare.Clear()
        txtId_tare.Select()
    End Sub

    Private Sub btLimparTFASCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTFASCON.Click
        txtId_tfascon.Clear()
        txtFas_con.Clear()
        txtQuant_fios_tfascon.Clear()
        txtFases_tfascon.Clear()
        txtId_tfascon.Select()
    End Sub

    Private Sub btLimparSEGCON_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparSEGCON.Click
        txtId_segcon.Clear()
        txtTip_cnd.Clear()
        txtId_segcon.Select()
    End Sub

    Private Sub btLimparTPOS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTPOS.Click
        txtId_tpos.Clear()
        txtPos.Clear()
        txtDs_tpos.Clear()
        txtId_tpos.Select()
    End Sub

    Private Sub btLimparTSITCONT_FAS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTSITCONT_FAS.Click
        txtId_tsitcont_fas.Clear()
        txtSitcont_fas.Clear()
        txtDs_tsitcont_fas.Clear()
        txtId_tsitcont_fas.Select()
    End Sub

    Private Sub btLimparTSITCONT_NEU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btLimparTSITCONT_NEU.Click
        txtId_tsitcont_neu.Clear()
        txtSitcont_neu.Clear()
        txtDs_tsitcont_neu.Clear()
        txtId_tsitcont_neu.Select()
    End Sub

    ''' <summary>
    ''' F3 in a group's id box does what the group's search button does; Enter on a number looks
    ''' that id up. Box txtId_x pairs by name with btPesquisarX and LocalizarX (ponnot_1: PONNOT1).
    ''' </summary>
    Private Sub txtId_grupo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtId_ponnot_1.KeyDown, txtId_ponnot_2.KeyDown, txtId_untrd.KeyDown, txtId_ctmt.KeyDown, txtId_untrs.KeyDown, txtId_sub.KeyDown, txtId_conj.KeyDown, txtId_tare.KeyDown, txtId_tfascon.KeyDown, txtId_segcon.KeyDown, txtId_tpos.KeyDown, txtId_tsitcont_fas.KeyDown, txtId_tsitcont_neu.KeyDown
        ' Derives the group key from the box name. Mid from position 7 drops the six-character
        ' "txtId_" prefix, so "txtId_ponnot_2" gives "ponnot_2", then "ponnot2", then "PONNOT2",
        ' and "txtId_tsitcont_fas" gives "TSITCONT_FAS". sender is used late-bound, so renaming a
        ' box, its search button or its Localizar method breaks the pairing only at run time.
        Dim grupo As String = UCase(Replace(Mid(sender.Name, 7), "ponnot_", "ponnot"))
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            ' The Controls string indexer looks only at GroupBox1's direct children. Each search
            ' button must therefore sit directly in GroupBox1 to be found.
            Dim botao As Button = GroupBox1.Controls("btPesquisar" & grupo)
            botao.PerformClick()
        ElseIf e.KeyCode = Keys.Enter AndAlso IsNumeric(sender.Text) Then
            e.SuppressKeyPress = True
            ' CallByName reaches the public Localizar method by name with the text converted by
            ' CInt. The private LocalizarPONNOT and LocalizarTSITCONT are reached only through
            ' their public wrappers.
            CallByName(Me, "Localizar" & grupo, CallType.Method, CInt(sender.Text))
        End If
    End Sub

    ''' <summary>
    ''' All thirteen id boxes share this handler, which passes each typed character to
    ''' SomenteInteger.
    ''' </summary>
    Private Sub txtId_grupo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtId_ponnot_1.KeyPress, txtId_ponnot_2.KeyPress, txtId_untrd.KeyPress, txtId_ctmt.KeyPress, txtId_untrs.KeyPress, txtId_sub.KeyPress, txtId_conj.KeyPress, txtId_tare.KeyPress, txtId_tfascon.KeyPress, txtId_segcon.KeyPress, txtId_tpos.KeyPress, txtId_tsitcont_fas.KeyPress, txtId_tsitcont_neu.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' comp is a number column, so its box takes only a number.
    ''' </summary>
    Private Sub txtComp_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtComp.KeyPress
        ' The same call is made with the character, the box and False, as in the id boxes, but
        ' through SomenteDouble.
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' The identifier, the distributor code and both coupling-point boxes share this handler, which
    ''' passes each typed character to TrataCampoCodIdModulo10.
    ''' </summary>
    Private Sub txtCod_id_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtCod_id.KeyPress, txtDist.KeyPress, txtPac_1.KeyPress, txtPac_2.KeyPress
        TrataCampoCodIdModulo10(e.KeyChar, sender)
    End Sub

    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+E and Ctrl+L press the toolbar's buttons and Esc closes; KeyPreview lets
    ''' the form see the keys first.
    ''' </summary>
    Private Sub frmCadastroSegmentoSistemaDistribuicaoBaixaTensao_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Control combinations are tested first. Esc is handled only without Ctrl, and other Ctrl
        ' keys fall through unhandled.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
            End Select
        ElseIf e.KeyCode = Keys.Escape Then
            ' Suppressing Esc keeps it from reaching the focused control before the close button
            ' is pressed.
            e.SuppressKeyPress = True
            btFechar.PerformClick()
        End If
    End Sub

End Class
