''' <summary>
''' The main window: its menu opens each registration screen with this window as its owner.
''' </summary>
Public Class frmPrincipal
    Inherits Form

    ''' <summary>
    ''' Windows Forms requires the UI thread to run in a single-threaded apartment.
    ''' </summary>
    <STAThread>
    Public Shared Sub Main()
        ' Must run before any control is created, or visual styles do not apply to those controls.
        Application.EnableVisualStyles()
        ' Run shows this window and keeps the message loop going until the window closes, which
        ' ends the program.
        Application.Run(New frmPrincipal)
    End Sub

    Public Sub New()
        Text = "LanvoVex - Cadastros BDGD"
        Icon = SystemIcons.Application
        Size = New Size(900, 600)
        Dim menu As New MenuStrip
        Dim cadastros As New ToolStripMenuItem("Cadastros")
        menu.Items.Add(cadastros)
        ' Each entry pairs a menu caption with a factory, and the list order is the order of the
        ' Cadastros menu. Because each entry holds a factory rather than a form, every click
        ' builds a fresh window, so the same screen can be open several times. The three segment
        ' screens share one form class and differ only in the string passed to it.
        Dim telas As New List(Of KeyValuePair(Of String, Func(Of Form))) From {
            Tela("Área de Atuação", Function() New frmCadastroAreaAtuacao),
            Tela("Balanço de Energia", Function() New frmCadastroBalancoEnergia),
            Tela("Barramento", Function() New frmCadastroBarramento),
            Tela("Base", Function() New frmCadastroBase),
            Tela("Bay", Function() New frmCadastroBay),
            Tela("Circuito de Alta Tensão", Function() New frmCadastroCircuitoAltaTensao),
            Tela("Circuito de Média Tensão", Function() New frmCadastroCircuitoMediaTensao),
            Tela("CNAE", Function() New frmCadastroCnae),
            Tela("Conjunto", Function() New frmCadastroConj),
            Tela("Energia Passante", Function() New frmCadastroEnergiaPassante),
            Tela("Equip. Compensador de Reativo", Function() New frmCadastroEquipCompReativo),
            Tela("Equip. Medidor", Function() New frmCadastroEquipMedidor),
            Tela("Equip. Regulador", Function() New frmCadastroEquipRegulador),
            Tela("Equip. Seccionador", Function() New frmCadastroEquipSeccionador),
            Tela("Equip. Sistema de Aterramento", Function() New frmCadastroEquipSistAterramento),
            Tela("Equip. Transformador de Distribuição", Function() New frmCadastroEquipTransforDistribuicao),
            Tela("Equip. Transformador de Medida", Function() New frmCadastroEquipTransforMedida),
            Tela("Equip. Transformador de Serviço Auxiliar", Function() New frmCadastroEquipTransforServiAux),
            Tela("Equip. Transformador de Subestação", Function() New frmCadastroEquipTransforSubestação),
            Tela("Indicadores Gerenciais", Function() New frmCadastroIndicadoresGerenciais),
            Tela("Perda Não Técnica", Function() New frmCadastroPerdaNaoTecnica),
            Tela("Perda Técnica", Function() New frmCadastroPerdaTecnica),
            Tela("Ponto de Iluminação Pública", Function() New frmCadastroPontoIluminacaoPublica),
            Tela("Ponto Notável", Function() New frmCadastroPontoNotavel),
            Tela("Ramal de Ligação", Function() New frmCadastroRamalLigacao),
            Tela("Segmento Condutor", Function() New frmCadastroSegCondutor),
            Tela("Segmento do Sist. de Distribuição de Baixa Tensão", Function() New frmCadastroSegmentoSistemaDistribuicaoBaixaTensao("ssdbt")),
            Tela("Segmento do Sist. de Distribuição de Média Tensão", Function() New frmCadastroSegmentoSistemaDistribuicaoBaixaTensao("ssdmt")),
            Tela("Segmento do Sist. de Distribuição de Alta Tensão", Function() New frmCadastroSegmentoSistemaDistribuicaoBaixaTensao("ssdat")),
            Tela("Unidade Consumidora de Alta Tensão", Function() New frmCadastroUnidadeConsumidoraAltaTensao),
            Tela("Unidade Consumidora de Baixa Tensão", Function() New frmCadastroUnidadeConsumidoraBaixaTensao),
            Tela("Unidade Consumidora de Média Tensão", Function() New frmCadastroUnidadeConsumidoraMediaTensao),
            Tela("Unidade Geradora de Alta Tensão", Function() New frmCadastroUnidadeGeradoraAltaTensao),
            Tela("Unidade Geradora de Baixa Tensão", Function() New frmCadastroUnidadeGeradoraBaixaTensao),
            Tela("Unidade Geradora de Média Tensão", Function() New frmCadastroUnidadeGeradoraMediaTensao),
            Tela("Unidade Seccionadora de Alta Tensão", Function() New frmCadastroUnidadeSeccionadoraAltaTensao),
            Tela("Unidade Seccionadora de Baixa Tensão", Function() New frmCadastroUnidadeSeccionadoraBaixaTensao),
            Tela("Unidade Seccionadora de Média Tensão", Function() New frmCadastroUnidadeSeccionadoraMediaTensao),
            Tela("Unidade Transformadora de Distribuição", Function() New frmCadastroUnidadeTransformadoraDistribuicao),
            Tela("Unidade Transformadora de Subestação", Function() New frmCadastroUnidadeTransformadoraSubestacao)}
        For Each t In telas
            ' The factory is copied to a local that the click handler captures, so each menu item
            ' calls its own screen's factory.
            Dim abrir As Func(Of Form) = t.Value
            ' Show(Me) opens the screen without blocking and makes this window its owner, so the
            ' screen stays above it and is minimised and closed along with it. No image is passed,
            ' so the item shows text only.
            cadastros.DropDownItems.Add(t.Key, Nothing, Sub() abrir().Show(Me))
        Next
        ' Marks the strip as the form's main menu, which receives keyboard access through Alt. It
        ' must still be added to Controls to appear.
        MainMenuStrip = menu
        Controls.Add(menu)
    End Sub

    ''' <summary>
    ''' Keeps each entry of the list initializer to one short call.
    ''' </summary>
    Private Shared Function Tela(nome As String, abrir As Func(Of Form)) As KeyValuePair(Of String, Func(Of Form))
        Return New KeyValuePair(Of String, Func(Of Form))(nome, abrir)
    End Function
End Class
