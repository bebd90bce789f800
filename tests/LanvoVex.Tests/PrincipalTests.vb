''' <summary>
''' Shows the main window, gathers every item under each top-level menu (forty are expected), clicks
''' each one and checks that the newest owned form opened visible before closing it.
''' </summary>
Public Class PrincipalTests
    <Fact>
    Public Sub A_janela_principal_abre_todas_as_telas()
        Dim principal As New frmPrincipal
        principal.Show()
        Dim itens = principal.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripItem)).ToList()
        Assert.Equal(40, itens.Count)
        For Each item In itens
            item.PerformClick()
            Dim tela = principal.OwnedForms.Last()
            Assert.True(tela.Visible, item.Text)
            tela.Close()
        Next
        principal.Close()
    End Sub
End Class
