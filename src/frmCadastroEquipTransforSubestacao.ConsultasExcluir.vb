' Lets the transformer-equipment form fill its reference-code fields from lookup tables and delete
' the current record. Each Localizar method builds a select on one table in the
' Integracao.BD_Dda_Nss schema, filtered by cod_id. It runs the select through Query_Consult and
' copies the id, code and descriptive columns into one group of text boxes. Each lookup button
' calls a Pesquisar helper, passing the form and a string equal to the name of the matching
' Localizar method. The three voltage lookups share the tten table and differ only in whether they
' fill the primary, secondary or tertiary boxes. Deletion works on Integracao.BD_Bdgd, using the
' table named by the form's tabela field and the numeric id in txtId.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Head
Imports ADODB
Partial Public Class frmCadastroEquipTransforSubestação
    Inherits System.Windows.Forms.Form

    Private Sub btFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub
#Region "Pesquisar Classe de Tensão"
    Private Sub btLocalizaClasseTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaClasseTensao.Click

        ' The second argument spells the name of LocalizarClasseTensao exactly, so renaming that
        ' method means changing this string as well.
        PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")

    End Sub
    ''' <summary>
    ''' Fills the voltage class fields from the tclaten row whose cod_id matches. If the query fails
    ''' every field keeps its previous value; if it finds no row, all but the typed code are cleared.
    ''' </summary>
    Public Sub LocalizarClasseTensao(idcodigo As String)
        Dim Tclaten As New Recordset

        ' Backslashes are doubled and then single quotes are doubled before the code is placed
        ' inside the quoted literal; for example, the input a'b\c becomes a''b\\c in the WHERE
        ' clause.
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tclaten` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' Query_Consult reports failure through its Boolean result, and on False no text box on
        ' the form is touched.
        If Query_Consult(strSQL, Tclaten, True, True) Then
            ' When no row matches, the id and descriptive fields are cleared and only the typed
            ' code remains.
            If Tclaten.RecordCount > 0 Then
                ' The id column goes through Set_String_MySql with its raw Value, while the other
                ' columns pass the Field object itself to ValidarCampo with an empty default.
                txtIdTclaten.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tclaten.Fields("id").Value, False)
                txtCodIdTclaten.Text = ValidarCampo(Tclaten.Fields("cod_id"), "")
                txtTenTclaten.Text = ValidarCampo(Tclaten.Fields("ten"), "")
                txtDescrTclaten.Text = ValidarCampo(Tclaten.Fields("descr"), "")
            Else
                txtIdTclaten.Clear()
                txtTenTclaten.Clear()
                txtDescrTclaten.Clear()
            End If
        End If
    End Sub
#End Region
#Region "Pesquisar Potencia Nominal"
    Private Sub btLocalizaPotenciaNominal_Click(sender As Object, e As EventArgs) Handles btLocalizaPotenciaNominal.Click

        PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")

    End Sub
    ''' <summary>
    ''' Uses the same lookup pattern as LocalizarClasseTensao, against tpotaprt, and fills the power
    ''' column pot instead of a voltage.
    ''' </summary>
    Public Sub LocalizarPotenciaNominal(idcodigo As String)
        Dim Tpotaprt As New Recordset

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tpotaprt` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tpotaprt, True, True) Then
            ' Only the first row of the recordset is read, and a count of zero leaves
            ' txtCodIdTpotaprt as the user typed it while its id, power and description are
            ' emptied.
            If Tpotaprt.RecordCount > 0 Then
                txtIdTpotaprt.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tpotaprt.Fields("id").Value, False)
                txtCodIdTpotaprt.Text = ValidarCampo(Tpotaprt.Fields("cod_id"), "")
                txtPotTpotaprt.Text = ValidarCampo(Tpotaprt.Fields("pot"), "")
                txtDescrTpotaprt.Text = ValidarCampo(Tpotaprt.Fields("descr"), "")

            Else
                txtIdTpotaprt.Clear()
                txtPotTpotaprt.Clear()
                txtDescrTpotaprt.Clear()
            End If
        End If
    End Sub
