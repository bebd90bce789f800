' Loads one row, chosen by its cod_id, from a table in the database named by
' Clas_Main.Integracao.BD_Bdgd into this form's text boxes, and forwards save-button clicks to
' Salvar. Localizar clears the form, builds and runs a single select through
' Clas_MySQL.Query_Consult, and copies each column of the returned row into the text box named
' after it. The table name comes from the form's tabela member, which must be set before Localizar
' runs.
#Region " *** Imports *** "
Imports Falcon_Sup
#End Region

Partial Public Class frmCadastroIndicadoresGerenciais
    Inherits System.Windows.Forms.Form

#Region " *** Declarações *** "


#End Region
#Region " *** Métodos *** "
    ''' <summary>
    ''' An empty or unmatched code leaves the form blank, because the form is cleared before the
    ''' query runs.
    ''' </summary>
    Public Sub Localizar(ByVal idcodigo As String)
        ' The code is embedded as a quoted literal. Backslashes are doubled because MySQL treats
        ' them as escapes, and single quotes are doubled so they stay inside the literal. For
        ' example, a\b'c becomes a\\b''c. The backticks around the table name let it contain
        ' characters that would otherwise break the identifier.
        Dim Sql As String = "select * from " & Clas_Main.Integracao.BD_Bdgd & ".`" & tabela & "`" & _
                            " where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        Dim Dados As ADODB.Recordset = New ADODB.RecordsetClass

        ' Clearing first means no values from a previously shown record survive when the new
        ' lookup fails or finds nothing.
        Call Mod_Head.Form_Clear(Me)

        ' Fields are read only when Query_Consult returns True; on False the form simply stays
        ' cleared.
        If Clas_MySQL.Query_Consult(Sql, Dados, True, True) Then
            ' Fields are read from the recordset's current row, so if several rows share the
            ' cod_id only the first one is shown.
            If Dados.RecordCount > 0 Then
                ' The id is zero-padded to at least five digits, so 42 shows as 00042, while
                ' 123456 keeps all six digits.
                txtId.Text = Format(Dados.Fields("id").Value, "00000")
                ' Every remaining column goes through ValidarCampo with an empty-string second
                ' argument, and each text box is named after its column. Adding a column therefore
                ' means adding one line here in the same pattern.
                txtCod_id.Text = Clas_Main.ValidarCampo(Dados.Fields("cod_id"), "")
                txtDist.Text = Clas_Main.ValidarCampo(Dados.Fields("dist"), "")
                txtMun.Text = Clas_Main.ValidarCampo(Dados.Fields("mun"), "")
                txtMes.Text = Clas_Main.ValidarCampo(Dados.Fields("mes"), "")
                txtAno.Text = Clas_Main.ValidarCampo(Dados.Fields("ano"), "")
                txtNcm.Text = Clas_Main.ValidarCampo(Dados.Fields("ncm"), "")
                txtNfemc.Text = Clas_Main.ValidarCampo(Dados.Fields("nfemc"), "")
                txtNfecdcl.Text = Clas_Main.ValidarCampo(Dados.Fields("nfecdcl"), "")
                txtNfecdsl.Text = Clas_Main.ValidarCampo(Dados.Fields("nfecdsl"), "")
                txtNfe.Text = Clas_Main.ValidarCampo(Dados.Fields("nfe"), "")
                txtNfeau.Text = Clas_Main.ValidarCampo(Dados.Fields("nfeau"), "")
                txtNfear.Text = Clas_Main.ValidarCampo(Dados.Fields("nfear"), "")
                txtNlsbr.Text = Clas_Main.ValidarCampo(Dados.Fields("nlsbr"), "")
                txtNlebr.Text = Clas_Main.ValidarCampo(Dados.Fields("nlebr"), "")
                txtNlsbu.Text = Clas_Main.ValidarCampo(Dados.Fields("nlsbu"), "")
                txtNlebu.Text = Clas_Main.ValidarCampo(Dados.Fields("nlebu"), "")
                txtNlsga.Text = Clas_Main.ValidarCampo(Dados.Fields("nlsga"), "")
                txtNlega.Text = Clas_Main.ValidarCampo(Dados.Fields("nlega"), "")
                txtNvlbu.Text = Clas_Main.ValidarCampo(Dados.Fields("nvlbu"), "")
                txtNvlbr.Text = Clas_Main.ValidarCampo(Dados.Fields("nvlbr"), "")
                txtNvlbup.Text = Clas_Main.ValidarCampo(Dados.Fields("nvlbup"), "")
                txtNvlbrp.Text = Clas_Main.ValidarCampo(Dados.Fields("nvlbrp"), "")
                txtNrusar.Text = Clas_Main.ValidarCampo(Dados.Fields("nrusar"), "")
                txtNruedpar.Text = Clas_Main.ValidarCampo(Dados.Fields("nruedpar"), "")
                txtNrusau.Text = Clas_Main.ValidarCampo(Dados.Fields("nrusau"), "")
                txtNruedpau.Text = Clas_Main.ValidarCampo(Dados.Fields("nruedpau"), "")
                txtNrnsar.Text = Clas_Main.ValidarCampo(Dados.Fields("nrnsar"), "")
                txtNrnedpar.Text = Clas_Main.ValidarCampo(Dados.Fields("nrnedpar"), "")
                txtNrnsau.Text = Clas_Main.ValidarCampo(Dados.Fields("nrnsau"), "")
                txtNrnedpau.Text = Clas_Main.ValidarCampo(Dados.Fields("nrnedpau"), "")
                txtNcr.Text = Clas_Main.ValidarCampo(Dados.Fields("ncr"), "")
                txtNcres.Text = Clas_Main.ValidarCampo(Dados.Fields("ncres"), "")
                txtNcind.Text = Clas_Main.ValidarCampo(Dados.Fields("ncind"), "")
                txtNcsp.Text = Clas_Main.ValidarCampo(Dados.Fields("ncsp"), "")
                txtNcpp.Text = Clas_Main.ValidarCampo(Dados.Fields("ncpp"), "")
                txtNcip.Text = Clas_Main.ValidarCampo(Dados.Fields("ncip"), "")
                txtNcco.Text = Clas_Main.ValidarCampo(Dados.Fields("ncco"), "")
                txtNccp.Text = Clas_Main.ValidarCampo(Dados.Fields("nccp"), "")
                txtNcsde.Text = Clas_Main.ValidarCampo(Dados.Fields("ncsde"), "")
                txtNcrde.Text = Clas_Main.ValidarCampo(Dados.Fields("ncrde"), "")
                txtMinvc.Text = Clas_Main.ValidarCampo(Dados.Fields("minvc"), "")
                txtMaxvc.Text = Clas_Main.ValidarCampo(Dados.Fields("maxvc"), "")
                txtVmc.Text = Clas_Main.ValidarCampo(Dados.Fields("vmc"), "")
                txtVtp.Text = Clas_Main.ValidarCampo(Dados.Fields("vtp"), "")
                txtNsa.Text = Clas_Main.ValidarCampo(Dados.Fields("nsa"), "")
                txtNea.Text = Clas_Main.ValidarCampo(Dados.Fields("nea"), "")
                txtNimp.Text = Clas_Main.ValidarCampo(Dados.Fields("nimp"), "")
                txtNsm.Text = Clas_Main.ValidarCampo(Dados.Fields("nsm"), "")
                txtNpad.Text = Clas_Main.ValidarCampo(Dados.Fields("npad"), "")
                txtNii.Text = Clas_Main.ValidarCampo(Dados.Fields("nii"), "")
                txtNtoi.Text = Clas_Main.ValidarCampo(Dados.Fields("ntoi"), "")
                txtNacdfpr.Text = Clas_Main.ValidarCampo(Dados.Fields("nacdfpr"), "")
                txtNmorfpr.Text = Clas_Main.ValidarCampo(Dados.Fields("nmorfpr"), "")
                txtNacdftr.Text = Clas_Main.ValidarCampo(Dados.Fields("nacdftr"), "")
                txtNmorftr.Text = Clas_Main.ValidarCampo(Dados.Fields("nmorftr"), "")
                txtNacdpop.Text = Clas_Main.ValidarCampo(Dados.Fields("nacdpop"), "")
                txtNmorpop.Text = Clas_Main.ValidarCampo(Dados.Fields("nmorpop"), "")
                txtDescr.Text = Clas_Main.ValidarCampo(Dados.Fields("descr"), "")
            End If
        End If
    End Sub
#End Region
#Region " *** Eventos *** "
    ''' <summary>
    ''' Salvar receives no arguments, so anything it needs must come from the form's own state at
    ''' the moment of the click.
    ''' </summary>
    Private Sub btSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalvar.Click
        Salvar()
    End Sub


#End Region


End Class
