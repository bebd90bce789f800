' Teclas F3/Enter restantes, botões Limpar e atalhos do formulário.
Partial Public Class frmCadastroUnidadeSeccionadoraBaixaTensao

    ''' <summary>
    ''' F3 opens the `ctmt` search. Enter with a non-empty code fills the group through
    ''' LocalizarMediaTensao.
    ''' </summary>
    Private Sub txtCodIdCtmt_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCodIdCtmt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarMediaTensao(Me, "LocalizarMediaTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txtCodIdCtmt.Text <> "" Then LocalizarMediaTensao(txtCodIdCtmt.Text)
        End If
    End Sub

    ''' <summary>
    ''' F3 opens the same search as btLocalizaSubestacao, and Enter reads `sub` directly.
    ''' </summary>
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

    ''' <summary>
    ''' Like btLocalizaConjunto, F3 goes to PesquisarConjunto1.
    ''' </summary>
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

    ''' <summary>
    ''' F3 opens the same search as btLocalizaAreaLocalizacao, and Enter reads `tare` directly.
    ''' </summary>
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

    ''' <summary>
    ''' Clears the whole group, including the code, and puts focus back on the code box. Because the
    ''' code box is emptied too, Salvar's required-field check will report it until a new code is
    ''' entered.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(sender As Object, e As EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuantFiosTfascon.Clear()
        txtFasesTfascon.Clear()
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
    ''' This group has only an id and a code, so only those two boxes are cleared.
    ''' </summary>
    Private Sub btLimparTransformadoraDistribuicao_Click(sender As Object, e As EventArgs) Handles btLimparTransformadoraDistribuicao.Click
        txtIdUntrd.Clear()
        txtCodIdUntrd.Clear()
        txtCodIdUntrd.Focus()
    End Sub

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

    ''' <summary>
    ''' Besides the text boxes, both flags are reset to False, the same state LocalizarConjunto
    ''' leaves on a miss.
    ''' </summary>
    Private Sub btLimparConjunto_Click(sender As Object, e As EventArgs) Handles btLimparConjunto.Click
        txtIdConj.Clear()
        txtCodIdConj.Clear()
        txtNomConj.Clear()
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

    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E press the matching buttons, and Escape presses btFechar.
    ''' The form sees keys pressed in its child controls only when KeyPreview is enabled.
    ''' </summary>
    Private Sub frmCadastroUnidadeSeccionadoraBaixaTensao_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl is checked first, so Escape closes the form only when Ctrl is not held; Ctrl+Escape
        ' matches no case and does nothing.
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N 'Novo
                    e.SuppressKeyPress = True
                    ' PerformClick raises the button's Click event, so each shortcut goes through
                    ' the same handler as its button.
                    btNovo.PerformClick()
                Case Keys.S 'Salvar
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L 'Localizar
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
                Case Keys.E 'Excluir
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        ElseIf e.KeyCode = Keys.Escape Then 'Fechar
            e.SuppressKeyPress = True
            btFechar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Copies the owner's icon. The form must be shown with an owner, because Owner is used here
    ''' without a check.
    ''' </summary>
    Private Sub frmCadastroUnidadeSeccionadoraBaixaTensao_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