#End Region
#Region "Pesquisar Esquema Ligação"
    Private Sub btLocalizaEsquemaLigacao_Click(sender As Object, e As EventArgs) Handles btLocalizaEsquemaLigacao.Click

        PesquisarEsquemaLigacao(Me, "LocalizarEsquemaLigacao", "")

    End Sub
    ''' <summary>
    ''' Reads the tlig table by code and fills just three boxes, because only id, cod_id and descr
    ''' are read from the row.
    ''' </summary>
    Public Sub LocalizarEsquemaLigacao(idcodigo As String)
        Dim Tlig As New Recordset

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tlig` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tlig, True, True) Then
            If Tlig.RecordCount > 0 Then
                txtIdTlig.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tlig.Fields("id").Value, False)
                txtCodIdTlig.Text = ValidarCampo(Tlig.Fields("cod_id"), "")
                txtDescrTlig.Text = ValidarCampo(Tlig.Fields("descr"), "")

            Else
                ' The code box is left out here on purpose, so the user's typed code survives a
                ' failed match.
                txtIdTlig.Clear()
                txtDescrTlig.Clear()
            End If
        End If
    End Sub
#End Region
#Region "Pesquisar Posse"
    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click

        PesquisarPosse(Me, "LocalizarPosse", "")

    End Sub
    ''' <summary>
    ''' Follows the same two-field shape as the tlig lookup, but against the tpos table.
    ''' </summary>
    Public Sub LocalizarPosse(idCodigo As String)

        Dim Tpos As New Recordset
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tpos` where `cod_id`  = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tpos, True, True) Then
            If Tpos.RecordCount > 0 Then
                txtIdTpos.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tpos.Fields("id").Value, False)
                txtCodIdTpos.Text = ValidarCampo(Tpos.Fields("cod_id"), "")
                txtDescrTpos.Text = ValidarCampo(Tpos.Fields("descr"), "")

            Else
                txtIdTpos.Clear()
                txtDescrTpos.Clear()
            End If
        End If

    End Sub
#End Region
#Region "Pesquisar Fases Conexão"
    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click

        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")

    End Sub
    ''' <summary>
    ''' Along with id and code, copies the tfascon columns quant_fios and fases, so a match fills
    ''' four boxes.
    ''' </summary>
    Public Sub LocalizarFasesConexao(idcodigo As String)
        Dim Tfascon As New Recordset

        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tfascon, True, True) Then
            If Tfascon.RecordCount > 0 Then
                txtIdTfascon.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tfascon.Fields("id").Value, False)
                txtCodIdTfascon.Text = ValidarCampo(Tfascon.Fields("cod_id"), "")
                txtQuant_fiosTfascon.Text = ValidarCampo(Tfascon.Fields("quant_fios"), "")
                txtFasesTfascon.Text = ValidarCampo(Tfascon.Fields("fases"), "")

            Else
                ' The wire-count and phase boxes are cleared together with the id, so no stale
                ' values from an earlier match remain.
                txtIdTfascon.Clear()
                txtQuant_fiosTfascon.Clear()
                txtFasesTfascon.Clear()
            End If
        End If
    End Sub
