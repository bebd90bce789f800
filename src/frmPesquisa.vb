Imports ADODB

''' <summary>
''' Janela de pesquisa aberta pelos Pesquisar* de modPesquisa: lista os campos pCampos da tabela
''' sob os títulos pTitulos e estreita a lista enquanto se digita (texto procurado nos campos
''' pCamposFiltro). Valor guarda o primeiro campo da linha escolhida.
''' </summary>
Public Class frmPesquisa
    Inherits Form

    ''' <summary>
    ''' Search box. Every change to its text reruns Filtrar, so the list narrows with each key
    ''' typed.
    ''' </summary>
    Public WithEvents txtPesquisa As New TextBox
    Public WithEvents lvResultado As New ListView
    Public WithEvents btOk As New Button
    Public WithEvents btCancelar As New Button
    ''' <summary>
    ''' Holds the first field of the chosen row with its database type. It stays Nothing when the
    ''' window is cancelled or closed without Ok.
    ''' </summary>
    Friend Valor As Object
    ''' <summary>
    ''' Holds every row read by the constructor, one array per row in pCampos order. Filtrar only
    ''' reads this list, so filtering never queries the database again.
    ''' </summary>
    Private ReadOnly linhas As New List(Of Object())
    ''' <summary>
    ''' Positions within pCampos of the columns that Filtrar searches.
    ''' </summary>
    Private ReadOnly camposFiltro As New List(Of Integer)

    Public Sub New(pTitulo As String, pBanco As String, pTabela As String, pCriterioOpcional As String, pTitulos(,) As String, pCampos() As String, pCamposFiltro() As String)
        Text = pTitulo
        ClientSize = New Size(800, 480)
        StartPosition = FormStartPosition.CenterParent
        txtPesquisa.SetBounds(8, 8, 784, 20)
        txtPesquisa.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        lvResultado.SetBounds(8, 36, 784, 400)
        lvResultado.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lvResultado.View = View.Details
        lvResultado.FullRowSelect = True
        lvResultado.MultiSelect = False
        lvResultado.HideSelection = False
        btOk.Text = "&Ok"
        btOk.SetBounds(632, 446, 76, 26)
        btCancelar.Text = "&Cancelar"
        btCancelar.SetBounds(716, 446, 76, 26)
        btOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btCancelar.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Controls.AddRange({txtPesquisa, lvResultado, btOk, btCancelar})
        AcceptButton = btOk
        CancelButton = btCancelar

        For i As Integer = 0 To pCampos.Length - 1
            ' Each row of pTitulos gives a column its caption and alignment flag. Columns past the
            ' last row use the field name without backticks and align left. With pCampos {"`cod`",
            ' "`nome`", "`uf`"} and two title rows, the third column is titled "uf".
            Dim titulo As String = If(i < pTitulos.GetLength(0), pTitulos(i, 0), pCampos(i).Replace("`", ""))
            Dim flag As String = If(i < pTitulos.GetLength(0), pTitulos(i, 1), "E")
            ' Flag "D" aligns the column right, "C" centres it, and any other value aligns it
            ' left.
            lvResultado.Columns.Add(titulo, 120, If(flag = "D", HorizontalAlignment.Right, If(flag = "C", HorizontalAlignment.Center, HorizontalAlignment.Left)))
        Next
        For Each campo As String In pCamposFiltro
            ' Names are compared without backticks. A filter field that is not among pCampos is
            ' dropped, and if none match, any typed text hides every row.
            Dim indice As Integer = Array.FindIndex(pCampos, Function(c) c.Replace("`", "") = campo.Replace("`", ""))
            If indice >= 0 Then camposFiltro.Add(indice)
        Next

        Dim sql As String = "SELECT " & String.Join(", ", pCampos) & " FROM " & pBanco & ".`" & pTabela & "`"
        If pCriterioOpcional <> "" Then sql &= " WHERE " & pCriterioOpcional
        Dim rs As New Recordset
        ' Rows are read only when Query_Consult returns True; otherwise the list stays empty.
        ' Fields are read by position, which matches pCampos because the SELECT lists them in that
        ' order.
        If Clas_MySQL.Query_Consult(sql, rs, True, True) Then
            While Not rs.EOF
                Dim valores(pCampos.Length - 1) As Object
                For i As Integer = 0 To pCampos.Length - 1
                    valores(i) = rs.Fields(i).Value
                Next
                linhas.Add(valores)
                rs.MoveNext()
            End While
        End If
        ' Fills the list with every row, since the search box starts empty.
        Filtrar()
    End Sub

    ' Mostra as linhas cujos campos pCamposFiltro contêm o texto digitado
    Private Sub Filtrar()
        Dim texto As String = txtPesquisa.Text.Trim
        lvResultado.BeginUpdate()
        lvResultado.Items.Clear()
        For Each valores As Object() In linhas
            ' The text is trimmed, so typing only spaces shows all rows. NULL values become empty
            ' text and never match typed text.
            If texto = "" OrElse camposFiltro.Exists(Function(i) Convert.ToString(valores(i)).IndexOf(texto, StringComparison.CurrentCultureIgnoreCase) >= 0) Then
                ' Tag holds the raw first value, so Valor keeps its database type rather than the
                ' displayed text.
                Dim item As New ListViewItem(Convert.ToString(valores(0))) With {.Tag = valores(0)}
                For i As Integer = 1 To valores.Length - 1
                    item.SubItems.Add(Convert.ToString(valores(i)))
                Next
                lvResultado.Items.Add(item)
            End If
        Next
        ' Selecting the first row lets Enter, which triggers the AcceptButton, pick it at once.
        If lvResultado.Items.Count > 0 Then lvResultado.Items(0).Selected = True
        lvResultado.EndUpdate()
    End Sub

    Private Sub txtPesquisa_TextChanged(sender As Object, e As EventArgs) Handles txtPesquisa.TextChanged
        Filtrar()
    End Sub

    Private Sub btOk_Click(sender As Object, e As EventArgs) Handles btOk.Click
        ' With nothing selected, the window stays open and Valor is left unchanged.
        If lvResultado.SelectedItems.Count = 0 Then Exit Sub
        Valor = lvResultado.SelectedItems(0).Tag
        DialogResult = DialogResult.OK
    End Sub

    Private Sub lvResultado_DoubleClick(sender As Object, e As EventArgs) Handles lvResultado.DoubleClick
        ' Double-clicking a row goes through the same selection check as Ok.
        btOk.PerformClick()
    End Sub

    Private Sub btCancelar_Click(sender As Object, e As EventArgs) Handles btCancelar.Click
        DialogResult = DialogResult.Cancel
    End Sub
End Class
