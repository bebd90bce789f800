' Lets the user fill in a notable-point record by looking up related codes in several lookup
' tables and showing each match's id, code and description in the form's text boxes. Each search
' button calls a shared Pesquisar helper with this form and the name of a public Localizar method.
' Each Localizar method queries its table by `cod_id` in the schema named by
' `Integracao.BD_Dda_Nss`. It then either fills that table's boxes or clears the id and
' description boxes. The text boxes are the only state these methods share.
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Clas_Main
Imports ADODB
Partial Public Class frmCadastroPontoNotavel
    Inherits System.Windows.Forms.Form


#Region "Botões"

    Private Sub btFechar_Click(sender As Object, e As EventArgs) Handles btFechar.Click

        Close()

    End Sub

    Private Sub btLocalizaTipoPontoNotavel_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoPontoNotavel.Click

        ' The second argument is the exact name of the public `LocalizarTipoPontoNotavel` method
        ' below. Renaming either one without the other breaks the pairing.
        PesquisarTipoPontoNotavel(Me, "LocalizarTipoPontoNotavel", "")

    End Sub

    ''' <summary>
    ''' Looks up one `tponnot` row by its code and copies `id`, `cod_id` and `descr` into the three
    ''' Tponnot boxes. It is public so that it can be reached from outside the form, alongside the
    ''' other Localizar methods.
    ''' </summary>
    Public Sub LocalizarTipoPontoNotavel(ByVal idcodigo As String)

        Dim SQL As String
        Dim rs As New Recordset

        ' The code is placed inside quotes after doubling backslashes and then single quotes. For
        ' example, `O'B\1` becomes `O''B\\1`.
        SQL = "select * from " & Integracao.BD_Dda_Nss & ".`tponnot` " &
              "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        ' If `Query_Consult` returns False, none of the boxes are touched, so any earlier lookup
        ' result stays on screen.
        If Query_Consult(SQL, rs, True, True) Then
            With rs
                ' When no row matches, the id and description boxes are cleared and the typed code
                ' stays.
                If .RecordCount > 0 Then
                    ' On a match, the code box is rewritten from the row itself rather than kept
                    ' as typed.
                    txtIdTponnot.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTponnot.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTponnot.Text = ValidarCampo(.Fields("descr"), "")


                Else
                    txtIdTponnot.Clear()
                    txtDescrTponnot.Clear()
                End If
            End With
        End If

    End Sub

    Private Sub btLocalizaPosse_Click(sender As Object, e As EventArgs) Handles btLocalizaPosse.Click

        ' The string argument must match the name of `LocalizarPosse` below.
        PesquisarPosse(Me, "LocalizarPosse", "")

    End Sub

    ''' <summary>
    ''' Works like the `tponnot` lookup but reads `tpos` and writes to the Tpos boxes. When no row
    ''' matches, the typed code is kept and only the id and description boxes are cleared.
    ''' </summary>
    Public Sub LocalizarPosse(ByVal idcodigo As String)

        Dim SQL As String
        Dim rs As New Recordset

        SQL = "select * from " & Integracao.BD_Dda_Nss & ".`tpos` " &
              "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(SQL, rs, True, True) Then
            With rs
                If .RecordCount > 0 Then
                    txtIdTpos.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTpos.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTpos.Text = ValidarCampo(.Fields("descr"), "")

                Else
                    txtIdTpos.Clear()
                    txtDescrTpos.Clear()
                End If
            End With
        End If

    End Sub


    Private Sub btLocalizaTipoEstrutura_Click(sender As Object, e As EventArgs) Handles btLocalizaTipoEstrutura.Click

        PesquisarTipoEstrutura(Me, "LocalizarTipoEstrutura", "")

    End Sub

    ''' <summary>
    ''' Same lookup pattern against `testr`. Note that the code box it writes is named
    ''' `txCodIdTestr`.
    ''' </summary>
    Public Sub LocalizarTipoEstrutura(ByVal idcodigo As String)

        Dim SQL As String
        Dim rs As New Recordset

        SQL = "select * from " & Integracao.BD_Dda_Nss & ".`testr` " &
              "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(SQL, rs, True, True) Then
            With rs
                If .RecordCount > 0 Then
                    txtIdTestr.Text = Set_String_MySql(.Fields("id").Value, False)
                    txCodIdTestr.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTestr.Text = ValidarCampo(.Fields("descr"), "")

                Else
                    txtIdTestr.Clear()
                    txtDescrTestr.Clear()
                End If
            End With
        End If

    End Sub


    Private Sub btLocalizaMaterialEstrutura_Click(sender As Object, e As EventArgs) Handles btLocalizaMaterialEstrutura.Click

        PesquisarMaterialEstrutura(Me, "LocalizarMaterialEstrutura", "")

    End Sub

    ''' <summary>
    ''' Same lookup pattern against `testmat`, filling the Testmat boxes.
    ''' </summary>
    Public Sub LocalizarMaterialEstrutura(ByVal idcodigo As String)

        Dim SQL As String
        Dim rs As New Recordset

        SQL = "select * from " & Integracao.BD_Dda_Nss & ".`testmat` " &
              "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(SQL, rs, True, True) Then
            With rs
                If .RecordCount > 0 Then
                    txtIdTestmat.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTestmat.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtDescrTestmat.Text = ValidarCampo(.Fields("descr"), "")

                Else
                    txtIdTestmat.Clear()
                    txtDescrTestmat.Clear()
                End If
            End With
        End If

    End Sub


    Private Sub btLocalizaEsforcoEstrutura_Click(sender As Object, e As EventArgs) Handles btLocalizaEsforcoEstrutura.Click

        PesquisarEsforcoEstrutura(Me, "LocalizarEsforcoEstrutura", "")

    End Sub

    ''' <summary>
    ''' Unlike the other lookups, this one also reads the `esf` column from `testesf` into its own
    ''' box.
    ''' </summary>
    Public Sub LocalizarEsforcoEstrutura(ByVal idcodigo As String)

        Dim SQL As String
        Dim rs As New Recordset

        SQL = "select * from " & Integracao.BD_Dda_Nss & ".`testesf` " &
              "where `cod_id` = '" & Replace(Replace(idcodigo, "\", "\\"), "'", "''") & "'"

        If Query_Consult(SQL, rs, True, True) Then
            With rs
                If .RecordCount > 0 Then
                    txtIdTestesf.Text = Set_String_MySql(.Fields("id").Value, False)
                    txtCodIdTestesf.Text = ValidarCampo(.Fields("cod_id"), "")
                    txtEsfTestesf.Text = Set_String_MySql(.Fields("esf").Value, False)
                    txtDescrTestesf.Text = ValidarCampo(.Fields("descr"), "")

                Else
                    ' The `esf` box is cleared along with id and description, so no effort value
                    ' from an earlier match is left beside an unmatched code.
                    txtIdTestesf.Clear()
                    txtEsfTestesf.Clear()
                    txtDescrTestesf.Clear()
                End If
            End With
        End If

    End Sub


    Private Sub btLocalizaAlturaEstrutura_Click(sender As Object, e As EventArgs) Handles btLocalizaAlturaEstrutura.Click

        ' The string argument names the method the search is expected to reach, following the same
        ' pairing as the other buttons.
        PesquisarAlturaEstrutura(Me, "LocalizarAlturaEstrutura", "")

    End Sub

#End Region


End Class