#End Region
#Region "Pesquisar Tensão"
    Private Sub btLocalizaTensaoPrim_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoPrim.Click

        ' The primary, secondary and tertiary buttons share PesquisarTensao and differ only in the
        ' method name they pass.
        PesquisarTensao(Me, "LocalizarTensaoPrim", "")

    End Sub

    Private Sub btLocalizaTensaoSec_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoSec.Click

        PesquisarTensao(Me, "LocalizarTensaoSec", "")

    End Sub
    Private Sub btLocalizaTensaoTerc_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoTerc.Click
        ' The string ends in Ter, not Terc, because it must match LocalizarTensaoTer below rather
        ' than the button's name.
        PesquisarTensao(Me, "LocalizarTensaoTer", "")

    End Sub
    ''' <summary>
    ''' All three voltage methods send identical SQL to tten and differ only in the suffix of the
    ''' boxes they fill, so each winding level can hold a different code independently.
    ''' </summary>
    Public Sub LocalizarTensaoPrim(idCodigo As String)
        Dim Tten As New Recordset
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tten, True, True) Then
            If Tten.RecordCount > 0 Then
                txtIdTten_pri.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tten.Fields("id").Value, False)
                txtCodIdTten_pri.Text = ValidarCampo(Tten.Fields("cod_id"), "")
                txtTenTten_pri.Text = ValidarCampo(Tten.Fields("ten"), "")
                txtDescrTten_pri.Text = ValidarCampo(Tten.Fields("descr"), "")
            Else
                txtIdTten_pri.Clear()
                txtTenTten_pri.Clear()
                txtDescrTten_pri.Clear()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the _sec boxes, leaving the primary and tertiary values as they are.
    ''' </summary>
    Public Sub LocalizarTensaoSec(idCodigo As String)

        Dim Tten As New Recordset
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tten, True, True) Then
            If Tten.RecordCount > 0 Then
                txtIdTten_sec.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tten.Fields("id").Value, False)
                txtCodIdTten_sec.Text = ValidarCampo(Tten.Fields("cod_id"), "")
                txtTenTten_sec.Text = ValidarCampo(Tten.Fields("ten"), "")
                txtDescrTten_sec.Text = ValidarCampo(Tten.Fields("descr"), "")

            Else
                txtIdTten_sec.Clear()
                txtTenTten_sec.Clear()
                txtDescrTten_sec.Clear()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the _ter boxes, the target of the tertiary button.
    ''' </summary>
    Public Sub LocalizarTensaoTer(idCodigo As String)


        Dim Tten As New Recordset
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tten, True, True) Then
            If Tten.RecordCount > 0 Then
                txtIdTten_ter.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tten.Fields("id").Value, False)
                txtCodIdTten_ter.Text = ValidarCampo(Tten.Fields("cod_id"), "")
                txtTenTten_ter.Text = ValidarCampo(Tten.Fields("ten"), "")
                txtDescrTten_ter.Text = ValidarCampo(Tten.Fields("descr"), "")

            Else
                txtIdTten_ter.Clear()
                txtTenTten_ter.Clear()
                txtDescrTten_ter.Clear()
            End If
        End If
    End Sub
#End Region
#Region "Pesquisar Situação Contabil"
    Private Sub btLocalizaSituacaoContabil_Click(sender As Object, e As EventArgs) Handles btLocalizaSituacaoContabil.Click

        PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")

    End Sub

    ''' <summary>
    ''' The description goes into txtDescTsitcont, spelled Desc rather than Descr like the other
    ''' groups.
    ''' </summary>
    Public Sub LocalizarSituacaoContabil(idCodigo As String)

        Dim Tsitcont As New Recordset
        Dim strSQL As String = "select * from " & Integracao.BD_Dda_Nss & ".`tsitcont` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(strSQL, Tsitcont, True, True) Then
            If Tsitcont.RecordCount > 0 Then
                txtIdTsitcont.Text = Falcon_Sup.Clas_Main.Set_String_MySql(Tsitcont.Fields("id").Value, False)
                txtCodIdTsitcont.Text = ValidarCampo(Tsitcont.Fields("cod_id"), "")
                txtDescTsitcont.Text = ValidarCampo(Tsitcont.Fields("descr"), "")
            Else
                txtIdTsitcont.Clear()
                txtDescTsitcont.Clear()
            End If
        End If

    End Sub
#End Region

#Region "Botões"
    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btExcluir.Click
        Excluir()
    End Sub
    Private Sub Excluir()

        ' txtId is placed into the DELETE without quotes, so it must be non-empty and pass
        ' IsNumeric first; otherwise the method returns without any message.
        If txtId.Text.Length > 0 AndAlso IsNumeric(txtId.Text) Then
            ' Nothing is deleted unless the user answers Yes.
            If MsgBox("Deseja excluir o registro selecionado?", vbYesNo + vbQuestion, "Exclusão") = vbYes Then

                ' The target schema is BD_Bdgd, unlike the lookups, which read BD_Dda_Nss, and the
                ' table name comes from the form's tabela field.
                Dim sqlDELETE As String = "DELETE FROM " & Integracao.BD_Bdgd & ".`" & tabela & "` WHERE `id` = " & txtId.Text
                Execute(sqlDELETE, True, True, 0)
                ' The form is cleared and focus moves to txtCod_id once Execute has been called,
                ' ready for the next entry.
                Form_Clear(Me)
                txtCod_id.Select()
            End If

        End If
    End Sub
    Private Sub btPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPesquisar.Click
        ' Unlike the lookup buttons, the record search passes the plain name Localizar.
        PesquisarEquipTransfSubest(Me, "Localizar", "")

    End Sub

#End Region
End Class
