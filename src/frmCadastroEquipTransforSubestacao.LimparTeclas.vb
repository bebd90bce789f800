' Adds keyboard and clear-button behaviour to a form for registering substation transformer
' equipment, where each lookup field group pairs a typed code box with an Id box and one or more
' descriptive boxes. For each group, F3 in the code box opens a search through a Pesquisar routine
' and Enter looks the typed code up directly through the matching Localizar routine. Each Limpar
' button empties its group's boxes and returns focus to the code box, so the next F3 or Enter
' starts from a blank lookup. Form-level shortcuts route Ctrl+N, Ctrl+S, Ctrl+L, Ctrl+E and Escape
' to the main command buttons.
Partial Public Class frmCadastroEquipTransforSubestação
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Id box is cleared together with the code and descriptive boxes, so no Id from an earlier
    ''' lookup stays next to an empty code. Focus then goes to the code box, where F3 or Enter can
    ''' start a new lookup at once.
    ''' </summary>
    Private Sub btLimparPotenciaNominal_Click(sender As System.Object, e As System.EventArgs) Handles btLimparPotenciaNominal.Click
        txtIdTpotaprt.Clear()
        txtCodIdTpotaprt.Clear()
        txtPotTpotaprt.Clear()
        txtDescrTpotaprt.Clear()
        txtCodIdTpotaprt.Focus()
    End Sub

    Private Sub btLimparEsquemaLigacao_Click(sender As System.Object, e As System.EventArgs) Handles btLimparEsquemaLigacao.Click
        txtIdTlig.Clear()
        txtCodIdTlig.Clear()
        txtDescrTlig.Clear()
        txtCodIdTlig.Focus()
    End Sub

    Private Sub btLimparPosse_Click(sender As System.Object, e As System.EventArgs) Handles btLimparPosse.Click
        txtIdTpos.Clear()
        txtCodIdTpos.Clear()
        txtDescrTpos.Clear()
        txtCodIdTpos.Focus()
    End Sub

    ''' <summary>
    ''' This group holds a wire count and a phases box instead of a single description, and both are
    ''' emptied with the code and Id.
    ''' </summary>
    Private Sub btLimparFasesConexao_Click(sender As System.Object, e As System.EventArgs) Handles btLimparFasesConexao.Click
        txtIdTfascon.Clear()
        txtCodIdTfascon.Clear()
        txtQuant_fiosTfascon.Clear()
        txtFasesTfascon.Clear()
        txtCodIdTfascon.Focus()
    End Sub

    Private Sub btLimparTensaoPrim_Click(sender As System.Object, e As System.EventArgs) Handles btLimparTensaoPrim.Click
        txtIdTten_pri.Clear()
        txtCodIdTten_pri.Clear()
        txtTenTten_pri.Clear()
        txtDescrTten_pri.Clear()
        txtCodIdTten_pri.Focus()
    End Sub

    Private Sub btLimparTensaoSec_Click(sender As System.Object, e As System.EventArgs) Handles btLimparTensaoSec.Click
        txtIdTten_sec.Clear()
        txtCodIdTten_sec.Clear()
        txtTenTten_sec.Clear()
        txtDescrTten_sec.Clear()
        txtCodIdTten_sec.Focus()
    End Sub

    Private Sub btLimparTensaoTerc_Click(sender As System.Object, e As System.EventArgs) Handles btLimparTensaoTerc.Click
        txtIdTten_ter.Clear()
        txtCodIdTten_ter.Clear()
        txtTenTten_ter.Clear()
        txtDescrTten_ter.Clear()
        txtCodIdTten_ter.Focus()
    End Sub

    ''' <summary>
    ''' This group's descriptive box is txtDescTsitcont, so any new box added to the group must be
    ''' cleared here as well.
    ''' </summary>
    Private Sub btLimparSituacaoContabil_Click(sender As System.Object, e As System.EventArgs) Handles btLimparSituacaoContabil.Click
        txtIdTsitcont.Clear()
        txtCodIdTsitcont.Clear()
        txtDescTsitcont.Clear()
        txtCodIdTsitcont.Focus()
    End Sub

    ''' <summary>
    ''' The F3 and Enter handlers all follow this shape. SuppressKeyPress stops the key from
    ''' reaching the text box after it is handled. The search call gets the form, the name of the
    ''' matching Localizar routine as a string, and an empty string.
    ''' </summary>
    Private Sub txtCodIdTclaten_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTclaten.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarClasseTensao(Me, "LocalizarClasseTensao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Only a completely empty box is skipped. A code made only of spaces is still passed
            ' to the lookup.
            If Not txtCodIdTclaten.Text = "" Then
                LocalizarClasseTensao(txtCodIdTclaten.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTpotaprt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTpotaprt.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPotenciaNominal(Me, "LocalizarPotenciaNominal", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTpotaprt.Text = "" Then
                LocalizarPotenciaNominal(txtCodIdTpotaprt.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTlig_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTlig.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarEsquemaLigacao(Me, "LocalizarEsquemaLigacao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTlig.Text = "" Then
                LocalizarEsquemaLigacao(txtCodIdTlig.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTpos_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTpos.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarPosse(Me, "LocalizarPosse", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTpos.Text = "" Then
                LocalizarPosse(txtCodIdTpos.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTfascon_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTfascon.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarFasesConexao(Me, "LocalizarFasesConexao", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTfascon.Text = "" Then
                LocalizarFasesConexao(txtCodIdTfascon.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The primary, secondary and tertiary voltage boxes share PesquisarTensao. Only the routine
    ''' name passed in differs, for example "LocalizarTensaoSec" for the secondary box, so changing
    ''' that string changes which field the search is tied to.
    ''' </summary>
    Private Sub txtCodIdTten_pri_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTten_pri.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensaoPrim", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTten_pri.Text = "" Then
                LocalizarTensaoPrim(txtCodIdTten_pri.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTten_sec_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTten_sec.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensaoSec", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTten_sec.Text = "" Then
                LocalizarTensaoSec(txtCodIdTten_sec.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTten_ter_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTten_ter.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarTensao(Me, "LocalizarTensaoTer", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTten_ter.Text = "" Then
                LocalizarTensaoTer(txtCodIdTten_ter.Text)
            End If
        End If
    End Sub

    Private Sub txtCodIdTsitcont_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCodIdTsitcont.KeyDown
        If e.KeyCode = Keys.F3 Then
            e.SuppressKeyPress = True
            PesquisarSituacaoContabil(Me, "LocalizarSituacaoContabil", "")
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If Not txtCodIdTsitcont.Text = "" Then
                LocalizarSituacaoContabil(txtCodIdTsitcont.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+N, Ctrl+S, Ctrl+L and Ctrl+E map to new, save, search and delete. Any other Ctrl
    ''' combination passes through untouched. The Else branch means Escape closes the form only when
    ''' Ctrl is not held, so Ctrl+Escape does nothing here.
    ''' </summary>
    Private Sub frmCadastroEquipTransforSubestação_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control Then
            Select Case e.KeyCode
                Case Keys.N
                    e.SuppressKeyPress = True
                    ' PerformClick runs the button's own Click handling, so each shortcut behaves
                    ' the same as clicking the button.
                    Me.btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    Me.btSalvar.PerformClick()
                Case Keys.L
                    e.SuppressKeyPress = True
                    Me.btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    Me.btExcluir.PerformClick()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    Me.btFechar.PerformClick()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The icon is copied from the owning form, so this form has to be shown with an Owner set;
    ''' when Owner is Nothing, reading its Icon throws.
    ''' </summary>
    Private Sub frmCadastroEquipTransforSubestação_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.Icon = Me.Owner.Icon
    End Sub

End Class
