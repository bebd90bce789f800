' Saves one record of management indicators from this form and wires its keyboard behaviour.
' Salvar passes the field controls to TestarCampos and stops if it returns a message. It then
' checks txtId and builds one SET list that becomes an INSERT when txtId is empty or an UPDATE of
' that id otherwise. After an insert it writes the new id into txtId. Key handlers filter typing
' in the numeric boxes and map Ctrl shortcuts and Escape to the form's buttons, and Load copies
' the owner's icon.
Imports Falcon_Sup
Imports Falcon_Sup.Clas_Main
Imports Falcon_Sup.Clas_MySQL
Imports Falcon_Sup.Mod_Hand
Imports Falcon_Sup.Mod_Head

Partial Public Class frmCadastroIndicadoresGerenciais
    Inherits System.Windows.Forms.Form

    Private Sub Salvar()
        ' The 57 slots, 0 to 56, list the boxes in the same order as the columns from cod_id to
        ' nmorpop in the SET list below. txtId and txtDescr are not in this array, so TestarCampos
        ' does not see them.
        Dim controles(0 To 56) As Control
        controles(0) = txtCod_id
        controles(1) = txtDist
        controles(2) = txtMun
        controles(3) = txtMes
        controles(4) = txtAno
        controles(5) = txtNcm
        controles(6) = txtNfemc
        controles(7) = txtNfecdcl
        controles(8) = txtNfecdsl
        controles(9) = txtNfe
        controles(10) = txtNfeau
        controles(11) = txtNfear
        controles(12) = txtNlsbr
        controles(13) = txtNlebr
        controles(14) = txtNlsbu
        controles(15) = txtNlebu
        controles(16) = txtNlsga
        controles(17) = txtNlega
        controles(18) = txtNvlbu
        controles(19) = txtNvlbr
        controles(20) = txtNvlbup
        controles(21) = txtNvlbrp
        controles(22) = txtNrusar
        controles(23) = txtNruedpar
        controles(24) = txtNrusau
        controles(25) = txtNruedpau
        controles(26) = txtNrnsar
        controles(27) = txtNrnedpar
        controles(28) = txtNrnsau
        controles(29) = txtNrnedpau
        controles(30) = txtNcr
        controles(31) = txtNcres
        controles(32) = txtNcind
        controles(33) = txtNcsp
        controles(34) = txtNcpp
        controles(35) = txtNcip
        controles(36) = txtNcco
        controles(37) = txtNccp
        controles(38) = txtNcsde
        controles(39) = txtNcrde
        controles(40) = txtMinvc
        controles(41) = txtMaxvc
        controles(42) = txtVmc
        controles(43) = txtVtp
        controles(44) = txtNsa
        controles(45) = txtNea
        controles(46) = txtNimp
        controles(47) = txtNsm
        controles(48) = txtNpad
        controles(49) = txtNii
        controles(50) = txtNtoi
        controles(51) = txtNacdfpr
        controles(52) = txtNmorfpr
        controles(53) = txtNacdftr
        controles(54) = txtNmorftr
        controles(55) = txtNacdpop
        controles(56) = txtNmorpop

        ' An empty result means every field passed. Any other text is shown as the warning, and
        ' the method returns before any SQL is built.
        Dim validacao As String = TestarCampos(controles)

        If validacao.Length > 0 Then
            MsgBox(validacao, vbExclamation, "Atenção")
            Return
        End If

        ' An empty txtId means a new record. Text such as "12" parses and later gives "where `id`
        ' =12", while "12a" fails TryParse and stops the save with this message.
        Dim idRegistro As Long
        If txtId.Text.Length > 0 AndAlso Not Long.TryParse(txtId.Text, idRegistro) Then
            MsgBox("Código do registro inválido.", vbExclamation, "Atenção")
            Return
        End If

        ' Integracao.BD_Bdgd qualifies the table with a schema name. The backticks let tabela hold
        ' a table name that needs quoting.
        Dim SQL As String = "insert into " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' Only the leading verb changes. MySQL accepts the same "set col=value" list for both
        ' INSERT and UPDATE, so one column list serves both cases.
        If txtId.Text.Length > 0 Then SQL = "update " & Integracao.BD_Bdgd & ".`" & tabela & "` set "

        ' cod_id, dist and descr are text columns and are wrapped in single quotes. Every other
        ' column takes the result of Set_Double_MySql unquoted.
        SQL &= "`cod_id`='" & Set_String_MySql(txtCod_id.Text, True) & "',"
        SQL &= "`dist`='" & Set_String_MySql(txtDist.Text, True) & "',"
        SQL &= "`mun`=" & Set_Double_MySql(txtMun.Text) & ","
        SQL &= "`mes`=" & Set_Double_MySql(txtMes.Text) & ","
        SQL &= "`ano`=" & Set_Double_MySql(txtAno.Text) & ","
        SQL &= "`ncm`=" & Set_Double_MySql(txtNcm.Text) & ","
        SQL &= "`nfemc`=" & Set_Double_MySql(txtNfemc.Text) & ","
        SQL &= "`nfecdcl`=" & Set_Double_MySql(txtNfecdcl.Text) & ","
        SQL &= "`nfecdsl`=" & Set_Double_MySql(txtNfecdsl.Text) & ","
        SQL &= "`nfe`=" & Set_Double_MySql(txtNfe.Text) & ","
        SQL &= "`nfeau`=" & Set_Double_MySql(txtNfeau.Text) & ","
        SQL &= "`nfear`=" & Set_Double_MySql(txtNfear.Text) & ","
        SQL &= "`nlsbr`=" & Set_Double_MySql(txtNlsbr.Text) & ","
        SQL &= "`nlebr`=" & Set_Double_MySql(txtNlebr.Text) & ","
        SQL &= "`nlsbu`=" & Set_Double_MySql(txtNlsbu.Text) & ","
        SQL &= "`nlebu`=" & Set_Double_MySql(txtNlebu.Text) & ","
        SQL &= "`nlsga`=" & Set_Double_MySql(txtNlsga.Text) & ","
        SQL &= "`nlega`=" & Set_Double_MySql(txtNlega.Text) & ","
        SQL &= "`nvlbu`=" & Set_Double_MySql(txtNvlbu.Text) & ","
        SQL &= "`nvlbr`=" & Set_Double_MySql(txtNvlbr.Text) & ","
        SQL &= "`nvlbup`=" & Set_Double_MySql(txtNvlbup.Text) & ","
        SQL &= "`nvlbrp`=" & Set_Double_MySql(txtNvlbrp.Text) & ","

        SQL &= "`nrusar`=" & Set_Double_MySql(txtNrusar.Text) & ","
        SQL &= "`nruedpar`=" & Set_Double_MySql(txtNruedpar.Text) & ","
        SQL &= "`nrusau`=" & Set_Double_MySql(txtNrusau.Text) & ","
        SQL &= "`nruedpau`=" & Set_Double_MySql(txtNruedpau.Text) & ","

        SQL &= "`nrnsar`=" & Set_Double_MySql(txtNrnsar.Text) & ","
        SQL &= "`nrnedpar`=" & Set_Double_MySql(txtNrnedpar.Text) & ","
        SQL &= "`nrnsau`=" & Set_Double_MySql(txtNrnsau.Text) & ","
        SQL &= "`nrnedpau`=" & Set_Double_MySql(txtNrnedpau.Text) & ","

        SQL &= "`ncr`=" & Set_Double_MySql(txtNcr.Text) & ","
        SQL &= "`ncres`=" & Set_Double_MySql(txtNcres.Text) & ","
        SQL &= "`ncind`=" & Set_Double_MySql(txtNcind.Text) & ","
        SQL &= "`ncsp`=" & Set_Double_MySql(txtNcsp.Text) & ","
        SQL &= "`ncpp`=" & Set_Double_MySql(txtNcpp.Text) & ","
        SQL &= "`ncip`=" & Set_Double_MySql(txtNcip.Text) & ","
        SQL &= "`ncco`=" & Set_Double_MySql(txtNcco.Text) & ","
        SQL &= "`nccp`=" & Set_Double_MySql(txtNccp.Text) & ","
        SQL &= "`ncsde`=" & Set_Double_MySql(txtNcsde.Text) & ","
        SQL &= "`ncrde`=" & Set_Double_MySql(txtNcrde.Text) & ","
        SQL &= "`minvc`=" & Set_Double_MySql(txtMinvc.Text) & ","
        SQL &= "`maxvc`=" & Set_Double_MySql(txtMaxvc.Text) & ","
        SQL &= "`vmc`=" & Set_Double_MySql(txtVmc.Text) & ","
        SQL &= "`vtp`=" & Set_Double_MySql(txtVtp.Text) & ","
        SQL &= "`nsa`=" & Set_Double_MySql(txtNsa.Text) & ","
        SQL &= "`nea`=" & Set_Double_MySql(txtNea.Text) & ","
        SQL &= "`nimp`=" & Set_Double_MySql(txtNimp.Text) & ","
        SQL &= "`nsm`=" & Set_Double_MySql(txtNsm.Text) & ","
        SQL &= "`npad`=" & Set_Double_MySql(txtNpad.Text) & ","
        SQL &= "`nii`=" & Set_Double_MySql(txtNii.Text) & ","
        SQL &= "`ntoi`=" & Set_Double_MySql(txtNtoi.Text) & ","
        SQL &= "`nacdfpr`=" & Set_Double_MySql(txtNacdfpr.Text) & ","
        SQL &= "`nmorfpr`=" & Set_Double_MySql(txtNmorfpr.Text) & ","
        SQL &= "`nacdftr`=" & Set_Double_MySql(txtNacdftr.Text) & ","
        SQL &= "`nmorftr`=" & Set_Double_MySql(txtNmorftr.Text) & ","
        SQL &= "`nacdpop`=" & Set_Double_MySql(txtNacdpop.Text) & ","
        SQL &= "`nmorpop`=" & Set_Double_MySql(txtNmorpop.Text) & ","

        ' descr is the last assignment and has no trailing comma, so the list ends cleanly before
        ' the optional WHERE clause.
        SQL &= "`descr`='" & Set_String_MySql(txtDescr.Text, True) & "'"


        ' Formatting with InvariantCulture keeps the id as plain digits whatever the user's
        ' regional settings are. Without this WHERE, the UPDATE would rewrite every row of the
        ' table.
        If txtId.Text.Length > 0 Then SQL &= " where `id` =" & idRegistro.ToString(System.Globalization.CultureInfo.InvariantCulture)

        ' If Execute returns False, the method leaves at once. txtId stays as it was and no
        ' success message is shown.
        If Not Execute(SQL, True, True, 0) Then Return

        ' This runs only after an insert. Storing the new id means a second save from the same
        ' screen takes the update branch instead of inserting a duplicate row.
        If txtId.Text.Length = 0 Then
            txtId.Text = CStr(Get_Last_Insert_ID(tabela, ""))
        End If

        MsgBox("Registro salvo com sucesso.", vbInformation, "Salvo.")
    End Sub

    ''' <summary>
    ''' After Form_Clear, focus moves to txtCod_id, the first control in the save order.
    ''' </summary>
    Private Sub btNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNovo.Click
        Form_Clear(Me)
        txtCod_id.Focus()
    End Sub

    ''' <summary>
    ''' This covers the numeric columns except mun, mes and ano, which use the integer handler
    ''' below. cod_id, dist and descr get no filter because they are saved as quoted text.
    ''' </summary>
    Private Sub txtSomenteDouble_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNcm.KeyPress, txtNfemc.KeyPress, txtNfecdcl.KeyPress, txtNfecdsl.KeyPress, txtNfe.KeyPress, txtNfeau.KeyPress, _
            txtNfear.KeyPress, txtNlsbr.KeyPress, txtNlebr.KeyPress, txtNlsbu.KeyPress, txtNlebu.KeyPress, txtNlsga.KeyPress, _
            txtNlega.KeyPress, txtNvlbu.KeyPress, txtNvlbr.KeyPress, txtNvlbup.KeyPress, txtNvlbrp.KeyPress, txtNrusar.KeyPress, _
            txtNruedpar.KeyPress, txtNrusau.KeyPress, txtNruedpau.KeyPress, txtNrnsar.KeyPress, txtNrnedpar.KeyPress, txtNrnsau.KeyPress, _
            txtNrnedpau.KeyPress, txtNcr.KeyPress, txtNcres.KeyPress, txtNcind.KeyPress, txtNcsp.KeyPress, txtNcpp.KeyPress, _
            txtNcip.KeyPress, txtNcco.KeyPress, txtNccp.KeyPress, txtNcsde.KeyPress, txtNcrde.KeyPress, txtMinvc.KeyPress, _
            txtMaxvc.KeyPress, txtVmc.KeyPress, txtVtp.KeyPress, txtNsa.KeyPress, txtNea.KeyPress, txtNimp.KeyPress, _
            txtNsm.KeyPress, txtNpad.KeyPress, txtNii.KeyPress, txtNtoi.KeyPress, txtNacdfpr.KeyPress, txtNmorfpr.KeyPress, _
            txtNacdftr.KeyPress, txtNmorftr.KeyPress, txtNacdpop.KeyPress, txtNmorpop.KeyPress
        SomenteDouble(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' mun, mes and ano take only whole numbers. They are still saved through Set_Double_MySql like
    ''' the other numeric fields.
    ''' </summary>
    Private Sub txtSomenteInteger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMun.KeyPress, txtMes.KeyPress, txtAno.KeyPress
        SomenteInteger(e.KeyChar, sender, False)
    End Sub

    ''' <summary>
    ''' WinForms passes keys typed inside child controls to this handler only when the form's
    ''' KeyPreview is on. Each shortcut runs the same Click handler as pressing the button.
    ''' </summary>
    Private Sub frmCadastroIndicadoresGerenciais_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control = True Then
            Select Case e.KeyCode
                Case Keys.N
                    ' Suppressing the key stops the Ctrl+letter from also reaching the focused
                    ' text box.
                    e.SuppressKeyPress = True
                    btNovo.PerformClick()
                Case Keys.S
                    e.SuppressKeyPress = True
                    btSalvar.PerformClick()
                Case Keys.L 'Pesquisar
                    e.SuppressKeyPress = True
                    btPesquisar.PerformClick()
                Case Keys.E
                    e.SuppressKeyPress = True
                    btExcluir.PerformClick()
            End Select
        Else
            ' Without Ctrl, only Escape is handled, and it closes the form through btFechar. Every
            ' other key passes through unchanged.
            Select Case e.KeyCode
                Case Keys.Escape
                    e.SuppressKeyPress = True
                    btFechar.PerformClick()
            End Select
        End If
    End Sub

    Private Sub frmCadastroIndicadoresGerenciais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Owner must be set when the form is shown. With no owner, reading Owner.Icon raises an
        ' exception during Load.
        Me.Icon = Owner.Icon
    End Sub

End Class
