<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaDividaLeilao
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
        Dim DataGridViewCellStyle1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle13 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim DataGridViewCellStyle5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.PrLista1 = New JalsaRia.prLista
        Me.prCpfCnpj = New JalsaRia.prCPFCNPJ
        Me.prTipoDebito = New JalsaRia.prTextBox
        Me.prDataApuracao = New JalsaRia.prTextBox
        Me.prNomeDeposito = New JalsaRia.prTextBox
        Me.PrLista1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 88
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
        Me.PrLista1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista1.BackgroundImage = Nothing
        Me.PrLista1.BackgroundImageLayout = Nothing
        Me.PrLista1.BarraCriteriosInfoMsg = Nothing
        Me.PrLista1.BarraCriteriosSSTab = Nothing
        Me.PrLista1.BarraStatus = True
        Me.PrLista1.BorderStyle = Nothing
        Me.PrLista1.BotaoDetalhesAlturaBotao = 23
        Me.PrLista1.BotaoDetalhesGerarBotao = True
        Me.PrLista1.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista1.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = True
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = True
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = False
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = True
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
        Me.PrLista1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista1.BotaoExcluirToolTip = "Excluir"
        Me.PrLista1.BotaoExcluirVisible = False
        Me.PrLista1.BotaoImprimirEnable = False
        Me.PrLista1.BotaoImprimirText = "Imprimir"
        Me.PrLista1.BotaoImprimirVisible = True
        Me.PrLista1.BotaoLimparVisible = False
        Me.PrLista1.BotaoLocalizarDefault = False
        Me.PrLista1.BotaoLocalizarEnable = True
        Me.PrLista1.BotaoLocalizarText = "Localizar"
        Me.PrLista1.BotaoLocalizarVisible = False
        Me.PrLista1.BotaoMovBaixo = True
        Me.PrLista1.BotaoMovCima = True
        Me.PrLista1.BotaoNovoAlturaBotao = 23
        Me.PrLista1.BotaoNovoGerarBotao = True
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = False
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = True
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = False
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = True
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista1.CabecalhoColunasVisivel = True
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        Me.PrLista1.CheckBoxes = False
        DataGridViewCellStyle1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ColunaFinal = -1
        DataGridViewCellStyle1.ColunaInicial = -1
        DataGridViewCellStyle1.ColunaPai = ""
        DataGridViewCellStyle1.DataPropertyName = "dtDebido"
        DataGridViewCellStyle1.HeaderText = "Data débito"
        DataGridViewCellStyle1.Historico_PRCombos = ""
        DataGridViewCellStyle1.Mascara = ""
        DataGridViewCellStyle1.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle1.Name = "dataDebito"
        DataGridViewCellStyle1.Nivel = 0
        DataGridViewCellStyle1.Ordenavel = True
        DataGridViewCellStyle1.ReadOnly = True
        DataGridViewCellStyle1.ReadOnly_ = True
        DataGridViewCellStyle1.Somatorio = False
        DataGridViewCellStyle1.Tabela_Dominio = ""
        DataGridViewCellStyle1.Tag = JalsaRia.BaseColunaED.enTypeTag.data_hms
        DataGridViewCellStyle1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle1.Visible = True
        DataGridViewCellStyle1.Width = 60
        DataGridViewCellStyle6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.ColunaFinal = -1
        DataGridViewCellStyle6.ColunaInicial = -1
        DataGridViewCellStyle6.ColunaPai = ""
        DataGridViewCellStyle6.DataPropertyName = "placa"
        DataGridViewCellStyle6.HeaderText = "Placa"
        DataGridViewCellStyle6.Historico_PRCombos = ""
        DataGridViewCellStyle6.Mascara = ""
        DataGridViewCellStyle6.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle6.Name = "placa"
        DataGridViewCellStyle6.Nivel = 0
        DataGridViewCellStyle6.Ordenavel = True
        DataGridViewCellStyle6.ReadOnly = True
        DataGridViewCellStyle6.ReadOnly_ = True
        DataGridViewCellStyle6.Somatorio = False
        DataGridViewCellStyle6.Tabela_Dominio = ""
        DataGridViewCellStyle6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataGridViewCellStyle6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle6.Visible = True
        DataGridViewCellStyle6.Width = 70
        DataGridViewCellStyle7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.ColunaFinal = -1
        DataGridViewCellStyle7.ColunaInicial = -1
        DataGridViewCellStyle7.ColunaPai = ""
        DataGridViewCellStyle7.DataPropertyName = "nsuCRD"
        DataGridViewCellStyle7.HeaderText = "Nro Processo CRD"
        DataGridViewCellStyle7.Historico_PRCombos = ""
        DataGridViewCellStyle7.Mascara = ""
        DataGridViewCellStyle7.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle7.Name = "nsuCRD"
        DataGridViewCellStyle7.Nivel = 0
        DataGridViewCellStyle7.Ordenavel = True
        DataGridViewCellStyle7.ReadOnly = True
        DataGridViewCellStyle7.ReadOnly_ = True
        DataGridViewCellStyle7.Somatorio = False
        DataGridViewCellStyle7.Tabela_Dominio = ""
        DataGridViewCellStyle7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataGridViewCellStyle7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle7.Visible = True
        DataGridViewCellStyle7.Width = 60
        DataGridViewCellStyle8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.ColunaFinal = -1
        DataGridViewCellStyle8.ColunaInicial = -1
        DataGridViewCellStyle8.ColunaPai = ""
        DataGridViewCellStyle8.DataPropertyName = "vlrTotalDebito"
        DataGridViewCellStyle8.HeaderText = "Valor Total"
        DataGridViewCellStyle8.Historico_PRCombos = ""
        DataGridViewCellStyle8.Mascara = ""
        DataGridViewCellStyle8.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle8.Name = "valorTotal"
        DataGridViewCellStyle8.Nivel = 0
        DataGridViewCellStyle8.Ordenavel = True
        DataGridViewCellStyle8.ReadOnly = True
        DataGridViewCellStyle8.ReadOnly_ = True
        DataGridViewCellStyle8.Somatorio = True
        DataGridViewCellStyle8.Tabela_Dominio = ""
        DataGridViewCellStyle8.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle8.Visible = True
        DataGridViewCellStyle8.Width = 70
        DataGridViewCellStyle9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.ColunaFinal = -1
        DataGridViewCellStyle9.ColunaInicial = -1
        DataGridViewCellStyle9.ColunaPai = ""
        DataGridViewCellStyle9.DataPropertyName = "vlrRemocao"
        DataGridViewCellStyle9.HeaderText = "Valor Remoção"
        DataGridViewCellStyle9.Historico_PRCombos = ""
        DataGridViewCellStyle9.Mascara = ""
        DataGridViewCellStyle9.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle9.Name = "valorRemocao"
        DataGridViewCellStyle9.Nivel = 0
        DataGridViewCellStyle9.Ordenavel = True
        DataGridViewCellStyle9.ReadOnly = True
        DataGridViewCellStyle9.ReadOnly_ = True
        DataGridViewCellStyle9.Somatorio = True
        DataGridViewCellStyle9.Tabela_Dominio = ""
        DataGridViewCellStyle9.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle9.Visible = True
        DataGridViewCellStyle9.Width = 70
        DataGridViewCellStyle10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.ColunaFinal = -1
        DataGridViewCellStyle10.ColunaInicial = -1
        DataGridViewCellStyle10.ColunaPai = ""
        DataGridViewCellStyle10.DataPropertyName = "vlrRemocaoAdicional"
        DataGridViewCellStyle10.HeaderText = "Valor Remoção Adicional"
        DataGridViewCellStyle10.Historico_PRCombos = ""
        DataGridViewCellStyle10.Mascara = ""
        DataGridViewCellStyle10.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle10.Name = "valorRemocaoAdicional"
        DataGridViewCellStyle10.Nivel = 0
        DataGridViewCellStyle10.Ordenavel = True
        DataGridViewCellStyle10.ReadOnly = True
        DataGridViewCellStyle10.ReadOnly_ = True
        DataGridViewCellStyle10.Somatorio = True
        DataGridViewCellStyle10.Tabela_Dominio = ""
        DataGridViewCellStyle10.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle10.Visible = True
        DataGridViewCellStyle10.Width = 70
        DataGridViewCellStyle11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.ColunaFinal = -1
        DataGridViewCellStyle11.ColunaInicial = -1
        DataGridViewCellStyle11.ColunaPai = ""
        DataGridViewCellStyle11.DataPropertyName = "vlrDiariaDevedor"
        DataGridViewCellStyle11.HeaderText = "Valor Diárias Devedor"
        DataGridViewCellStyle11.Historico_PRCombos = ""
        DataGridViewCellStyle11.Mascara = ""
        DataGridViewCellStyle11.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle11.Name = "valorDiariasDevedor"
        DataGridViewCellStyle11.Nivel = 0
        DataGridViewCellStyle11.Ordenavel = True
        DataGridViewCellStyle11.ReadOnly = True
        DataGridViewCellStyle11.ReadOnly_ = True
        DataGridViewCellStyle11.Somatorio = True
        DataGridViewCellStyle11.Tabela_Dominio = ""
        DataGridViewCellStyle11.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle11.Visible = True
        DataGridViewCellStyle11.Width = 70
        DataGridViewCellStyle12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.ColunaFinal = -1
        DataGridViewCellStyle12.ColunaInicial = -1
        DataGridViewCellStyle12.ColunaPai = ""
        DataGridViewCellStyle12.DataPropertyName = "vlrQuinhaoCrd"
        DataGridViewCellStyle12.HeaderText = "Valor Quinhão CRD"
        DataGridViewCellStyle12.Historico_PRCombos = ""
        DataGridViewCellStyle12.Mascara = ""
        DataGridViewCellStyle12.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle12.Name = "valorQuinhaoCRD"
        DataGridViewCellStyle12.Nivel = 0
        DataGridViewCellStyle12.Ordenavel = True
        DataGridViewCellStyle12.ReadOnly = True
        DataGridViewCellStyle12.ReadOnly_ = True
        DataGridViewCellStyle12.Somatorio = True
        DataGridViewCellStyle12.Tabela_Dominio = ""
        DataGridViewCellStyle12.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle12.Visible = True
        DataGridViewCellStyle12.Width = 70
        DataGridViewCellStyle13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.ColunaFinal = -1
        DataGridViewCellStyle13.ColunaInicial = -1
        DataGridViewCellStyle13.ColunaPai = ""
        DataGridViewCellStyle13.DataPropertyName = "vlrQuinhaoCALMETEC"
        DataGridViewCellStyle13.HeaderText = "Valor Quinhão CALMETEC"
        DataGridViewCellStyle13.Historico_PRCombos = ""
        DataGridViewCellStyle13.Mascara = ""
        DataGridViewCellStyle13.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle13.Name = "valorQuinhaoCALMETEC"
        DataGridViewCellStyle13.Nivel = 0
        DataGridViewCellStyle13.Ordenavel = True
        DataGridViewCellStyle13.ReadOnly = True
        DataGridViewCellStyle13.ReadOnly_ = True
        DataGridViewCellStyle13.Somatorio = True
        DataGridViewCellStyle13.Tabela_Dominio = ""
        DataGridViewCellStyle13.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle13.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle13.Visible = True
        DataGridViewCellStyle13.Width = 70
        DataGridViewCellStyle2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.ColunaFinal = -1
        DataGridViewCellStyle2.ColunaInicial = -1
        DataGridViewCellStyle2.ColunaPai = ""
        DataGridViewCellStyle2.DataPropertyName = "vlrDebitoResidualProp"
        DataGridViewCellStyle2.HeaderText = "Valor Débito Proprietário"
        DataGridViewCellStyle2.Historico_PRCombos = ""
        DataGridViewCellStyle2.Mascara = ""
        DataGridViewCellStyle2.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle2.Name = "valorDebitoProprietario"
        DataGridViewCellStyle2.Nivel = 0
        DataGridViewCellStyle2.Ordenavel = True
        DataGridViewCellStyle2.ReadOnly = True
        DataGridViewCellStyle2.ReadOnly_ = True
        DataGridViewCellStyle2.Somatorio = True
        DataGridViewCellStyle2.Tabela_Dominio = ""
        DataGridViewCellStyle2.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        DataGridViewCellStyle2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle2.Visible = True
        DataGridViewCellStyle2.Width = 70
        DataGridViewCellStyle3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.ColunaFinal = -1
        DataGridViewCellStyle3.ColunaInicial = -1
        DataGridViewCellStyle3.ColunaPai = ""
        DataGridViewCellStyle3.DataPropertyName = "nroLeilao"
        DataGridViewCellStyle3.HeaderText = "Número Leilão"
        DataGridViewCellStyle3.Historico_PRCombos = ""
        DataGridViewCellStyle3.Mascara = ""
        DataGridViewCellStyle3.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle3.Name = "numeroLeilao"
        DataGridViewCellStyle3.Nivel = 0
        DataGridViewCellStyle3.Ordenavel = True
        DataGridViewCellStyle3.ReadOnly = True
        DataGridViewCellStyle3.ReadOnly_ = True
        DataGridViewCellStyle3.Somatorio = False
        DataGridViewCellStyle3.Tabela_Dominio = ""
        DataGridViewCellStyle3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataGridViewCellStyle3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle3.Visible = True
        DataGridViewCellStyle3.Width = 60
        DataGridViewCellStyle4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.ColunaFinal = -1
        DataGridViewCellStyle4.ColunaInicial = -1
        DataGridViewCellStyle4.ColunaPai = ""
        DataGridViewCellStyle4.DataPropertyName = "nroLote"
        DataGridViewCellStyle4.HeaderText = "Número Lote"
        DataGridViewCellStyle4.Historico_PRCombos = ""
        DataGridViewCellStyle4.Mascara = ""
        DataGridViewCellStyle4.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle4.Name = "numeroLote"
        DataGridViewCellStyle4.Nivel = 0
        DataGridViewCellStyle4.Ordenavel = True
        DataGridViewCellStyle4.ReadOnly = True
        DataGridViewCellStyle4.ReadOnly_ = True
        DataGridViewCellStyle4.Somatorio = False
        DataGridViewCellStyle4.Tabela_Dominio = ""
        DataGridViewCellStyle4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataGridViewCellStyle4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle4.Visible = True
        DataGridViewCellStyle4.Width = 60
        DataGridViewCellStyle5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.ColunaFinal = -1
        DataGridViewCellStyle5.ColunaInicial = -1
        DataGridViewCellStyle5.ColunaPai = ""
        DataGridViewCellStyle5.DataPropertyName = "nroVeiculo"
        DataGridViewCellStyle5.HeaderText = "Número Veículo"
        DataGridViewCellStyle5.Historico_PRCombos = ""
        DataGridViewCellStyle5.Mascara = ""
        DataGridViewCellStyle5.Mostrar_Codigo_Dominio = False
        DataGridViewCellStyle5.Name = "numeroVeiculo"
        DataGridViewCellStyle5.Nivel = 0
        DataGridViewCellStyle5.Ordenavel = True
        DataGridViewCellStyle5.ReadOnly = True
        DataGridViewCellStyle5.ReadOnly_ = True
        DataGridViewCellStyle5.Somatorio = False
        DataGridViewCellStyle5.Tabela_Dominio = ""
        DataGridViewCellStyle5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        DataGridViewCellStyle5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        DataGridViewCellStyle5.Visible = True
        DataGridViewCellStyle5.Width = 60
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {DataGridViewCellStyle1, DataGridViewCellStyle6, DataGridViewCellStyle7, DataGridViewCellStyle8, DataGridViewCellStyle9, DataGridViewCellStyle10, DataGridViewCellStyle11, DataGridViewCellStyle12, DataGridViewCellStyle13, DataGridViewCellStyle2, DataGridViewCellStyle3, DataGridViewCellStyle4, DataGridViewCellStyle5})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Controls.Add(Me.prCpfCnpj)
        Me.PrLista1.Controls.Add(Me.prTipoDebito)
        Me.PrLista1.Controls.Add(Me.prDataApuracao)
        Me.PrLista1.Controls.Add(Me.prNomeDeposito)
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = False
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.ListaDragImage = Nothing
        Me.PrLista1.Location = New System.Drawing.Point(0, 0)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = False
        Me.PrLista1.Size = New System.Drawing.Size(1102, 468)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = True
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'prCpfCnpj
        '
        Me.prCpfCnpj.AccessibleRole = Nothing
        Me.prCpfCnpj.AceitaAcentos = False
        Me.prCpfCnpj.AutoCompleteMask = False
        Me.prCpfCnpj.AutoScrollMargin = Nothing
        Me.prCpfCnpj.AutoScrollMinSize = Nothing
        Me.prCpfCnpj.BackgroundImage = Nothing
        Me.prCpfCnpj.BackgroundImageLayout = Nothing
        Me.prCpfCnpj.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCpfCnpj.BorderStyle = Nothing
        Me.prCpfCnpj.CausesValidation = Nothing
        Me.prCpfCnpj.ComMascara = True
        Me.prCpfCnpj.LabelText = "CPF/CNPJ: "
        Me.prCpfCnpj.LeftControl = 110
        Me.prCpfCnpj.Location = New System.Drawing.Point(24, 42)
        Me.prCpfCnpj.Margin = New System.Windows.Forms.Padding(0)
        Me.prCpfCnpj.Mask = "###\.###\.###\-##"
        Me.prCpfCnpj.MaxLenght = 0
        Me.prCpfCnpj.MaxLength = 0
        Me.prCpfCnpj.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCpfCnpj.Multiline = False
        Me.prCpfCnpj.Name = "prCpfCnpj"
        Me.prCpfCnpj.NoBorderReadOnly = True
        Me.prCpfCnpj.ReadOnly = True
        Me.prCpfCnpj.ReadOnly_ = True
        Me.prCpfCnpj.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCpfCnpj.SelectedText = ""
        Me.prCpfCnpj.SelectionLength = 0
        Me.prCpfCnpj.SelectionStart = 0
        Me.prCpfCnpj.Size = New System.Drawing.Size(299, 20)
        Me.prCpfCnpj.SomenteMaiusculas = False
        Me.prCpfCnpj.TabelaAceitos = ""
        Me.prCpfCnpj.TabelaNaoAceitos = ""
        Me.prCpfCnpj.TabIndex = 40
        Me.prCpfCnpj.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCpfCnpj.TipoDocumento = JalsaRia.enumTipoDocumento.TextCPF
        Me.prCpfCnpj.UsarAceitosNaoAceitos = False
        Me.prCpfCnpj.UseWaitCursor = Nothing
        '
        'prTipoDebito
        '
        Me.prTipoDebito.AccessibleRole = Nothing
        Me.prTipoDebito.AceitaAcentos = False
        Me.prTipoDebito.AutoCompleteMask = False
        Me.prTipoDebito.AutoScrollMargin = Nothing
        Me.prTipoDebito.AutoScrollMinSize = Nothing
        Me.prTipoDebito.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTipoDebito.BackColor = System.Drawing.Color.Transparent
        Me.prTipoDebito.BackgroundImage = Nothing
        Me.prTipoDebito.BackgroundImageLayout = Nothing
        Me.prTipoDebito.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTipoDebito.BorderStyle = Nothing
        Me.prTipoDebito.CausesValidation = Nothing
        Me.prTipoDebito.ComMascara = True
        Me.prTipoDebito.LabelText = "Tipo de Débito: "
        Me.prTipoDebito.LeftControl = 85
        Me.prTipoDebito.LimpaQuandoZero = True
        Me.prTipoDebito.Location = New System.Drawing.Point(339, 42)
        Me.prTipoDebito.Mask = ""
        Me.prTipoDebito.MaxLenght = 0
        Me.prTipoDebito.MaxLength = 0
        Me.prTipoDebito.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTipoDebito.Multiline = False
        Me.prTipoDebito.Name = "prTipoDebito"
        Me.prTipoDebito.NoBorderReadOnly = True
        Me.prTipoDebito.ReadOnly = True
        Me.prTipoDebito.ReadOnly_ = True
        Me.prTipoDebito.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTipoDebito.SelectedText = ""
        Me.prTipoDebito.SelectionLength = 0
        Me.prTipoDebito.SelectionStart = 0
        Me.prTipoDebito.Size = New System.Drawing.Size(388, 20)
        Me.prTipoDebito.SomenteMaiusculas = False
        Me.prTipoDebito.TabelaAceitos = ""
        Me.prTipoDebito.TabelaNaoAceitos = ""
        Me.prTipoDebito.TabIndex = 39
        Me.prTipoDebito.TextValor = 0.0R
        Me.prTipoDebito.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoDebito.UsarAceitosNaoAceitos = False
        Me.prTipoDebito.UseWaitCursor = Nothing
        Me.prTipoDebito.VlrMaxDecimais = CType(0, Short)
        Me.prTipoDebito.VlrMaxTamanho = CType(0, Short)
        '
        'prDataApuracao
        '
        Me.prDataApuracao.AccessibleRole = Nothing
        Me.prDataApuracao.AceitaAcentos = False
        Me.prDataApuracao.AutoCompleteMask = False
        Me.prDataApuracao.AutoScrollMargin = Nothing
        Me.prDataApuracao.AutoScrollMinSize = Nothing
        Me.prDataApuracao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prDataApuracao.BackColor = System.Drawing.Color.Transparent
        Me.prDataApuracao.BackgroundImage = Nothing
        Me.prDataApuracao.BackgroundImageLayout = Nothing
        Me.prDataApuracao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDataApuracao.BorderStyle = Nothing
        Me.prDataApuracao.CausesValidation = Nothing
        Me.prDataApuracao.ComMascara = True
        Me.prDataApuracao.LabelText = "Data da Apuração: "
        Me.prDataApuracao.LeftControl = 110
        Me.prDataApuracao.LimpaQuandoZero = True
        Me.prDataApuracao.Location = New System.Drawing.Point(24, 68)
        Me.prDataApuracao.Mask = ""
        Me.prDataApuracao.MaxLenght = 0
        Me.prDataApuracao.MaxLength = 0
        Me.prDataApuracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDataApuracao.Multiline = False
        Me.prDataApuracao.Name = "prDataApuracao"
        Me.prDataApuracao.NoBorderReadOnly = True
        Me.prDataApuracao.ReadOnly = True
        Me.prDataApuracao.ReadOnly_ = True
        Me.prDataApuracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prDataApuracao.SelectedText = ""
        Me.prDataApuracao.SelectionLength = 0
        Me.prDataApuracao.SelectionStart = 0
        Me.prDataApuracao.Size = New System.Drawing.Size(397, 20)
        Me.prDataApuracao.SomenteMaiusculas = False
        Me.prDataApuracao.TabelaAceitos = ""
        Me.prDataApuracao.TabelaNaoAceitos = ""
        Me.prDataApuracao.TabIndex = 38
        Me.prDataApuracao.TextValor = 0.0R
        Me.prDataApuracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataApuracao.UsarAceitosNaoAceitos = False
        Me.prDataApuracao.UseWaitCursor = Nothing
        Me.prDataApuracao.VlrMaxDecimais = CType(0, Short)
        Me.prDataApuracao.VlrMaxTamanho = CType(0, Short)
        '
        'prNomeDeposito
        '
        Me.prNomeDeposito.AccessibleRole = Nothing
        Me.prNomeDeposito.AceitaAcentos = False
        Me.prNomeDeposito.AutoCompleteMask = False
        Me.prNomeDeposito.AutoScrollMargin = Nothing
        Me.prNomeDeposito.AutoScrollMinSize = Nothing
        Me.prNomeDeposito.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prNomeDeposito.BackColor = System.Drawing.Color.Transparent
        Me.prNomeDeposito.BackgroundImage = Nothing
        Me.prNomeDeposito.BackgroundImageLayout = Nothing
        Me.prNomeDeposito.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeDeposito.BorderStyle = Nothing
        Me.prNomeDeposito.CausesValidation = Nothing
        Me.prNomeDeposito.ComMascara = False
        Me.prNomeDeposito.LabelText = "Nome do Devedor: "
        Me.prNomeDeposito.LeftControl = 110
        Me.prNomeDeposito.LimpaQuandoZero = True
        Me.prNomeDeposito.Location = New System.Drawing.Point(24, 16)
        Me.prNomeDeposito.Mask = ""
        Me.prNomeDeposito.MaxLenght = 0
        Me.prNomeDeposito.MaxLength = 0
        Me.prNomeDeposito.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNomeDeposito.Multiline = False
        Me.prNomeDeposito.Name = "prNomeDeposito"
        Me.prNomeDeposito.NoBorderReadOnly = True
        Me.prNomeDeposito.ReadOnly = True
        Me.prNomeDeposito.ReadOnly_ = True
        Me.prNomeDeposito.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeDeposito.SelectedText = ""
        Me.prNomeDeposito.SelectionLength = 0
        Me.prNomeDeposito.SelectionStart = 0
        Me.prNomeDeposito.Size = New System.Drawing.Size(703, 20)
        Me.prNomeDeposito.SomenteMaiusculas = False
        Me.prNomeDeposito.TabelaAceitos = ""
        Me.prNomeDeposito.TabelaNaoAceitos = ""
        Me.prNomeDeposito.TabIndex = 37
        Me.prNomeDeposito.TextValor = 0.0R
        Me.prNomeDeposito.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeDeposito.UsarAceitosNaoAceitos = False
        Me.prNomeDeposito.UseWaitCursor = Nothing
        Me.prNomeDeposito.VlrMaxDecimais = CType(0, Short)
        Me.prNomeDeposito.VlrMaxTamanho = CType(0, Short)
        '
        'frmListaDividaLeilao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1102, 468)
        Me.Controls.Add(Me.PrLista1)
        Me.MinimumSize = New System.Drawing.Size(1006, 468)
        Me.Name = "frmListaDividaLeilao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Dívida Leilão"
        Me.PrLista1.ResumeLayout(False)
        Me.PrLista1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents prCpfCnpj As JalsaRia.prCPFCNPJ
    Friend WithEvents prTipoDebito As JalsaRia.prTextBox
    Friend WithEvents prDataApuracao As JalsaRia.prTextBox
    Friend WithEvents prNomeDeposito As JalsaRia.prTextBox
End Class
