' Looks up reference rows by their cod_id in tables of the Clas_Main.Integracao.BD_Dda_Nss schema
' and copies the columns into groups of text boxes on the equipment form. Each Localiza button
' passes the form and the name of a Localizar method, as text, to a Pesquisar helper. Each
' Localizar method builds an escaped SELECT, runs it through Clas_MySQL.Query_Consult, and then
' fills or clears its own box group. The three Tensão lookups share the tten table and the Fases
' lookups share tfascon; they differ only in which boxes they write. The lookups share no state
' except the form's controls.
Imports Falcon_Sup

Partial Public Class frmCadastroEquipTransforDistribuicao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the form at once, with no check of what the lookup boxes hold.
    ''' </summary>
    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click
        Close()
    End Sub

    '#################################################
    '  T E N S Ã O    N O M I N A L                  #
    '#################################################

    Private Sub btLocalizaClasseTensao_Click(sender As Object, e As EventArgs) Handles btLocalizaClasseTensao.Click
        ' The helper gets the method name as a string, so renaming LocalizarClasseTensao without
        ' changing this literal breaks the link between the button and the method. The last
        ' argument is passed as an empty string.
        PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")
    End Sub

    ''' <summary>
    ''' Loads one voltage-class row by cod_id into the four Tclaten boxes. If the query fails, the
    ''' boxes keep what they held; if it finds nothing, all but the typed code are cleared.
    ''' </summary>
    Public Sub LocalizarClasseTensao(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        ' Backslashes are doubled and single quotes are doubled so the code stays inside the
        ' quoted literal. For example, O'B\x becomes O''B\\x. The two replacements never produce
        ' each other's character, so their order does not change the result.
        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tclaten` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        ' The Recordset is filled here. On failure the method returns before touching any box.
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        ' Only the current row is read, so if several rows share a cod_id, the first one returned
        ' wins.
        If rst.RecordCount > 0 Then
            ' The id goes through CStr and Set_String_MySql with False, while the other columns go
            ' through ValidarCampo with an empty second argument. The two paths may not format
            ' values the same way.
            txtIdTclaten.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTclaten.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtTenTclaten.Text = Clas_Main.ValidarCampo(rst("ten"), "")
            txtDescrTclaten.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            txtIdTclaten.Clear()
            txtTenTclaten.Clear()
            txtDescrTclaten.Clear()
        End If
    End Sub

    '#################################################
    '  P O T E N C I A    N O M I N A L              #
    '#################################################

    Private Sub btLocalizaPotenciaNominal_Click(sender As Object, e As EventArgs) Handles btLocalizaPotenciaNominal.Click
        PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")
    End Sub

    ''' <summary>
    ''' Follows the same pattern as LocalizarClasseTensao but reads tpotaprt. It fills the id,
    ''' cod_id, pot and descr boxes of the Tpotaprt group.
    ''' </summary>
    Public Sub LocalizarPotenciaNominal(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tpotaprt` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        ' When no row is found, txtCodIdTpotaprt is left alone, so the code the user typed stays
        ' visible while the other three boxes are emptied.
        If rst.RecordCount > 0 Then
            txtIdTpotaprt.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTpotaprt.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtPotTpotaprt.Text = Clas_Main.ValidarCampo(rst("pot"), "")
            txtDescrTpotaprt.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            txtIdTpotaprt.Clear()
            txtPotTpotaprt.Clear()
            txtDescrTpotaprt.Clear()
        End If
    End Sub

    '#################################################
    '  E S Q U E M A     D E   L I G A Ç Ã O         #
    '#################################################

    Private Sub btLocalizaEsquemaLigacao_Click(sender As Object, e As EventArgs) Handles btLocalizaEsquemaLigacao.Click
        ' Same call shape as the other Localiza buttons. Only the helper and the method name
        ' differ.
        PesquisarEsquemaLigacao(Me, "LocalizarEsquemaLigacao", "")
    End Sub

    ''' <summary>
    ''' Reads tlig, which this code uses for only two columns besides id (cod_id and descr), so this
    ''' group has three boxes instead of four.
    ''' </summary>
    Public Sub LocalizarEsquemaLigacao(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tlig` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTlig.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTlig.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtDescrTlig.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            ' Only the id and description are cleared. The typed code stays in txtCodIdTlig.
            txtIdTlig.Clear()
            txtDescrTlig.Clear()
        End If
    End Sub

    '#################################################
    '  F A S E S  D E   C O N E X Ã O                #
    '#################################################

    Private Sub btLocalizaFasesConexao_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesConexao.Click
        PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
    End Sub

    ''' <summary>
    ''' Reads tfascon and maps quant_fios and fases into the Tfascon boxes. LocalizarFasesPrim and
    ''' LocalizarFasesSec run the same query against other box groups.
    ''' </summary>
    Public Sub LocalizarFasesConexao(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        ' A query change for tfascon must be repeated in the Prim and Sec variants, which build
        ' the same SQL text.
        If rst.RecordCount > 0 Then
            txtIdTfascon.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTfascon.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtQuant_fiosTfascon.Text = Clas_Main.ValidarCampo(rst("quant_fios"), "")
            txtFasesTfascon.Text = Clas_Main.ValidarCampo(rst("fases"), "")
        Else
            txtIdTfascon.Clear()
            txtQuant_fiosTfascon.Clear()
            txtFasesTfascon.Clear()
        End If
    End Sub

    '#################################################
    '  T E N S  Ã O    P R I M Á R I O                #
    '#################################################

    Private Sub btLocalizaTensaoPrim_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoPrim.Click
        ' PesquisarTensao serves the primary, secondary and tertiary buttons. The method-name
        ' literal is the only thing that decides which box group is filled.
        PesquisarTensao(Me, "LocalizarTensaoPrim", "")
    End Sub

    ''' <summary>
    ''' Queries tten with the same SQL as LocalizarTensaoSec and LocalizarTensaoTer and writes only
    ''' to the _pri boxes.
    ''' </summary>
    Public Sub LocalizarTensaoPrim(idCodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTten_pri.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTten_pri.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtTenTten_pri.Text = Clas_Main.ValidarCampo(rst("ten"), "")
            txtDescrTten_pri.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            ' Not finding the code empties id, ten and descr but keeps txtCodIdTten_pri as typed.
            txtIdTten_pri.Clear()
            txtTenTten_pri.Clear()
            txtDescrTten_pri.Clear()
        End If
    End Sub

    '#################################################
    '  T E N S  Ã O    S E C U N D Á R I O            #
    '#################################################

    Private Sub btLocalizaTensaoSec_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoSec.Click
        ' Same helper as the primary lookup. It differs only in the method name sent.
        PesquisarTensao(Me, "LocalizarTensaoSec", "")
    End Sub

    ''' <summary>
    ''' Identical query to LocalizarTensaoPrim, targeting the _sec boxes.
    ''' </summary>
    Public Sub LocalizarTensaoSec(idCodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTten_sec.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTten_sec.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtTenTten_sec.Text = Clas_Main.ValidarCampo(rst("ten"), "")
            txtDescrTten_sec.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            txtIdTten_sec.Clear()
            txtTenTten_sec.Clear()
            txtDescrTten_sec.Clear()
        End If
    End Sub

    '#################################################
    '  T E N S  Ã O    T E R C I Á R I O              #
    '#################################################

    Private Sub btLocalizaTensaoTerc_Click(sender As Object, e As EventArgs) Handles btLocalizaTensaoTerc.Click
        ' The literal here is LocalizarTensaoTer, not LocalizarTensaoTerc like the button name.
        PesquisarTensao(Me, "LocalizarTensaoTer", "")
    End Sub

    ''' <summary>
    ''' Identical query to the other two tensão lookups, targeting the _ter boxes.
    ''' </summary>
    Public Sub LocalizarTensaoTer(idCodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tten` where `cod_id` = '" & Replace(Replace(idCodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTten_ter.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTten_ter.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtTenTten_ter.Text = Clas_Main.ValidarCampo(rst("ten"), "")
            txtDescrTten_ter.Text = Clas_Main.ValidarCampo(rst("descr"), "")
        Else
            txtIdTten_ter.Clear()
            txtTenTten_ter.Clear()
            txtDescrTten_ter.Clear()
        End If
    End Sub

    '#################################################
    '  F A S E S  P R I M Á R I O S                  #
    '#################################################

    Private Sub btLocalizaFasesPrim_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesPrim.Click
        ' PesquisarFasesConexao is shared by four buttons. The name string selects
        ' LocalizarFasesPrim here.
        PesquisarFasesConexao(Me, "LocalizarFasesPrim", "")
    End Sub

    ''' <summary>
    ''' Same tfascon lookup as LocalizarFasesConexao, writing to the _p boxes.
    ''' </summary>
    Public Sub LocalizarFasesPrim(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTfascon_p.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTfascon_p.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtQuant_fiosTfascon_p.Text = Clas_Main.ValidarCampo(rst("quant_fios"), "")
            txtFasesTfascon_p.Text = Clas_Main.ValidarCampo(rst("fases"), "")
        Else
            txtIdTfascon_p.Clear()
            txtQuant_fiosTfascon_p.Clear()
            txtFasesTfascon_p.Clear()
        End If
    End Sub

    '#################################################
    '  F A S E S   S E C U N D Á R I O S             #
    '#################################################

    Private Sub btLocalizaFasesSec_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesSec.Click
        PesquisarFasesConexao(Me, "LocalizarFasesSec", "")
    End Sub

    ''' <summary>
    ''' Same tfascon lookup, writing to the _s boxes. On no match it clears three of the four.
    ''' </summary>
    Public Sub LocalizarFasesSec(idcodigo As String)
        Dim rst As New ADODB.Recordset
        Dim tSql As String = Nothing

        tSql = "select * from " & Clas_Main.Integracao.BD_Dda_Nss & ".`tfascon` where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"
        If Not Clas_MySQL.Query_Consult(tSql, rst, True, True) Then Exit Sub

        If rst.RecordCount > 0 Then
            txtIdTfascon_s.Text = Clas_Main.Set_String_MySql(CStr(rst("id").Value), False)
            txtCodIdTfascon_s.Text = Clas_Main.ValidarCampo(rst("cod_id"), "")
            txtQuant_fiosTfascon_s.Text = Clas_Main.ValidarCampo(rst("quant_fios"), "")
            txtFasesTfascon_s.Text = Clas_Main.ValidarCampo(rst("fases"), "")
        Else
            txtIdTfascon_s.Clear()
            txtQuant_fiosTfascon_s.Clear()
            txtFasesTfascon_s.Clear()
        End If
    End Sub

    '#################################################
    '  F A S E S    T E R C I Á R I O S              #
    '#################################################

    Private Sub btLocalizaFasesTer_Click(sender As Object, e As EventArgs) Handles btLocalizaFasesTer.Click
        ' Passes LocalizarFasesTer as the method name through the same helper used by the other
        ' phase buttons.
        PesquisarFasesConexao(Me, "LocalizarFasesTer", "")
    End Sub

End Class
