<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObjAguardaRetornoCorreiosLista
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED13 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED14 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED15 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED16 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED17 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED18 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED19 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.dgObjetos = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'dgObjetos
        '
        Me.dgObjetos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgObjetos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgObjetos.AlturaCriterio = 88
        Me.dgObjetos.TemCriterios = False
        Me.dgObjetos.BarraCriteriosInfoMsg = ""
        Me.dgObjetos.BarraCriteriosSSTab = Nothing
        Me.dgObjetos.BotaoDetalhesAlturaBotao = 23
        Me.dgObjetos.BotaoDetalhesGerarBotao = True
        Me.dgObjetos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgObjetos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgObjetos.BotaoDetalhesToolTip = "Detalhes"
        Me.dgObjetos.BotaoDetalhesVisible = False
        Me.dgObjetos.BotaoEditarAlturaBotao = 23
        Me.dgObjetos.BotaoEditarGerarBotao = True
        Me.dgObjetos.BotaoEditarTitulo = "Editar..."
        Me.dgObjetos.BotaoEditarTituloBotao = "Editar..."
        Me.dgObjetos.BotaoEditarToolTip = "Editar"
        Me.dgObjetos.BotaoEditarVisible = False
        Me.dgObjetos.BotaoExcluirAlturaBotao = 23
        Me.dgObjetos.BotaoExcluirGerarBotao = True
        Me.dgObjetos.BotaoExcluirTitulo = "Excluir"
        Me.dgObjetos.BotaoExcluirTituloBotao = "Excluir"
        Me.dgObjetos.BotaoExcluirToolTip = "Excluir"
        Me.dgObjetos.BotaoExcluirVisible = False
        Me.dgObjetos.BotaoImprimirEnable = False
        Me.dgObjetos.BotaoImprimirText = "Imprimir"
        Me.dgObjetos.BotaoImprimirVisible = False
        Me.dgObjetos.BotaoLimparVisible = True
        Me.dgObjetos.BotaoLocalizarDefault = True
        Me.dgObjetos.BotaoLocalizarEnable = True
        Me.dgObjetos.BotaoLocalizarText = "Localizar"
        Me.dgObjetos.BotaoLocalizarVisible = True
        Me.dgObjetos.BotaoMovBaixo = True
        Me.dgObjetos.BotaoMovCima = True
        Me.dgObjetos.BotaoNovoAlturaBotao = 23
        Me.dgObjetos.BotaoNovoGerarBotao = True
        Me.dgObjetos.BotaoNovoTitulo = "Novo..."
        Me.dgObjetos.BotaoNovoTituloBotao = "Novo..."
        Me.dgObjetos.BotaoNovoToolTip = "Novo"
        Me.dgObjetos.BotaoNovoVisible = False
        Me.dgObjetos.BotaoOkEnabled = True
        Me.dgObjetos.BotaoOkTitulo = "OK"
        Me.dgObjetos.BotaoRodapeEnable = True
        Me.dgObjetos.BotaoRodapeText = "Mais"
        Me.dgObjetos.BotaoRodapeVisible = False
        Me.dgObjetos.BotoesAlinharAoTopoDoGrid = True
        Me.dgObjetos.BotoesFecharAjuda = True
        Me.dgObjetos.BotoesLaterais = True
        Me.dgObjetos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgObjetos.CabecalhoMultiLinha = False
        Me.dgObjetos.CheckBoxes = False
        ItemMenu1.AlturaBotao = 23
        ItemMenu1.BeginGroup = True
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "mnuLocalizar"
        ItemMenu1.Nome = "mnuLocalizar"
        ItemMenu1.TemPermissao = True
        ItemMenu1.Titulo = "Localizar"
        ItemMenu1.TituloBotao = "Localizar"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 46
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "mnuExcell"
        ItemMenu2.Nome = "mnuExcell"
        ItemMenu2.TemPermissao = True
        ItemMenu2.Titulo = "Copiar para Excell"
        ItemMenu2.TituloBotao = "Copiar<br>para Excell"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dgObjetos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {ItemMenu1, ItemMenu2})
        Me.dgObjetos.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "informacaoPostalED.sedexFormatado"
        ColunaED1.HeaderText = "Objeto"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "objeto"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = Nothing
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "informacaoPostalED.nsa"
        ColunaED12.HeaderText = "NSA"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "nsa"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = Nothing
        ColunaED12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "informacaoPostalED.dthSedex"
        ColunaED13.HeaderText = "Data Sedex"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "dthSedex"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED13.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = "diasAtraso"
        ColunaED14.HeaderText = "Dias Aguardando Retorno"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "diasAtraso"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = Nothing
        ColunaED14.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        ColunaED15.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED15.ColunaFinal = -1
        ColunaED15.ColunaInicial = -1
        ColunaED15.ColunaPai = ""
        ColunaED15.DataPropertyName = "informacaoPostalED.qtdTentativas"
        ColunaED15.HeaderText = "Qtd. Tentativas"
        ColunaED15.Historico_PRCombos = ""
        ColunaED15.Mascara = ""
        ColunaED15.Mostrar_Codigo_Dominio = False
        ColunaED15.Name = "qtdTentativas"
        ColunaED15.Nivel = 0
        ColunaED15.Ordenavel = True
        ColunaED15.ReadOnly = True
        ColunaED15.Somatorio = False
        ColunaED15.Tabela_Dominio = ""
        ColunaED15.Tag = Nothing
        ColunaED15.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED15.Visible = True
        ColunaED15.Width = 100
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED16.ColunaFinal = -1
        ColunaED16.ColunaInicial = -1
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = "informacaoPostalED.nomeDestinatario"
        ColunaED16.HeaderText = "Destinatário"
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "nomeDestinatario"
        ColunaED16.Nivel = 0
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.Somatorio = False
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = Nothing
        ColunaED16.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED16.Visible = True
        ColunaED16.Width = 100
        ColunaED17.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED17.ColunaFinal = -1
        ColunaED17.ColunaInicial = -1
        ColunaED17.ColunaPai = ""
        ColunaED17.DataPropertyName = "informacaoPostalED.enderecoDestinatario"
        ColunaED17.HeaderText = "Endereço"
        ColunaED17.Historico_PRCombos = ""
        ColunaED17.Mascara = ""
        ColunaED17.Mostrar_Codigo_Dominio = False
        ColunaED17.Name = "enderecoDestinatario"
        ColunaED17.Nivel = 0
        ColunaED17.Ordenavel = True
        ColunaED17.ReadOnly = True
        ColunaED17.Somatorio = False
        ColunaED17.Tabela_Dominio = ""
        ColunaED17.Tag = Nothing
        ColunaED17.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED17.Visible = True
        ColunaED17.Width = 100
        ColunaED18.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED18.ColunaFinal = -1
        ColunaED18.ColunaInicial = -1
        ColunaED18.ColunaPai = ""
        ColunaED18.DataPropertyName = "informacaoPostalED.municipioDestinatario"
        ColunaED18.HeaderText = "Município"
        ColunaED18.Historico_PRCombos = ""
        ColunaED18.Mascara = ""
        ColunaED18.Mostrar_Codigo_Dominio = False
        ColunaED18.Name = "municipioDestinatario"
        ColunaED18.Nivel = 0
        ColunaED18.Ordenavel = True
        ColunaED18.ReadOnly = True
        ColunaED18.Somatorio = False
        ColunaED18.Tabela_Dominio = ""
        ColunaED18.Tag = Nothing
        ColunaED18.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED18.Visible = True
        ColunaED18.Width = 100
        ColunaED19.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED19.ColunaFinal = -1
        ColunaED19.ColunaInicial = -1
        ColunaED19.ColunaPai = ""
        ColunaED19.DataPropertyName = "informacaoPostalED.ufDestinatario"
        ColunaED19.HeaderText = "UF"
        ColunaED19.Historico_PRCombos = ""
        ColunaED19.Mascara = ""
        ColunaED19.Mostrar_Codigo_Dominio = False
        ColunaED19.Name = "ufDestinatario"
        ColunaED19.Nivel = 0
        ColunaED19.Ordenavel = True
        ColunaED19.ReadOnly = True
        ColunaED19.Somatorio = False
        ColunaED19.Tabela_Dominio = ""
        ColunaED19.Tag = Nothing
        ColunaED19.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED19.Visible = True
        ColunaED19.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "informacaoPostalED.cepDestinatario"
        ColunaED2.HeaderText = "CEP"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "cepDestinatario"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = Nothing
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "codProcessoPenalidade"
        ColunaED3.HeaderText = "Cod. Processo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "codProcessoPenalidade"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = Nothing
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "eventoFormatado"
        ColunaED4.HeaderText = "Evento"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "eventoFormatado"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = Nothing
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        Me.dgObjetos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED12, ColunaED13, ColunaED14, ColunaED15, ColunaED16, ColunaED17, ColunaED18, ColunaED19, ColunaED2, ColunaED3, ColunaED4})
        Me.dgObjetos.ContadorPlural = "objetos listados"
        Me.dgObjetos.ContadorSingular = "objeto listado"
        Me.dgObjetos.Dialogo = False
        Me.dgObjetos.GridLines = False
        Me.dgObjetos.InfoStatus = ""
        Me.dgObjetos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgObjetos.LinhaColunaBaseZERO = True
        Me.dgObjetos.ListaDragImage = Nothing
        Me.dgObjetos.Location = New System.Drawing.Point(1, 1)
        Me.dgObjetos.MultiSelect = True
        Me.dgObjetos.Name = "dgObjetos"
        Me.dgObjetos.SelecaoDesabilitada = False
        Me.dgObjetos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.dgObjetos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgObjetos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgObjetos.Size = New System.Drawing.Size(724, 433)
        Me.dgObjetos.BarraStatus = True
        Me.dgObjetos.TabIndex = 2
        Me.dgObjetos.TotalizacaoAtiva = False
        '
        'frmObjAguardaRetornoCorreiosLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 434)
        Me.Controls.Add(Me.dgObjetos)
        Me.MinimumSize = New System.Drawing.Size(635, 336)
        Me.Name = "frmObjAguardaRetornoCorreiosLista"
        Me.Text = "Objetos Aguardando Retorno dos Correios"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgObjetos As JalsaRia.prLista
End Class
