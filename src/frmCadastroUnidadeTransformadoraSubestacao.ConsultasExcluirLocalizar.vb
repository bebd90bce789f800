' Loads, deletes and looks up records for the transforming-unit form, reading from and deleting in
' the table named by `Me.tabela` inside the `BD_Bdgd` schema. `Localizar` finds a row by its
' `cod_id` text, clears the form and copies that single row's columns into the text boxes, check
' boxes and date picker. `LocalizarFasesConexao_t` queries `tfascon` in the `BD_Dda_Nss` schema
' and refills only the four `_t` connection-phase boxes. `Excluir` deletes by the numeric id
' currently shown, after a Yes/No confirmation, then clears the form. Enter in the code box loads
' by code, F3 and the search button open the shared search, and the save button hands off to
' `Salvar`.
Imports System.Data
Imports Falcon_Sup
Imports ADODB

Partial Public Class frmCadastroUnidadeTransformadoraSubestacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rotina para localizar os fases de conexão 
    ''' </summary>
    ''' <param name="idcodigo">Parametro que deverá ser passado para consultar registro</param>
    Public Sub LocalizarFasesConexao_t(ByVal idcodigo As String)
        ' The code goes inside single quotes, so backslashes are doubled and single quotes are
        ' doubled before concatenation, e.g. `A'B\C` becomes `A''B\\C`.
        Dim SQL As String = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' A new Recordset is built on each call, so no rows carry over from an earlier lookup.
        Dim Rst As Recordset = New Recordset

        ' When `Query_Consult` returns False, none of the `_t` boxes are touched.
        If Clas_MySQL.Query_Consult(SQL, Rst, True, True) Then
            ' Only the first row is read. If no row matches, the _t id and details are cleared and
            ' only the typed code remains.
            If Rst.RecordCount > 0 Then
                ' The id is read with `CStr` and `Set_String_MySql` and is not padded, unlike the
                ' five-digit id that `Localizar` writes to `txtId`.
                Me.txtIdTfascon_t.Text = Clas_Main.Set_String_MySql(CStr(Rst.Fields("id").Value), False)
                ' This overwrites the code the user typed with the code as stored in `tfascon`.
                Me.txtCodIdTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("cod_id"), "")
                Me.txtQuantFiosTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("quant_fios"), "")
                Me.txtFasesTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("fases"), "")
            Else
                Me.txtIdTfascon_t.Clear()
                Me.txtQuantFiosTfascon_t.Clear()
                Me.txtFasesTfascon_t.Clear()
            End If
        End If
    End Sub


#Region "Eventos Botoes"

    ''' <summary>
    ''' Just forwards the click, so deleting works the same from any caller of `Excluir`.
    ''' </summary>
    Private Sub btExcluir_Click(sender As Object, e As EventArgs) Handles btExcluir.Click
        Me.Excluir()
    End Sub

    Private Sub Excluir()

        ' An empty `txtId` means no record is loaded, so the method does nothing and shows no
        ' prompt.
        If Me.txtId.Text.Length > 0 Then
            If MsgBox("Deseja excluir o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exclusão") = MsgBoxResult.Yes Then
                ' `Val` turns the zero-padded text from `Localizar` back into a number, e.g.
                ' "00042" gives 42, so the id is written without quotes. Text with no leading
                ' digits yields 0.
                Clas_MySQL.Execute("DELETE FROM " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` WHERE `id` = " & CStr(Val(Me.txtId.Text)), True, True, 0)
                ' Clearing after the delete keeps the removed record's values off the screen, and
                ' focus returns to the code box for the next lookup.
                Mod_Head.Form_Clear(Me)
                Me.txtCod_id.Select()
            End If
        End If
    End Sub

    Private Sub btPesquisar_Click(sender As Object, e As EventArgs) Handles btPesquisar.Click
        ' Opens the shared search in "Localizar" mode with an empty filter and passes this form so
        ' the search can act on it.
        modPesquisa.PesquisarTransformadoraSubestacao(Me, "Localizar", "")
    End Sub

    Private Sub txtCod_id_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCod_id.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key stops F3 from reaching the text box.
            e.SuppressKeyPress = True
            modPesquisa.PesquisarTransformadoraSubestacao(Me, "Localizar", "")
        End If

        If e.KeyCode = Keys.Enter Then
            ' Enter is swallowed so the text box gets no keystroke. A blank code sends no query at
            ' all.
            e.SuppressKeyPress = True
            If Me.txtCod_id.Text <> "" Then
                Localizar(Me.txtCod_id.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any previous values are lost before the query runs. If the query fails or finds no row, the
    ''' form stays empty, including the code that was typed.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)
        Dim SQL As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & Me.tabela & "` where `cod_id`= '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim Rst As Recordset = New Recordset
        ' Clearing first also resets fields that the loaded row does not set.
        Mod_Head.Form_Clear(Me)
        If Clas_MySQL.Query_Consult(SQL, Rst, True, True) Then
            If Rst.RecordCount > 0 Then


                ' The `00000` format pads the id to five digits, e.g. 7 becomes "00007". `Excluir`
                ' relies on `Val` to read it back.
                Me.txtId.Text = Format(Rst.Fields("id").Value, "00000")
                Me.txtCod_id.Text = Clas_Main.ValidarCampo(Rst.Fields("cod_id"), "")
                ' Each lookup group takes its id, code and description from columns of this same
                ' row, so no extra queries are made.
                Me.txtIdSub.Text = Clas_Main.ValidarCampo(Rst.Fields("id_sub"), "")
                Me.txtCodIdSub.Text = Clas_Main.ValidarCampo(Rst.Fields("sub"), "")
                Me.txtNomSub.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_sub"), "")
                Me.txtIdBar_1.Text = Clas_Main.ValidarCampo(Rst.Fields("id_bar_1"), "")
                Me.txtCodIdBar_1.Text = Clas_Main.ValidarCampo(Rst.Fields("barr_1"), "")
                Me.txtIdBar_2.Text = Clas_Main.ValidarCampo(Rst.Fields("id_bar_2"), "")
                Me.txtCodIdBar_2.Text = Clas_Main.ValidarCampo(Rst.Fields("barr_2"), "")
                Me.txtIdBar_3.Text = Clas_Main.ValidarCampo(Rst.Fields("id_bar_3"), "")
                Me.txtCodIdBar_3.Text = Clas_Main.ValidarCampo(Rst.Fields("barr_3"), "")
                Me.txtPac_1.Text = Clas_Main.ValidarCampo(Rst.Fields("pac_1"), "")
                Me.txtPac_2.Text = Clas_Main.ValidarCampo(Rst.Fields("pac_2"), "")
                Me.txtPac_3.Text = Clas_Main.ValidarCampo(Rst.Fields("pac_3"), "")
                Me.txtDist.Text = Clas_Main.ValidarCampo(Rst.Fields("dist"), "")
                ' The `_p`, `_s` and `_t` connection-phase groups each take four columns from this
                ' row.
                Me.txtIdTfascon_p.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tfascon_p"), "")
                Me.txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(Rst.Fields("fas_con_p"), "")
                Me.txtQuantFiosTfascon_p.Text = Clas_Main.ValidarCampo(Rst.Fields("quant_fios_tfascon_p"), "")
                Me.txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(Rst.Fields("fases_tfascon_p"), "")
                Me.txtIdTfascon_s.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tfascon_s"), "")
                Me.txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(Rst.Fields("fas_con_s"), "")
                Me.txtQuantFiosTfascon_s.Text = Clas_Main.ValidarCampo(Rst.Fields("quant_fios_tfascon_s"), "")
                Me.txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(Rst.Fields("fases_tfascon_s"), "")
                ' These four `_t` boxes are the same ones `LocalizarFasesConexao_t` refills from
                ' `tfascon`.
                Me.txtIdTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tfascon_t"), "")
                Me.txtCodIdTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("fas_con_t"), "")
                Me.txtQuantFiosTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("quant_fios_tfascon_t"), "")
                Me.txtFasesTfascon_t.Text = Clas_Main.ValidarCampo(Rst.Fields("fases_tfascon_t"), "")
                Me.txtIdTsitati.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tsitati"), "")
                Me.txtCodIdTsitati.Text = Clas_Main.ValidarCampo(Rst.Fields("sit_ativ"), "")
                Me.txtDescrTsitati.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_tsitati"), "")
                Me.txtIdTuni.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tuni"), "")
                Me.txtCodIdTuni.Text = Clas_Main.ValidarCampo(Rst.Fields("tip_unid"), "")
                Me.txtUnidadeTuni.Text = Clas_Main.ValidarCampo(Rst.Fields("unidade_tuni"), "")
                Me.txtDescrTuni.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_tuni"), "")
                Me.txtIdTpos.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tpos"), "")
                Me.txtCodIdTpos.Text = Clas_Main.ValidarCampo(Rst.Fields("pos"), "")
                Me.txtDescrTpos.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_tpos"), "")
                Me.txtIdTare.Text = Clas_Main.ValidarCampo(Rst.Fields("id_tare"), "")
                Me.txtCodIdTare.Text = Clas_Main.ValidarCampo(Rst.Fields("are_loc"), "")
                Me.txtDescrTare.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_tare"), "")
                Me.txtPot_nom.Text = Clas_Main.ValidarCampo(Rst.Fields("pot_nom"), "")
                Me.txtPot_f01.Text = Clas_Main.ValidarCampo(Rst.Fields("pot_f01"), "")
                Me.txtPot_f02.Text = Clas_Main.ValidarCampo(Rst.Fields("pot_f02"), "")
                Me.txtPer_fer.Text = Clas_Main.ValidarCampo(Rst.Fields("per_fer"), "")
                Me.txtPer_tot.Text = Clas_Main.ValidarCampo(Rst.Fields("per_tot"), "")
                ' Check boxes use `CBool` directly on the field value rather than going through
                ' `ValidarCampo`.
                Me.chkBanc.Checked = CBool(Rst.Fields("banc").Value)
                ' The date picker is set with `CDate` on the stored value. It is not routed
                ' through `ValidarCampo` the way the text fields are.
                Me.dtpDat_con.Value = CDate(Rst.Fields("dat_con").Value)
                Me.txtIdConj.Text = Clas_Main.ValidarCampo(Rst.Fields("id_conj"), "")
                Me.txtCodIdConj.Text = Clas_Main.ValidarCampo(Rst.Fields("conj"), "")
                Me.txtNomConj.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_conj"), "")
                Me.chkSistInteConj.Checked = CBool(Rst.Fields("sist_inte_conj").Value)
                Me.chkSistSsubtConj.Checked = CBool(Rst.Fields("sist_subt_conj").Value)
                Me.txtMun.Text = Clas_Main.ValidarCampo(Rst.Fields("mun"), "")
                Me.txtIdTtranf.Text = Clas_Main.ValidarCampo(Rst.Fields("id_ttranf"), "")
                Me.txtCodIdTtranf.Text = Clas_Main.ValidarCampo(Rst.Fields("tip_trafo"), "")
                Me.txtDescrTtranf.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_ttranf"), "")
                Me.txtIdTalcprd.Text = Clas_Main.ValidarCampo(Rst.Fields("id_talcprd"), "")
                Me.txtCodIdTalcprd.Text = Clas_Main.ValidarCampo(Rst.Fields("aloc_perd"), "")
                Me.txtDescrTalcprd.Text = Clas_Main.ValidarCampo(Rst.Fields("ds_talcprd"), "")
                ' The twelve `enes_NN` columns map one-to-one onto `txtEnes_01` through
                ' `txtEnes_12`.
                Me.txtEnes_01.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_01"), "")
                Me.txtEnes_02.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_02"), "")
                Me.txtEnes_03.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_03"), "")
                Me.txtEnes_04.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_04"), "")
                Me.txtEnes_05.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_05"), "")
                Me.txtEnes_06.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_06"), "")
                Me.txtEnes_07.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_07"), "")
                Me.txtEnes_08.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_08"), "")
                Me.txtEnes_09.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_09"), "")
                Me.txtEnes_10.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_10"), "")
                Me.txtEnes_11.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_11"), "")
                Me.txtEnes_12.Text = Clas_Main.ValidarCampo(Rst.Fields("enes_12"), "")
                ' The twelve `enet_NN` columns map the same way onto `txtEnet_01` through
                ' `txtEnet_12`.
                Me.txtEnet_01.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_01"), "")
                Me.txtEnet_02.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_02"), "")
                Me.txtEnet_03.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_03"), "")
                Me.txtEnet_04.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_04"), "")
                Me.txtEnet_05.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_05"), "")
                Me.txtEnet_06.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_06"), "")
                Me.txtEnet_07.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_07"), "")
                Me.txtEnet_08.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_08"), "")
                Me.txtEnet_09.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_09"), "")
                Me.txtEnet_10.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_10"), "")
                Me.txtEnet_11.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_11"), "")
                Me.txtEnet_12.Text = Clas_Main.ValidarCampo(Rst.Fields("enet_12"), "")
                ' Reading `descr` finishes the field copy. Columns not listed here are ignored.
                Me.txtDescr.Text = Clas_Main.ValidarCampo(Rst.Fields("descr"), "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starting a new record only clears the form and focuses the code box. Nothing is written
    ''' until save.
    ''' </summary>
    Private Sub btNovo_Click(sender As Object, e As EventArgs) Handles btNovo.Click
        Mod_Head.Form_Clear(Me)
        Me.txtCod_id.Focus()
    End Sub
    ''' <summary>
    ''' Saving is handled entirely by `Salvar`. This handler adds no checks of its own.
    ''' </summary>
    Private Sub btSalvar_Click(sender As Object, e As EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub

#End Region

End Class
