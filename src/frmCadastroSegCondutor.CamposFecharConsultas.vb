' Runs the cable lookups on the conductor form. Each Localizar button passes the form and the name
' of a public Localizar method to a shared Pesquisar search routine. Each Localizar method takes a
' code and queries one lookup table in the Integracao.BD_Dda_Nss schema by cod_id. It then fills
' that slot's id, code and description text boxes. Geometry reads tcabogeom, formation reads
' tcabofor, the three phase gauges and the neutral read tcabobit, and the material lookups read
' tcabomat, each into its own set of boxes.
Imports ADODB
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL

Partial Public Class frmCadastroSegCondutor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every backslash and then every single quote, so the code cannot end the quoted
    ''' literal it is placed in. For example, a\b'c becomes a\\b''c, and the SQL then reads cod_id =
    ''' 'a\\b''c'. Each lookup below wraps its code in this before building its query.
    ''' </summary>
    Private Shared Function EscaparSql(valor As String) As String
        Return Replace(Replace(valor, "\", "\\"), "'", "''")
    End Function

    Private Sub btFechar_Click(sender As System.Object, e As System.EventArgs) Handles btFechar.Click
        Me.Close()
    End Sub

#Region "LocalizarTipoGeometriaCabo"
    Private Sub btLocalizarTipoGeometriaCabo_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoGeometriaCabo.Click
        ' The string passed is spelled exactly like the public method below, and the empty last
        ' argument is handed on unchanged.
        Call PesquisarTipoGeometriaCabo(Me, "LocalizarTipoGeometriaCabo", "")
    End Sub

    ''' <summary>
    ''' Fills the geometry id, code and description from the row whose cod_id equals the given code.
    ''' If no row is found, the id and description are cleared and the typed code stays.
    ''' </summary>
    Public Sub LocalizarTipoGeometriaCabo(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        ' The table is qualified with the schema from Integracao.BD_Dda_Nss, and cod_id is
        ' compared as text. For example, the code 07 gives where `cod_id` = '07', so a code typed
        ' as 7 would not match that row.
        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabogeom` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        ' If Query_Consult returns False, none of the three boxes is touched, so whatever they
        ' held before stays on screen.
        If Query_Consult(sSql, Rst, True, True) Then
            ' Only the current row is read, so if several rows share the cod_id, just that one
            ' fills the boxes.
            If Rst.RecordCount > 0 Then
                ' The id goes through Set_String_MySql on the raw value, while code and
                ' description pass the Field object itself to ValidarCampo with an empty second
                ' argument.
                txtIdTcabogeom.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabogeom.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabogeom.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                ' The code box is left alone on a miss, so the code the user typed stays visible
                ' while the stale id and description are removed.
                txtIdTcabogeom.Clear()
                txtDescrTcabogeom.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoFormacaoCabo"
    ''' <summary>
    ''' Same hand-off as the geometry button. The name given must match LocalizarTipoFormacaoCabo.
    ''' </summary>
    Private Sub btLocalizarTipoFormacaoCabo_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoFormacaoCabo.Click
        Call PesquisarTipoFormacaoCabo(Me, "LocalizarTipoFormacaoCabo", "")
    End Sub

    ''' <summary>
    ''' Same pattern as the geometry lookup, against tcabofor.
    ''' </summary>
    Public Sub LocalizarTipoFormacaoCabo(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        ' Only the table differs from the geometry query. With no match, the formation id and
        ' description are cleared and the code is kept.
        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabofor` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabofor.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabofor.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabofor.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabofor.Clear()
                txtDescrTcabofor.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoBitolaFase1"
    Private Sub btLocalizarTipoBitolaFase1_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoBitolaFase1.Click
        ' Phases 1, 2, 3 and the neutral all use PesquisarTipoBitolaFase. Only the method name
        ' passed tells them apart.
        Call PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase1", "")
    End Sub
    ''' <summary>
    ''' Fills the phase-1 gauge boxes, the ones ending in _1, from tcabobit. The phase 2, phase 3
    ''' and neutral methods run the same query and differ only in the box set they write.
    ''' </summary>
    Public Sub LocalizarTipoBitolaFase1(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        ' For example, code X in phase 1 and again in phase 2 resolves to the same tcabobit row,
        ' written into two separate box sets.
        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabobit` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabobit_1.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabobit_1.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabobit_1.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabobit_1.Clear()
                txtDescrTcabobit_1.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoBitolaFase2"
    Private Sub btLocalizarTipoBitolaFase2_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoBitolaFase2.Click
        Call PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase2", "")
    End Sub
    ''' <summary>
    ''' Writes only the _2 boxes. A miss clears the phase-2 id and description, and phases 1, 3 and
    ''' neutral are left untouched.
    ''' </summary>
    Public Sub LocalizarTipoBitolaFase2(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabobit` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabobit_2.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabobit_2.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabobit_2.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabobit_2.Clear()
                txtDescrTcabobit_2.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoBitolaFase3"
    Private Sub btLocalizarTipoBitolaFase3_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoBitolaFase3.Click
        Call PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaFase3", "")
    End Sub

    ''' <summary>
    ''' Writes only the _3 boxes. The query and the miss handling match phases 1 and 2.
    ''' </summary>
    Public Sub LocalizarTipoBitolaFase3(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabobit` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabobit_3.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabobit_3.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabobit_3.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabobit_3.Clear()
                txtDescrTcabobit_3.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoBitolaNeutro"
    Private Sub btLocalizarTipoBitolaNeutro_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoBitolaNeutro.Click
        ' The neutral gauge reuses the phase gauge search and is set apart only by the method name
        ' passed.
        Call PesquisarTipoBitolaFase(Me, "LocalizarTipoBitolaNeutro", "")
    End Sub

    ''' <summary>
    ''' Fills the neutral gauge boxes. If no row is found, the id and description are cleared.
    ''' </summary>
    Public Sub LocalizarTipoBitolaNeutro(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        ' Reads the same tcabobit table as the phases. The difference is that the result lands in
        ' the _neu boxes.
        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabobit` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabobit_neu.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabobit_neu.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabobit_neu.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabobit_neu.Clear()
                txtDescrTcabobit_neu.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoMaterialFase1"
    Private Sub btLocalizarTipoMaterialFase1_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoMaterialFase1.Click
        ' The material buttons share PesquisarTipoMaterialFase, each passing its own method name.
        Call PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase1", "")
    End Sub
    ''' <summary>
    ''' Fills the phase-1 material boxes from tcabomat, following the same miss and failure rules as
    ''' the gauge lookups.
    ''' </summary>
    Public Sub LocalizarTipoMaterialFase1(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabomat` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabomat_1.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabomat_1.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabomat_1.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabomat_1.Clear()
                txtDescrTcabomat_1.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoMaterialFase2"
    Private Sub btLocalizarTipoMaterialFase2_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoMaterialFase2.Click
        Call PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase2", "")
    End Sub
    ''' <summary>
    ''' Phase-2 material lookup, writing only the _2 material boxes. A miss leaves phase 1 as it
    ''' was.
    ''' </summary>
    Public Sub LocalizarTipoMaterialFase2(idcodigo As String)
        Dim sSql As String
        Dim Rst As New ADODB.Recordset

        sSql = "select * from " & Integracao.BD_Dda_Nss & ".`tcabomat` where `cod_id` = " & "'" & EscaparSql(idcodigo) & "'"

        If Query_Consult(sSql, Rst, True, True) Then
            If Rst.RecordCount > 0 Then
                txtIdTcabomat_2.Text = Set_String_MySql(Rst.Fields("id").Value, False)
                txtCodIdTcabomat_2.Text = ValidarCampo(Rst.Fields("cod_id"), "")
                txtDescrTcabomat_2.Text = ValidarCampo(Rst.Fields("descr"), "")
            Else
                txtIdTcabomat_2.Clear()
                txtDescrTcabomat_2.Clear()
            End If
        End If
    End Sub
#End Region

#Region "LocalizarTipoMaterialFase3"
    ''' <summary>
    ''' Passes the phase-3 material name to the shared material search, following the phase 1 and 2
    ''' pattern.
    ''' </summary>
    Private Sub btLocalizarTipoMaterialFase3_Click(sender As System.Object, e As System.EventArgs) Handles btLocalizarTipoMaterialFase3.Click
        Call PesquisarTipoMaterialFase(Me, "LocalizarTipoMaterialFase3", "")
    End Sub
#End Region

End Class
