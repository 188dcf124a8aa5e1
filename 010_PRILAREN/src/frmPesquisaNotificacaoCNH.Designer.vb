<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaNotificacaoCNH
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED13 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED15 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED14 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisaNotificacaoCNH))
        Me.prListaNotificacaoCNH = New JalsaRia.prLista
        Me.prDataLanc_NotificacaoInicio = New JalsaRia.prDataHora
        Me.prDataEnt_CNHInicio = New JalsaRia.prDataHora
        Me.cboMunicipio = New JalsaRia.prCombo
        Me.prDataNotificacaoInicio = New JalsaRia.prDataHora
        Me.txtProcesso = New JalsaRia.prTextBox
        Me.prDataEnt_CNHFim = New JalsaRia.prDataHora
        Me.prDataNotificacaoFim = New JalsaRia.prDataHora
        Me.prDataLanc_NotificacaoFim = New JalsaRia.prDataHora
        Me.txtCNH = New JalsaRia.prTextBox
        Me.cmbTipoLancamento = New JalsaRia.prCombo
        Me.txtNumeroNotificacao = New JalsaRia.prTextBox
        Me.prListaNotificacaoCNH.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaNotificacaoCNH
        '
        Me.prListaNotificacaoCNH.AccessibleRole = Nothing
        Me.prListaNotificacaoCNH.AlturaCriterio = 180
        Me.prListaNotificacaoCNH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prListaNotificacaoCNH.AutoScrollMargin = Nothing
        Me.prListaNotificacaoCNH.AutoScrollMinSize = Nothing
        Me.prListaNotificacaoCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaNotificacaoCNH.BackgroundImage = Nothing
        Me.prListaNotificacaoCNH.BackgroundImageLayout = Nothing
        Me.prListaNotificacaoCNH.BarraCriteriosInfoMsg = Nothing
        Me.prListaNotificacaoCNH.BarraCriteriosSSTab = Nothing
        Me.prListaNotificacaoCNH.BarraStatus = True
        Me.prListaNotificacaoCNH.BorderStyle = Nothing
        Me.prListaNotificacaoCNH.BotaoDetalhesAlturaBotao = 23
        Me.prListaNotificacaoCNH.BotaoDetalhesGerarBotao = True
        Me.prListaNotificacaoCNH.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaNotificacaoCNH.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaNotificacaoCNH.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaNotificacaoCNH.BotaoDetalhesVisible = False
        Me.prListaNotificacaoCNH.BotaoEditarAlturaBotao = 23
        Me.prListaNotificacaoCNH.BotaoEditarGerarBotao = True
        Me.prListaNotificacaoCNH.BotaoEditarTitulo = "Editar..."
        Me.prListaNotificacaoCNH.BotaoEditarTituloBotao = "Editar..."
        Me.prListaNotificacaoCNH.BotaoEditarToolTip = "Editar"
        Me.prListaNotificacaoCNH.BotaoEditarVisible = False
        Me.prListaNotificacaoCNH.BotaoExcluirAlturaBotao = 23
        Me.prListaNotificacaoCNH.BotaoExcluirGerarBotao = True
        Me.prListaNotificacaoCNH.BotaoExcluirTitulo = "Excluir"
        Me.prListaNotificacaoCNH.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaNotificacaoCNH.BotaoExcluirToolTip = "Excluir"
        Me.prListaNotificacaoCNH.BotaoExcluirVisible = False
        Me.prListaNotificacaoCNH.BotaoImprimirEnable = False
        Me.prListaNotificacaoCNH.BotaoImprimirText = "Imprimir"
        Me.prListaNotificacaoCNH.BotaoImprimirVisible = True
        Me.prListaNotificacaoCNH.BotaoLimparVisible = True
        Me.prListaNotificacaoCNH.BotaoLocalizarDefault = False
        Me.prListaNotificacaoCNH.BotaoLocalizarEnable = True
        Me.prListaNotificacaoCNH.BotaoLocalizarText = "Localizar"
        Me.prListaNotificacaoCNH.BotaoLocalizarVisible = True
        Me.prListaNotificacaoCNH.BotaoMovBaixo = True
        Me.prListaNotificacaoCNH.BotaoMovCima = True
        Me.prListaNotificacaoCNH.BotaoNovoAlturaBotao = 23
        Me.prListaNotificacaoCNH.BotaoNovoGerarBotao = True
        Me.prListaNotificacaoCNH.BotaoNovoTitulo = "Novo..."
        Me.prListaNotificacaoCNH.BotaoNovoTituloBotao = "Novo..."
        Me.prListaNotificacaoCNH.BotaoNovoToolTip = "Novo"
        Me.prListaNotificacaoCNH.BotaoNovoVisible = False
        Me.prListaNotificacaoCNH.BotaoOkEnabled = True
        Me.prListaNotificacaoCNH.BotaoOkTitulo = "OK"
        Me.prListaNotificacaoCNH.BotaoRodapeEnable = False
        Me.prListaNotificacaoCNH.BotaoRodapeText = "Mais"
        Me.prListaNotificacaoCNH.BotaoRodapeVisible = True
        Me.prListaNotificacaoCNH.BotoesAlinharAoTopoDoGrid = True
        Me.prListaNotificacaoCNH.BotoesFecharAjuda = True
        Me.prListaNotificacaoCNH.BotoesLaterais = True
        Me.prListaNotificacaoCNH.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaNotificacaoCNH.CabecalhoMultiLinha = False
        Me.prListaNotificacaoCNH.CabecalhoTituloImpressao = Nothing
        Me.prListaNotificacaoCNH.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nroNotificacao"
        ColunaED1.HeaderText = "Número da Notificação"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "NumeroNotificacao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 65
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED9.ColunaFinal = -1
        ColunaED9.ColunaInicial = -1
        ColunaED9.ColunaPai = ""
        ColunaED9.DataPropertyName = "municipio"
        ColunaED9.HeaderText = "Municipio"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "Municipio"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = True
        ColunaED9.ReadOnly = True
        ColunaED9.ReadOnly_ = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 120
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "condutor"
        ColunaED11.HeaderText = "Condutor"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "Condutor"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 120
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED13.ColunaFinal = -1
        ColunaED13.ColunaInicial = -1
        ColunaED13.ColunaPai = ""
        ColunaED13.DataPropertyName = "cnh"
        ColunaED13.HeaderText = "CNH"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "CNH"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.ReadOnly_ = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED13.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED15.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED15.ColunaFinal = -1
        ColunaED15.ColunaInicial = -1
        ColunaED15.ColunaPai = ""
        ColunaED15.DataPropertyName = "processo"
        ColunaED15.HeaderText = "Processo"
        ColunaED15.Historico_PRCombos = ""
        ColunaED15.Mascara = "000000-0"
        ColunaED15.Mostrar_Codigo_Dominio = False
        ColunaED15.Name = "Processo"
        ColunaED15.Nivel = 0
        ColunaED15.Ordenavel = True
        ColunaED15.ReadOnly = True
        ColunaED15.ReadOnly_ = True
        ColunaED15.Somatorio = False
        ColunaED15.Tabela_Dominio = ""
        ColunaED15.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED15.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED15.Visible = True
        ColunaED15.Width = 80
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "sistema"
        ColunaED2.HeaderText = "Sistema"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Sistema"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 80
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "situacaoProcesso"
        ColunaED3.HeaderText = "Situação do Processo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "SituacaoProcesso"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 120
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "dataEntregaCnh"
        ColunaED4.HeaderText = "Data de Entrega da CNH"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "DataEntregaCNH"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 120
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "tipoLancamento"
        ColunaED5.HeaderText = "Tipo de Lançamento"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "tipoLancamento"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = "GPNTIPOLANCNOT48"
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = -1
        ColunaED10.ColunaInicial = -1
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = "dataNotificacao"
        ColunaED10.HeaderText = "Data da Notificação"
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "DataNotificacao"
        ColunaED10.Nivel = 0
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.ReadOnly_ = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = -1
        ColunaED8.ColunaInicial = -1
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = "endereco"
        ColunaED8.HeaderText = "Endereço"
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "Endereco"
        ColunaED8.Nivel = 0
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "dataGeracaoNotificacao"
        ColunaED12.HeaderText = "Data de Geração"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "DataGeracao"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.ReadOnly_ = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = -1
        ColunaED14.ColunaInicial = -1
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = "dataLancamentoNotificacao"
        ColunaED14.HeaderText = "Data de Lançamento"
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "DataLancamento"
        ColunaED14.Nivel = 0
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.ReadOnly_ = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED14.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        Me.prListaNotificacaoCNH.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED9, ColunaED11, ColunaED13, ColunaED15, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED10, ColunaED8, ColunaED12, ColunaED14})
        Me.prListaNotificacaoCNH.ContadorPlural = "itens listados"
        Me.prListaNotificacaoCNH.ContadorSingular = "item listado"
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataLanc_NotificacaoInicio)
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataEnt_CNHInicio)
        Me.prListaNotificacaoCNH.Controls.Add(Me.cboMunicipio)
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataNotificacaoInicio)
        Me.prListaNotificacaoCNH.Controls.Add(Me.txtProcesso)
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataEnt_CNHFim)
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataNotificacaoFim)
        Me.prListaNotificacaoCNH.Controls.Add(Me.prDataLanc_NotificacaoFim)
        Me.prListaNotificacaoCNH.Controls.Add(Me.txtCNH)
        Me.prListaNotificacaoCNH.Controls.Add(Me.cmbTipoLancamento)
        Me.prListaNotificacaoCNH.Dialogo = False
        Me.prListaNotificacaoCNH.ExecutaEventoMenuClick = True
        Me.prListaNotificacaoCNH.GridLines = True
        Me.prListaNotificacaoCNH.InfoStatus = ""
        Me.prListaNotificacaoCNH.ItemEDSelecionado = Nothing
        Me.prListaNotificacaoCNH.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaNotificacaoCNH.LinhaColunaBaseZERO = True
        Me.prListaNotificacaoCNH.Location = New System.Drawing.Point(-1, -4)
        Me.prListaNotificacaoCNH.MultiSelect = True
        Me.prListaNotificacaoCNH.Name = "prListaNotificacaoCNH"
        Me.prListaNotificacaoCNH.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaNotificacaoCNH.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaNotificacaoCNH.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaNotificacaoCNH.Size = New System.Drawing.Size(806, 489)
        Me.prListaNotificacaoCNH.TabIndex = 0
        Me.prListaNotificacaoCNH.TemCriterios = True
        Me.prListaNotificacaoCNH.TotalizacaoAtiva = False
        Me.prListaNotificacaoCNH.UseWaitCursor = Nothing
        '
        'prDataLanc_NotificacaoInicio
        '
        Me.prDataLanc_NotificacaoInicio.AccessibleRole = Nothing
        Me.prDataLanc_NotificacaoInicio.AceitaAcentos = True
        Me.prDataLanc_NotificacaoInicio.AutoScrollMargin = Nothing
        Me.prDataLanc_NotificacaoInicio.AutoScrollMinSize = Nothing
        Me.prDataLanc_NotificacaoInicio.BackgroundImage = Nothing
        Me.prDataLanc_NotificacaoInicio.BackgroundImageLayout = Nothing
        Me.prDataLanc_NotificacaoInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLanc_NotificacaoInicio.BorderStyle = Nothing
        Me.prDataLanc_NotificacaoInicio.CausesValidation = Nothing
        Me.prDataLanc_NotificacaoInicio.ComMascara = True
        Me.prDataLanc_NotificacaoInicio.DataMaxima = ""
        Me.prDataLanc_NotificacaoInicio.DataMinima = ""
        Me.prDataLanc_NotificacaoInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataLanc_NotificacaoInicio.ExibeCalendario = False
        Me.prDataLanc_NotificacaoInicio.HM = "0000"
        Me.prDataLanc_NotificacaoInicio.HMS = "000000"
        Me.prDataLanc_NotificacaoInicio.LabelText = "Período de lançamento da Notificação:"
        Me.prDataLanc_NotificacaoInicio.LeftControl = 200
        Me.prDataLanc_NotificacaoInicio.Location = New System.Drawing.Point(14, 154)
        Me.prDataLanc_NotificacaoInicio.Mask = "00/00/0000"
        Me.prDataLanc_NotificacaoInicio.MaxLenght = 0
        Me.prDataLanc_NotificacaoInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataLanc_NotificacaoInicio.Multiline = False
        Me.prDataLanc_NotificacaoInicio.Name = "prDataLanc_NotificacaoInicio"
        Me.prDataLanc_NotificacaoInicio.NoBorderReadOnly = False
        Me.prDataLanc_NotificacaoInicio.ReadOnly = False
        Me.prDataLanc_NotificacaoInicio.ReadOnly_ = False
        Me.prDataLanc_NotificacaoInicio.SAMD = "00000000"
        Me.prDataLanc_NotificacaoInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataLanc_NotificacaoInicio.SelectedText = ""
        Me.prDataLanc_NotificacaoInicio.SelectionLength = 0
        Me.prDataLanc_NotificacaoInicio.SelectionStart = 0
        Me.prDataLanc_NotificacaoInicio.Size = New System.Drawing.Size(270, 20)
        Me.prDataLanc_NotificacaoInicio.SomenteMaiusculas = False
        Me.prDataLanc_NotificacaoInicio.TabelaAceitos = ""
        Me.prDataLanc_NotificacaoInicio.TabelaNaoAceitos = ""
        Me.prDataLanc_NotificacaoInicio.TabIndex = 8
        Me.prDataLanc_NotificacaoInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataLanc_NotificacaoInicio.UsarAceitosNaoAceitos = False
        Me.prDataLanc_NotificacaoInicio.UseWaitCursor = Nothing
        Me.prDataLanc_NotificacaoInicio.ValorObrigatorio = False
        '
        'prDataEnt_CNHInicio
        '
        Me.prDataEnt_CNHInicio.AccessibleRole = Nothing
        Me.prDataEnt_CNHInicio.AceitaAcentos = True
        Me.prDataEnt_CNHInicio.AutoScrollMargin = Nothing
        Me.prDataEnt_CNHInicio.AutoScrollMinSize = Nothing
        Me.prDataEnt_CNHInicio.BackgroundImage = Nothing
        Me.prDataEnt_CNHInicio.BackgroundImageLayout = Nothing
        Me.prDataEnt_CNHInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataEnt_CNHInicio.BorderStyle = Nothing
        Me.prDataEnt_CNHInicio.CausesValidation = Nothing
        Me.prDataEnt_CNHInicio.ComMascara = True
        Me.prDataEnt_CNHInicio.DataMaxima = ""
        Me.prDataEnt_CNHInicio.DataMinima = ""
        Me.prDataEnt_CNHInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataEnt_CNHInicio.ExibeCalendario = False
        Me.prDataEnt_CNHInicio.HM = "0000"
        Me.prDataEnt_CNHInicio.HMS = "000000"
        Me.prDataEnt_CNHInicio.LabelText = "Período de entrega da CNH:"
        Me.prDataEnt_CNHInicio.LeftControl = 200
        Me.prDataEnt_CNHInicio.Location = New System.Drawing.Point(14, 72)
        Me.prDataEnt_CNHInicio.Mask = "00/00/0000"
        Me.prDataEnt_CNHInicio.MaxLenght = 0
        Me.prDataEnt_CNHInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataEnt_CNHInicio.Multiline = False
        Me.prDataEnt_CNHInicio.Name = "prDataEnt_CNHInicio"
        Me.prDataEnt_CNHInicio.NoBorderReadOnly = False
        Me.prDataEnt_CNHInicio.ReadOnly = False
        Me.prDataEnt_CNHInicio.ReadOnly_ = False
        Me.prDataEnt_CNHInicio.SAMD = "00000000"
        Me.prDataEnt_CNHInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataEnt_CNHInicio.SelectedText = ""
        Me.prDataEnt_CNHInicio.SelectionLength = 0
        Me.prDataEnt_CNHInicio.SelectionStart = 0
        Me.prDataEnt_CNHInicio.Size = New System.Drawing.Size(270, 20)
        Me.prDataEnt_CNHInicio.SomenteMaiusculas = False
        Me.prDataEnt_CNHInicio.TabelaAceitos = ""
        Me.prDataEnt_CNHInicio.TabelaNaoAceitos = ""
        Me.prDataEnt_CNHInicio.TabIndex = 3
        Me.prDataEnt_CNHInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataEnt_CNHInicio.UsarAceitosNaoAceitos = False
        Me.prDataEnt_CNHInicio.UseWaitCursor = Nothing
        Me.prDataEnt_CNHInicio.ValorObrigatorio = False
        '
        'cboMunicipio
        '
        Me.cboMunicipio.AceitaAcentos = True
        Me.cboMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboMunicipio.ChaveHistorico = ""
        Me.cboMunicipio.ColDelim = "|"
        Me.cboMunicipio.DisplayMember = ""
        Me.cboMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMunicipio.LabelText = "Município:"
        Me.cboMunicipio.LeftControl = 200
        Me.cboMunicipio.ListIndex = -1
        Me.cboMunicipio.Location = New System.Drawing.Point(14, 45)
        Me.cboMunicipio.MaxLength = 0
        Me.cboMunicipio.Name = "cboMunicipio"
        Me.cboMunicipio.ReadOnly = False
        Me.cboMunicipio.ReadOnly_ = False
        Me.cboMunicipio.SelectedIndex = -1
        Me.cboMunicipio.SelectedItem = Nothing
        Me.cboMunicipio.SelectionLength = -1
        Me.cboMunicipio.SelectionStart = -1
        Me.cboMunicipio.Size = New System.Drawing.Size(389, 21)
        Me.cboMunicipio.Sorted = False
        Me.cboMunicipio.TabIndex = 2
        Me.cboMunicipio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboMunicipio.UsarHistorico = False
        Me.cboMunicipio.Value = Nothing
        Me.cboMunicipio.ValueCol = 0
        Me.cboMunicipio.ValueMember = ""
        '
        'prDataNotificacaoInicio
        '
        Me.prDataNotificacaoInicio.AccessibleRole = Nothing
        Me.prDataNotificacaoInicio.AceitaAcentos = True
        Me.prDataNotificacaoInicio.AutoScrollMargin = Nothing
        Me.prDataNotificacaoInicio.AutoScrollMinSize = Nothing
        Me.prDataNotificacaoInicio.BackgroundImage = Nothing
        Me.prDataNotificacaoInicio.BackgroundImageLayout = Nothing
        Me.prDataNotificacaoInicio.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataNotificacaoInicio.BorderStyle = Nothing
        Me.prDataNotificacaoInicio.CausesValidation = Nothing
        Me.prDataNotificacaoInicio.ComMascara = True
        Me.prDataNotificacaoInicio.DataMaxima = ""
        Me.prDataNotificacaoInicio.DataMinima = ""
        Me.prDataNotificacaoInicio.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataNotificacaoInicio.ExibeCalendario = False
        Me.prDataNotificacaoInicio.HM = "0000"
        Me.prDataNotificacaoInicio.HMS = "000000"
        Me.prDataNotificacaoInicio.LabelText = "Período de Notificação:"
        Me.prDataNotificacaoInicio.LeftControl = 200
        Me.prDataNotificacaoInicio.Location = New System.Drawing.Point(14, 127)
        Me.prDataNotificacaoInicio.Mask = "00/00/0000"
        Me.prDataNotificacaoInicio.MaxLenght = 0
        Me.prDataNotificacaoInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataNotificacaoInicio.Multiline = False
        Me.prDataNotificacaoInicio.Name = "prDataNotificacaoInicio"
        Me.prDataNotificacaoInicio.NoBorderReadOnly = False
        Me.prDataNotificacaoInicio.ReadOnly = False
        Me.prDataNotificacaoInicio.ReadOnly_ = False
        Me.prDataNotificacaoInicio.SAMD = "00000000"
        Me.prDataNotificacaoInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataNotificacaoInicio.SelectedText = ""
        Me.prDataNotificacaoInicio.SelectionLength = 0
        Me.prDataNotificacaoInicio.SelectionStart = 0
        Me.prDataNotificacaoInicio.Size = New System.Drawing.Size(270, 20)
        Me.prDataNotificacaoInicio.SomenteMaiusculas = False
        Me.prDataNotificacaoInicio.TabelaAceitos = ""
        Me.prDataNotificacaoInicio.TabelaNaoAceitos = ""
        Me.prDataNotificacaoInicio.TabIndex = 6
        Me.prDataNotificacaoInicio.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataNotificacaoInicio.UsarAceitosNaoAceitos = False
        Me.prDataNotificacaoInicio.UseWaitCursor = Nothing
        Me.prDataNotificacaoInicio.ValorObrigatorio = False
        '
        'txtProcesso
        '
        Me.txtProcesso.AccessibleRole = Nothing
        Me.txtProcesso.AceitaAcentos = True
        Me.txtProcesso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProcesso.AutoScrollMargin = Nothing
        Me.txtProcesso.AutoScrollMinSize = Nothing
        Me.txtProcesso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProcesso.BackColor = System.Drawing.Color.Transparent
        Me.txtProcesso.BackgroundImage = Nothing
        Me.txtProcesso.BackgroundImageLayout = Nothing
        Me.txtProcesso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcesso.BorderStyle = Nothing
        Me.txtProcesso.CausesValidation = Nothing
        Me.txtProcesso.ComMascara = False
        Me.txtProcesso.LabelText = "Processo:"
        Me.txtProcesso.LeftControl = 60
        Me.txtProcesso.Location = New System.Drawing.Point(565, 19)
        Me.txtProcesso.Mask = ""
        Me.txtProcesso.MaxLenght = 9
        Me.txtProcesso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProcesso.Multiline = False
        Me.txtProcesso.Name = "txtProcesso"
        Me.txtProcesso.NoBorderReadOnly = False
        Me.txtProcesso.ReadOnly = False
        Me.txtProcesso.ReadOnly_ = False
        Me.txtProcesso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProcesso.SelectedText = ""
        Me.txtProcesso.SelectionLength = 0
        Me.txtProcesso.SelectionStart = 0
        Me.txtProcesso.Size = New System.Drawing.Size(140, 20)
        Me.txtProcesso.SomenteMaiusculas = False
        Me.txtProcesso.TabelaAceitos = ""
        Me.txtProcesso.TabelaNaoAceitos = ""
        Me.txtProcesso.TabIndex = 1
        Me.txtProcesso.TextValor = 0
        Me.txtProcesso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtProcesso.UsarAceitosNaoAceitos = False
        Me.txtProcesso.UseWaitCursor = Nothing
        Me.txtProcesso.VlrMaxDecimais = CType(0, Short)
        Me.txtProcesso.VlrMaxTamanho = CType(0, Short)
        '
        'prDataEnt_CNHFim
        '
        Me.prDataEnt_CNHFim.AccessibleRole = Nothing
        Me.prDataEnt_CNHFim.AceitaAcentos = True
        Me.prDataEnt_CNHFim.AutoScrollMargin = Nothing
        Me.prDataEnt_CNHFim.AutoScrollMinSize = Nothing
        Me.prDataEnt_CNHFim.BackgroundImage = Nothing
        Me.prDataEnt_CNHFim.BackgroundImageLayout = Nothing
        Me.prDataEnt_CNHFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataEnt_CNHFim.BorderStyle = Nothing
        Me.prDataEnt_CNHFim.CausesValidation = Nothing
        Me.prDataEnt_CNHFim.ComMascara = True
        Me.prDataEnt_CNHFim.DataMaxima = ""
        Me.prDataEnt_CNHFim.DataMinima = ""
        Me.prDataEnt_CNHFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataEnt_CNHFim.ExibeCalendario = False
        Me.prDataEnt_CNHFim.HM = "0000"
        Me.prDataEnt_CNHFim.HMS = "000000"
        Me.prDataEnt_CNHFim.LabelText = "à"
        Me.prDataEnt_CNHFim.LeftControl = 23
        Me.prDataEnt_CNHFim.Location = New System.Drawing.Point(293, 72)
        Me.prDataEnt_CNHFim.Mask = "00/00/0000"
        Me.prDataEnt_CNHFim.MaxLenght = 0
        Me.prDataEnt_CNHFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataEnt_CNHFim.Multiline = False
        Me.prDataEnt_CNHFim.Name = "prDataEnt_CNHFim"
        Me.prDataEnt_CNHFim.NoBorderReadOnly = False
        Me.prDataEnt_CNHFim.ReadOnly = False
        Me.prDataEnt_CNHFim.ReadOnly_ = False
        Me.prDataEnt_CNHFim.SAMD = "00000000"
        Me.prDataEnt_CNHFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataEnt_CNHFim.SelectedText = ""
        Me.prDataEnt_CNHFim.SelectionLength = 0
        Me.prDataEnt_CNHFim.SelectionStart = 0
        Me.prDataEnt_CNHFim.Size = New System.Drawing.Size(93, 20)
        Me.prDataEnt_CNHFim.SomenteMaiusculas = False
        Me.prDataEnt_CNHFim.TabelaAceitos = ""
        Me.prDataEnt_CNHFim.TabelaNaoAceitos = ""
        Me.prDataEnt_CNHFim.TabIndex = 4
        Me.prDataEnt_CNHFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataEnt_CNHFim.UsarAceitosNaoAceitos = False
        Me.prDataEnt_CNHFim.UseWaitCursor = Nothing
        Me.prDataEnt_CNHFim.ValorObrigatorio = False
        '
        'prDataNotificacaoFim
        '
        Me.prDataNotificacaoFim.AccessibleRole = Nothing
        Me.prDataNotificacaoFim.AceitaAcentos = True
        Me.prDataNotificacaoFim.AutoScrollMargin = Nothing
        Me.prDataNotificacaoFim.AutoScrollMinSize = Nothing
        Me.prDataNotificacaoFim.BackgroundImage = Nothing
        Me.prDataNotificacaoFim.BackgroundImageLayout = Nothing
        Me.prDataNotificacaoFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataNotificacaoFim.BorderStyle = Nothing
        Me.prDataNotificacaoFim.CausesValidation = Nothing
        Me.prDataNotificacaoFim.ComMascara = True
        Me.prDataNotificacaoFim.DataMaxima = ""
        Me.prDataNotificacaoFim.DataMinima = ""
        Me.prDataNotificacaoFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataNotificacaoFim.ExibeCalendario = False
        Me.prDataNotificacaoFim.HM = "0000"
        Me.prDataNotificacaoFim.HMS = "000000"
        Me.prDataNotificacaoFim.LabelText = "à"
        Me.prDataNotificacaoFim.LeftControl = 23
        Me.prDataNotificacaoFim.Location = New System.Drawing.Point(294, 127)
        Me.prDataNotificacaoFim.Mask = "00/00/0000"
        Me.prDataNotificacaoFim.MaxLenght = 0
        Me.prDataNotificacaoFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataNotificacaoFim.Multiline = False
        Me.prDataNotificacaoFim.Name = "prDataNotificacaoFim"
        Me.prDataNotificacaoFim.NoBorderReadOnly = False
        Me.prDataNotificacaoFim.ReadOnly = False
        Me.prDataNotificacaoFim.ReadOnly_ = False
        Me.prDataNotificacaoFim.SAMD = "00000000"
        Me.prDataNotificacaoFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataNotificacaoFim.SelectedText = ""
        Me.prDataNotificacaoFim.SelectionLength = 0
        Me.prDataNotificacaoFim.SelectionStart = 0
        Me.prDataNotificacaoFim.Size = New System.Drawing.Size(93, 20)
        Me.prDataNotificacaoFim.SomenteMaiusculas = False
        Me.prDataNotificacaoFim.TabelaAceitos = ""
        Me.prDataNotificacaoFim.TabelaNaoAceitos = ""
        Me.prDataNotificacaoFim.TabIndex = 7
        Me.prDataNotificacaoFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataNotificacaoFim.UsarAceitosNaoAceitos = False
        Me.prDataNotificacaoFim.UseWaitCursor = Nothing
        Me.prDataNotificacaoFim.ValorObrigatorio = False
        '
        'prDataLanc_NotificacaoFim
        '
        Me.prDataLanc_NotificacaoFim.AccessibleRole = Nothing
        Me.prDataLanc_NotificacaoFim.AceitaAcentos = True
        Me.prDataLanc_NotificacaoFim.AutoScrollMargin = Nothing
        Me.prDataLanc_NotificacaoFim.AutoScrollMinSize = Nothing
        Me.prDataLanc_NotificacaoFim.BackgroundImage = Nothing
        Me.prDataLanc_NotificacaoFim.BackgroundImageLayout = Nothing
        Me.prDataLanc_NotificacaoFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataLanc_NotificacaoFim.BorderStyle = Nothing
        Me.prDataLanc_NotificacaoFim.CausesValidation = Nothing
        Me.prDataLanc_NotificacaoFim.ComMascara = True
        Me.prDataLanc_NotificacaoFim.DataMaxima = ""
        Me.prDataLanc_NotificacaoFim.DataMinima = ""
        Me.prDataLanc_NotificacaoFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prDataLanc_NotificacaoFim.ExibeCalendario = False
        Me.prDataLanc_NotificacaoFim.HM = "0000"
        Me.prDataLanc_NotificacaoFim.HMS = "000000"
        Me.prDataLanc_NotificacaoFim.LabelText = "à"
        Me.prDataLanc_NotificacaoFim.LeftControl = 23
        Me.prDataLanc_NotificacaoFim.Location = New System.Drawing.Point(293, 153)
        Me.prDataLanc_NotificacaoFim.Mask = "00/00/0000"
        Me.prDataLanc_NotificacaoFim.MaxLenght = 0
        Me.prDataLanc_NotificacaoFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataLanc_NotificacaoFim.Multiline = False
        Me.prDataLanc_NotificacaoFim.Name = "prDataLanc_NotificacaoFim"
        Me.prDataLanc_NotificacaoFim.NoBorderReadOnly = False
        Me.prDataLanc_NotificacaoFim.ReadOnly = False
        Me.prDataLanc_NotificacaoFim.ReadOnly_ = False
        Me.prDataLanc_NotificacaoFim.SAMD = "00000000"
        Me.prDataLanc_NotificacaoFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataLanc_NotificacaoFim.SelectedText = ""
        Me.prDataLanc_NotificacaoFim.SelectionLength = 0
        Me.prDataLanc_NotificacaoFim.SelectionStart = 0
        Me.prDataLanc_NotificacaoFim.Size = New System.Drawing.Size(93, 20)
        Me.prDataLanc_NotificacaoFim.SomenteMaiusculas = False
        Me.prDataLanc_NotificacaoFim.TabelaAceitos = ""
        Me.prDataLanc_NotificacaoFim.TabelaNaoAceitos = ""
        Me.prDataLanc_NotificacaoFim.TabIndex = 9
        Me.prDataLanc_NotificacaoFim.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataLanc_NotificacaoFim.UsarAceitosNaoAceitos = False
        Me.prDataLanc_NotificacaoFim.UseWaitCursor = Nothing
        Me.prDataLanc_NotificacaoFim.ValorObrigatorio = False
        '
        'txtCNH
        '
        Me.txtCNH.AccessibleRole = Nothing
        Me.txtCNH.AceitaAcentos = True
        Me.txtCNH.AutoScrollMargin = Nothing
        Me.txtCNH.AutoScrollMinSize = Nothing
        Me.txtCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCNH.BackColor = System.Drawing.Color.Transparent
        Me.txtCNH.BackgroundImage = Nothing
        Me.txtCNH.BackgroundImageLayout = Nothing
        Me.txtCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCNH.BorderStyle = Nothing
        Me.txtCNH.CausesValidation = Nothing
        Me.txtCNH.ComMascara = False
        Me.txtCNH.LabelText = "CNH:"
        Me.txtCNH.LeftControl = 40
        Me.txtCNH.Location = New System.Drawing.Point(362, 19)
        Me.txtCNH.Mask = ""
        Me.txtCNH.MaxLenght = 0
        Me.txtCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCNH.Multiline = False
        Me.txtCNH.Name = "txtCNH"
        Me.txtCNH.NoBorderReadOnly = False
        Me.txtCNH.ReadOnly = False
        Me.txtCNH.ReadOnly_ = False
        Me.txtCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCNH.SelectedText = ""
        Me.txtCNH.SelectionLength = 0
        Me.txtCNH.SelectionStart = 0
        Me.txtCNH.Size = New System.Drawing.Size(128, 20)
        Me.txtCNH.SomenteMaiusculas = False
        Me.txtCNH.TabelaAceitos = ""
        Me.txtCNH.TabelaNaoAceitos = ""
        Me.txtCNH.TabIndex = 0
        Me.txtCNH.TextValor = 0
        Me.txtCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCNH.UsarAceitosNaoAceitos = False
        Me.txtCNH.UseWaitCursor = Nothing
        Me.txtCNH.VlrMaxDecimais = CType(0, Short)
        Me.txtCNH.VlrMaxTamanho = CType(0, Short)
        '
        'cmbTipoLancamento
        '
        Me.cmbTipoLancamento.AceitaAcentos = True
        Me.cmbTipoLancamento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipoLancamento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipoLancamento.ChaveHistorico = ""
        Me.cmbTipoLancamento.ColDelim = "|"
        Me.cmbTipoLancamento.DisplayMember = ""
        Me.cmbTipoLancamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoLancamento.LabelText = "Tipo de Lançamento:"
        Me.cmbTipoLancamento.LeftControl = 200
        Me.cmbTipoLancamento.ListIndex = -1
        Me.cmbTipoLancamento.Location = New System.Drawing.Point(14, 100)
        Me.cmbTipoLancamento.MaxLength = 0
        Me.cmbTipoLancamento.Name = "cmbTipoLancamento"
        Me.cmbTipoLancamento.ReadOnly = False
        Me.cmbTipoLancamento.ReadOnly_ = False
        Me.cmbTipoLancamento.SelectedIndex = -1
        Me.cmbTipoLancamento.SelectedItem = Nothing
        Me.cmbTipoLancamento.SelectionLength = -1
        Me.cmbTipoLancamento.SelectionStart = -1
        Me.cmbTipoLancamento.Size = New System.Drawing.Size(476, 21)
        Me.cmbTipoLancamento.Sorted = False
        Me.cmbTipoLancamento.TabIndex = 5
        Me.cmbTipoLancamento.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbTipoLancamento.UsarHistorico = False
        Me.cmbTipoLancamento.Value = Nothing
        Me.cmbTipoLancamento.ValueCol = 1
        Me.cmbTipoLancamento.ValueMember = ""
        '
        'txtNumeroNotificacao
        '
        Me.txtNumeroNotificacao.AccessibleRole = Nothing
        Me.txtNumeroNotificacao.AceitaAcentos = True
        Me.txtNumeroNotificacao.AutoScrollMargin = Nothing
        Me.txtNumeroNotificacao.AutoScrollMinSize = Nothing
        Me.txtNumeroNotificacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNumeroNotificacao.BackColor = System.Drawing.Color.Transparent
        Me.txtNumeroNotificacao.BackgroundImage = Nothing
        Me.txtNumeroNotificacao.BackgroundImageLayout = Nothing
        Me.txtNumeroNotificacao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNotificacao.BorderStyle = Nothing
        Me.txtNumeroNotificacao.CausesValidation = Nothing
        Me.txtNumeroNotificacao.ComMascara = False
        Me.txtNumeroNotificacao.LabelText = "Número da Notificação:"
        Me.txtNumeroNotificacao.LeftControl = 200
        Me.txtNumeroNotificacao.Location = New System.Drawing.Point(13, 15)
        Me.txtNumeroNotificacao.Mask = ""
        Me.txtNumeroNotificacao.MaxLenght = 5
        Me.txtNumeroNotificacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroNotificacao.Multiline = False
        Me.txtNumeroNotificacao.Name = "txtNumeroNotificacao"
        Me.txtNumeroNotificacao.NoBorderReadOnly = False
        Me.txtNumeroNotificacao.ReadOnly = False
        Me.txtNumeroNotificacao.ReadOnly_ = False
        Me.txtNumeroNotificacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNotificacao.SelectedText = ""
        Me.txtNumeroNotificacao.SelectionLength = 0
        Me.txtNumeroNotificacao.SelectionStart = 0
        Me.txtNumeroNotificacao.Size = New System.Drawing.Size(253, 20)
        Me.txtNumeroNotificacao.SomenteMaiusculas = False
        Me.txtNumeroNotificacao.TabelaAceitos = ""
        Me.txtNumeroNotificacao.TabelaNaoAceitos = ""
        Me.txtNumeroNotificacao.TabIndex = 1
        Me.txtNumeroNotificacao.TextValor = 0
        Me.txtNumeroNotificacao.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtNumeroNotificacao.UsarAceitosNaoAceitos = False
        Me.txtNumeroNotificacao.UseWaitCursor = Nothing
        Me.txtNumeroNotificacao.VlrMaxDecimais = CType(0, Short)
        Me.txtNumeroNotificacao.VlrMaxTamanho = CType(0, Short)
        '
        'frmPesquisaNotificacaoCNH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 488)
        Me.Controls.Add(Me.txtNumeroNotificacao)
        Me.Controls.Add(Me.prListaNotificacaoCNH)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(636, 336)
        Me.Name = "frmPesquisaNotificacaoCNH"
        Me.Text = "Pesquisa Notificação Pessoal - 48 Horas"
        Me.prListaNotificacaoCNH.ResumeLayout(False)
        Me.prListaNotificacaoCNH.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaNotificacaoCNH As JalsaRia.prLista
    Friend WithEvents txtNumeroNotificacao As JalsaRia.prTextBox
    Friend WithEvents cboMunicipio As JalsaRia.prCombo
    Friend WithEvents prDataEnt_CNHInicio As JalsaRia.prDataHora
    Friend WithEvents prDataNotificacaoInicio As JalsaRia.prDataHora
    Friend WithEvents txtCNH As JalsaRia.prTextBox
    Friend WithEvents prDataEnt_CNHFim As JalsaRia.prDataHora
    Friend WithEvents prDataNotificacaoFim As JalsaRia.prDataHora
    Friend WithEvents prDataLanc_NotificacaoFim As JalsaRia.prDataHora
    Friend WithEvents prDataLanc_NotificacaoInicio As JalsaRia.prDataHora
    Friend WithEvents txtProcesso As JalsaRia.prTextBox
    Friend WithEvents cmbTipoLancamento As JalsaRia.prCombo
End Class
