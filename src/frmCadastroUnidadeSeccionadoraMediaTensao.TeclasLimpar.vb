' Partial form code that wires keyboard shortcuts and per-group clear buttons for a registration
' screen. Four code text boxes respond to F3 by calling a search routine with the form, a routine
' name and an empty string, and respond to Enter by calling a lookup with the typed code. Each
' clear button empties one related group of fields (hidden id, code and descriptive fields) and
' returns focus to that group's code box so a new code can be entered. Form-level Ctrl shortcuts
' and Escape are forwarded to the main action buttons through PerformClick, and on load the form
' takes its owner's icon.
Partial Public Class frmCadastroUnidadeSeccionadoraMediaTensao
    Inherits System.Windows.Forms.Form

#Region " KeyDown "

    Private Sub txtCodIdCtmt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' Suppressing the key keeps it from reaching KeyPress and the text box, so F3 and
            ' Enter insert no character and cause no beep; the other three code boxes follow the
            ' same pattern.
            e.SuppressKeyPress = True
            PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Enter on an empty box does nothing; any other text is passed as it stands,
            ' untrimmed, so a box holding only spaces still triggers a lookup with "  ".
            If txtCodIdCtmt.Text <> "" Then LocalizarMediaTensao(txtCodIdCtmt.Text)
        End If
    End Sub


    Private Sub txtCodIdSub_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdSub.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSubestacao(Me, "LocalizarSubestacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdSub.Text <> "" Then LocalizarSubestacao(txtCodIdSub.Text)
        End If
    End Sub


    Private Sub txtCodIdConj_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdConj.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarConjunto1(Me, "LocalizarConjunto", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdConj.Text <> "" Then LocalizarConjunto(txtCodIdConj.Text)
        End If
    End Sub
   

    Private Sub txtCodIdTare_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdTare.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarAreaLocalizacao(Me, "LocalizarAreaLocalizacao", "")
        End If

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdTare.Text <> "" Then LocalizarAreaLocalizacao(txtCodIdTare.Text)
        End If
    End Sub


#End Region

#Region "Botoes de Limpar"

    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        ' The hidden id is cleared together with the visible fields, so the group is left with no
        ' id for a code that is no longer shown.
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuantFiosTfascon.Clear()
        txtFasesTfascon.Clear()
        ' Focus goes back to the code box, where a new code can be typed straight away.
        txtCodIdTfascon.Focus()
    End Sub


    Private Sub btLimparSituacaoAtivacao_Click(sender As Object, e As EventArgs) Handles btLimparSituacaoAtivacao.Click
        txtIdTsitati.Clear()
        txtCodIdTsitati.Clear()
        txtDescrTsitati.Clear()
        txtCodIdTsitati.Focus()
    End Sub


    Private Sub btLimparTipoUnidade_Click(sender As Object, e As EventArgs) Handles btLimparTipoUnidade.Click
        txtIdTuni.Clear()
        txtCodIdTuni.Clear()
        txtUnidadeTuni.Clear()
        txtDescrTuni.Clear()
        txtCodIdTuni.Focus()
    End Sub


    Private Sub btLimparPosicaoNormalOperacao_Click(sender As Object, e As EventArgs) Handles btLimparPosicaoNormalOperacao.Click
        txtIdTnorope.Clear()
        txtCodIdTnorope.Clear()
        txtDescrTnorope.Clear()
        txtCodIdTnorope.Focus()
    End Sub

    Private Sub btLimparEloFusivel_Click(sender As Object, e As EventArgs) Handles btLimparEloFusivel.Click
        txtIdTcapelfu.Clear()
        txtCodIdTcapelfu.Clear()
        txtDescrTcapelfu.Clear()
        txtCodIdTcapelfu.Focus()
    End Sub

    Private Sub btLimparCorrenteNominal_Click(sender As Object, e As EventArgs) Handles btLimparCorrenteNominal.Click
        txtIdTcor.Clear()
        txtCodIdTcor.Clear()
        txtCorrTcor.Clear()
        txtDescrTcor.Clear()
        txtCodIdTcor.Focus()
    End Sub

    Private Sub btLimparPosse_Click(sender As Object, e As EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub

    ''' <summary>
    ''' This group shows only the code field; its hidden id is cleared with it.
    ''' </summary>
    Private Sub btLimparTransformadoraSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraSubestacao.Click
        txtIdUntrs.Clear()
        txtCodIdUntrs.Clear()
        txtCodIdUntrs.Focus()
    End Sub

    Private Sub btLimparMediaTensao_Click(sender As Object, e As EventArgs) Handles btLimparMediaTensao.Click
        txtIdCtmt.Clear()
        txtCodIdCtmt.Clear()
        txtNomCtmt.Clear()
        txtCodIdCtmt.Focus()
    End Sub

    Private Sub btLimparSubestacao_Click(sender As Object, e As EventArgs) Handles btLimparSubestacao.Click
        txtIdSub.Clear()
        txtCodIdSub.Clear()
        txtNomSub.Clear()
        txtCodIdSub.Focus()
    End Sub

    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
        ' Only this group also resets check boxes; both are set to unchecked rather than restored
        ' to an earlier value.
        chkSistInteConj.Checked = False
        chkSistSsubtConj.Checked = False
        txtCodIdConj.Focus()
    End Sub

    Private Sub btLimparAreaLocalizacao_Click(sender As Object, e As EventArgs) Handles btLimparAreaLocalizacao.Click
        txtIdTare.Clear()
        txtCodIdTare.Clear()
        txtDescrTare.Clear()
        txtCodIdTare.Focus()
    End Sub


#End Region

#Region " Outros "

    Private Sub frmCadastroUnidadeSeccionadoraMediaTensao_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl combinations are checked first, so Escape acts only when Ctrl is not held;
        ' Ctrl+Escape and any unlisted Ctrl key fall through without being suppressed.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    ' PerformClick raises the button's Click event, so each shortcut runs the same
                    ' handler as a mouse click on that button.
                    btNovo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L  'Localizar
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape 'Fechar
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroUnidadeSeccionadoraMediaTensao_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Reads Me.Owner, so this form relies on being shown with an owner set.
        Me.Icon = Me.Owner.Icon
    End Sub

#End Region

End Class
