' Each job of CRTBAR as a host form uses it: the form creates the control, calls its CR_ members
' and handles Clicado; the items are read through the control's ToolStrip.
Imports CRToolBar80
Imports Xunit

''' <summary>
''' The class opens no window; xUnit builds a new instance for each test, so every test starts from
''' a fresh form, a fresh bar and an empty click list.
''' </summary>
Public Class CRTBARTests
    Implements IDisposable

    Private ReadOnly Host As New Form()
    Private WithEvents Barra As New CRTBAR()
    ''' <summary>
    ''' Keys in the order Clicado gave them, so the tests can check both which buttons fired and the
    ''' sequence.
    ''' </summary>
    Private ReadOnly Clicados As New List(Of String)

    Public Sub New()
        Host.Controls.Add(Barra)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the form also disposes the controls it holds, the bar among them.
        Host.Dispose()
    End Sub

    Private Sub Barra_Clicado(ByVal Button As VBLibrary.VB6Button) Handles Barra.Clicado
        Clicados.Add(Button.Key)
    End Sub

    Private Function Strip() As ToolStrip
        ' Single throws unless the bar holds exactly one ToolStrip.
        Return Barra.Controls.OfType(Of ToolStrip)().Single()
    End Function

    Private Function Item(ByVal key As String) As ToolStripItem
        ' The key must be followed by the LF, so it matches the whole key in the Tag format that
        ' VB6Button.Key parses; Single throws if no item, or more than one, has that key.
        Return Strip().Items.Cast(Of ToolStripItem)().Single(Function(i) CStr(i.Tag).StartsWith("Key" & vbCr & key & vbLf))
    End Function

    ' One letter a key: V visible and enabled, D visible and disabled, - hidden.
    Private Function Estado(ByVal ParamArray keys() As String) As String
        Return String.Concat(keys.Select(Function(k) If(Not Item(k).Available, "-", If(Item(k).Enabled, "V", "D"))))
    End Function

    <Fact>
    Public Sub Mostra_a_barra_com_imagens_so_icones_e_altura_fixa()
        Assert.Equal(10, Strip().ImageList.Images.Count)
        ' 1440 twips per inch over 96 dpi is 15 twips a pixel, so 7605 / 15 = 507 and 585 / 15 =
        ' 39.
        Assert.Equal(New Size(507, 39), Barra.Size) ' 7605 x 585 twips at 96 dpi
        Assert.All(Strip().Items.Cast(Of ToolStripItem)(), Sub(i) Assert.Equal("", i.Text))
        Barra.Height = 200
        Assert.Equal(39, Barra.Height)
    End Sub

    <Fact>
    Public Sub Clique_num_botao_dispara_Clicado_com_esse_botao()
        Item("SAI").PerformClick()
        Assert.Equal({"SAI"}, Clicados)
    End Sub

    <Fact>
    Public Sub CR_ClicaBotao_dispara_Clicado_pelo_botao_dado()
        Barra.CR_ClicaBotao(crEnumTBBotoes.cr1Inclui)
        ' The enum value 11 plus the one the CR_ members add gives position 12, which is ORDCOD in
        ' the item order checked in the last test.
        Barra.CR_ClicaBotao(crEnumTBBotoes.cr8OrdCodigo)
        Barra.CR_ClicaBotao(crEnumTBBotoes.cr9OrdNome)
        Assert.Equal({"INCLUI", "ORDCOD", "ORDNOME"}, Clicados)
    End Sub

    <Fact>
    Public Sub CR_BotaoAtivo_so_para_botao_visivel_e_habilitado()
        Assert.True(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr0Sai))
        ' INCLUI starts out not active, unlike SAI.
        Assert.False(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr1Inclui))
        Barra.CR_SetBotao(crEnumTBBotoes.cr1Inclui, crEnumTBBotaoStatus.cr1BotaoHabilitado)
        Assert.True(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr1Inclui))
        Barra.CR_SetBotao(crEnumTBBotoes.cr1Inclui, crEnumTBBotaoStatus.cr0BotaoInvisivel)
        Assert.False(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr1Inclui))
    End Sub

    <Fact>
    Public Sub CR_SetBotao_muda_um_botao_e_os_separadores_o_seguem()
        Barra.CR_SetBotao(crEnumTBBotoes.cr2Edita, crEnumTBBotaoStatus.cr1BotaoHabilitado)
        Barra.CR_SetBotao(crEnumTBBotoes.cr3Exclui, crEnumTBBotaoStatus.cr2BotaoDesabilitado)
        Barra.CR_SetBotao(crEnumTBBotoes.cr7Imprime, crEnumTBBotaoStatus.cr0BotaoInvisivel)
        ' The hidden IMPRIME takes IMPSEP with it; making IMPRIME visible again but disabled
        ' brings IMPSEP back.
        Assert.Equal("VD--", Estado("EDITA", "EXCLUI", "IMPRIME", "IMPSEP"))
        Barra.CR_SetBotao(crEnumTBBotoes.cr7Imprime, crEnumTBBotaoStatus.cr2BotaoDesabilitado)
        Assert.Equal("D", Estado("IMPRIME"))
        Assert.True(Item("IMPSEP").Available)
        Barra.CR_SetBotao(crEnumTBBotoes.cr9OrdNome, crEnumTBBotaoStatus.cr1BotaoHabilitado)
        Assert.True(Item("ORDSEP").Available)
        Barra.CR_SetBotao(crEnumTBBotoes.cr8OrdCodigo, crEnumTBBotaoStatus.cr0BotaoInvisivel)
        Assert.False(Item("ORDSEP").Available)
    End Sub

    <Fact>
    Public Sub CR_SetBotao_e_CR_BotaoAtivo_alcancam_os_botoes_de_ordem()
        Barra.CR_SetBotao(crEnumTBBotoes.cr8OrdCodigo, crEnumTBBotaoStatus.cr2BotaoDesabilitado)
        Barra.CR_SetBotao(crEnumTBBotoes.cr9OrdNome, crEnumTBBotaoStatus.cr0BotaoInvisivel)
        Assert.Equal("D-", Estado("ORDCOD", "ORDNOME"))
        Assert.False(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr8OrdCodigo))
        Barra.CR_SetBotao(crEnumTBBotoes.cr8OrdCodigo, crEnumTBBotaoStatus.cr1BotaoHabilitado)
        Barra.CR_SetBotao(crEnumTBBotoes.cr9OrdNome, crEnumTBBotaoStatus.cr2BotaoDesabilitado)
        Assert.True(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr8OrdCodigo))
        Assert.False(Barra.CR_BotaoAtivo(crEnumTBBotoes.cr9OrdNome))
    End Sub

    <Fact>
    Public Sub CR_SetBarra_poe_os_nove_botoes_pelo_codigo_e_os_separadores_com_eles()
        Barra.CR_SetBarra("120112012")
        ' SAI takes no digit; the nine digits go to INCLUI through ORDNOME, with 1 visible, 2
        ' disabled and 0 hidden. So 120112012 gives INCLUI V, EDITA D, EXCLUI -, SALVA V, CANCELA
        ' V, SELECT D, IMPRIME -, ORDCOD V, ORDNOME D.
        Assert.Equal("VVD-VVD-VD", Estado("SAI", "INCLUI", "EDITA", "EXCLUI", "SALVA", "CANCELA", "SELECT", "IMPRIME", "ORDCOD", "ORDNOME"))
        Assert.False(Item("IMPSEP").Available)
        Assert.True(Item("ORDSEP").Available)
        Barra.CR_SetBarra("000000100")
        ' The seventh digit shows IMPRIME, so IMPSEP returns, and with both sort digits 0 ORDSEP
        ' goes.
        Assert.True(Item("IMPSEP").Available)
        Assert.False(Item("ORDSEP").Available)
    End Sub

    <Fact>
    Public Sub CR_SetBarra_completa_codigo_curto_com_zeros_e_desabilita_digito_desconhecido()
        ' Setting every button to disabled first shows that the padded zeros hide buttons rather
        ' than leave them as they were.
        Barra.CR_SetBarra("222222222")
        Barra.CR_SetBarra("13")
        ' With 13, the 3 leaves EDITA disabled and the seven padded zeros hide the rest.
        Assert.Equal("VD-------", Estado("INCLUI", "EDITA", "EXCLUI", "SALVA", "CANCELA", "SELECT", "IMPRIME", "ORDCOD", "ORDNOME"))
        Barra.CR_SetBarra("003")
        Assert.Equal("---", Estado("INCLUI", "EDITA", "EXCLUI"))
    End Sub

    <Fact>
    Public Sub CR_PermiteSelecao_libera_SELECT_no_CR_SetBarra()
        Barra.CR_SetBarra("000001")
        ' The sixth digit is SELECT's; 1 still leaves it disabled until CR_PermiteSelecao is True.
        Assert.Equal("D", Estado("SELECT"))
        Barra.CR_PermiteSelecao = True
        Barra.CR_SetBarra("000001")
        Assert.Equal("V", Estado("SELECT"))
    End Sub

    <Fact>
    Public Sub CR_MostraTitulo_poe_e_tira_os_titulos()
        Barra.CR_MostraTitulo(True)
        ' Thirteen items: the empty texts at positions 2, 9 and 11 are the separators.
        Assert.Equal({" &Sair", "", "&Inclui", "&Edita", "E&xclui", "Sal&va", "&Cancela", "Se&leciona", "", "I&mprime", "", "Co&digo", "&Nome"},
                     Strip().Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        Barra.CR_MostraTitulo(False)
        Assert.All(Strip().Items.Cast(Of ToolStripItem)(), Sub(i) Assert.Equal("", i.Text))
    End Sub
End Class
