<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaDividaMulta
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
        Dim ColunaED24 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED8 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED9 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED10 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED13 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED14 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED15 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED16 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED17 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED18 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED19 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED20 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED21 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED25 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED26 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED27 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED28 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED29 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED30 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.PrLista1 = New JalsaRia.prLista
        Me.cboSuspensao = New JalsaRia.prCombo
        Me.cboPrescricao = New JalsaRia.prCombo
        Me.cboOrgao = New JalsaRia.prCombo
        Me.prTipoDebito = New JalsaRia.prTextBox
        Me.prCpfCnpj = New JalsaRia.prCPFCNPJ
        Me.prNomeDeposito = New JalsaRia.prTextBox
        Me.prDataApuracao = New JalsaRia.prTextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.prlMultasTotal = New JalsaRia.prLista
        Me.PrLista1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 88
        Me.PrLista1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.PrLista1.BotaoDetalhesGerarBotao = False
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
        Me.PrLista1.BotaoLocalizarVisible = True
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
        Me.PrLista1.CabecalhoMultiLinha = True
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        Me.PrLista1.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = 0
        ColunaED1.ColunaInicial = 0
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = ""
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "ColunaPaiAuxiliar1"
        ColunaED1.Nivel = 1
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED24.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED24.ColunaFinal = 0
        ColunaED24.ColunaInicial = 0
        ColunaED24.ColunaPai = "ColunaPaiAuxiliar1"
        ColunaED24.DataPropertyName = "dtDebido"
        ColunaED24.HeaderText = "Data débito"
        ColunaED24.Historico_PRCombos = ""
        ColunaED24.Mascara = ""
        ColunaED24.Mostrar_Codigo_Dominio = False
        ColunaED24.Name = "dataDebito"
        ColunaED24.Nivel = 0
        ColunaED24.Ordenavel = False
        ColunaED24.ReadOnly = True
        ColunaED24.ReadOnly_ = True
        ColunaED24.Somatorio = False
        ColunaED24.Tabela_Dominio = ""
        ColunaED24.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED24.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED24.Visible = True
        ColunaED24.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = 1
        ColunaED2.ColunaInicial = 1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = ""
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "ColunaPaiAuxiliar2"
        ColunaED2.Nivel = 1
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED3.ColunaFinal = 1
        ColunaED3.ColunaInicial = 1
        ColunaED3.ColunaPai = "ColunaPaiAuxiliar2"
        ColunaED3.DataPropertyName = "vlrMulta"
        ColunaED3.HeaderText = "Valor"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "valor"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = False
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = True
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = 2
        ColunaED4.ColunaInicial = 2
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = ""
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "ColunaPaiAuxiliar3"
        ColunaED4.Nivel = 1
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED5.ColunaFinal = 2
        ColunaED5.ColunaInicial = 2
        ColunaED5.ColunaPai = "ColunaPaiAuxiliar3"
        ColunaED5.DataPropertyName = "placa"
        ColunaED5.HeaderText = "Placa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "Placa"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = 3
        ColunaED6.ColunaInicial = 3
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = ""
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "ColunaPaiAuxiliar4"
        ColunaED6.Nivel = 1
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED7.ColunaFinal = 3
        ColunaED7.ColunaInicial = 3
        ColunaED7.ColunaPai = "ColunaPaiAuxiliar4"
        ColunaED7.DataPropertyName = "codOtr"
        ColunaED7.HeaderText = "OTR"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "otr"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = False
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        ColunaED8.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED8.ColunaFinal = 4
        ColunaED8.ColunaInicial = 4
        ColunaED8.ColunaPai = ""
        ColunaED8.DataPropertyName = ""
        ColunaED8.HeaderText = ""
        ColunaED8.Historico_PRCombos = ""
        ColunaED8.Mascara = ""
        ColunaED8.Mostrar_Codigo_Dominio = False
        ColunaED8.Name = "ColunaPaiAuxiliar5"
        ColunaED8.Nivel = 1
        ColunaED8.Ordenavel = True
        ColunaED8.ReadOnly = True
        ColunaED8.ReadOnly_ = True
        ColunaED8.Somatorio = False
        ColunaED8.Tabela_Dominio = ""
        ColunaED8.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED8.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED8.Visible = True
        ColunaED8.Width = 100
        ColunaED9.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED9.ColunaFinal = 4
        ColunaED9.ColunaInicial = 4
        ColunaED9.ColunaPai = "ColunaPaiAuxiliar5"
        ColunaED9.DataPropertyName = "codOat"
        ColunaED9.HeaderText = "Código OAT"
        ColunaED9.Historico_PRCombos = ""
        ColunaED9.Mascara = ""
        ColunaED9.Mostrar_Codigo_Dominio = False
        ColunaED9.Name = "codigoOat"
        ColunaED9.Nivel = 0
        ColunaED9.Ordenavel = False
        ColunaED9.ReadOnly = True
        ColunaED9.ReadOnly_ = True
        ColunaED9.Somatorio = False
        ColunaED9.Tabela_Dominio = ""
        ColunaED9.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED9.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED9.Visible = True
        ColunaED9.Width = 100
        ColunaED10.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED10.ColunaFinal = 5
        ColunaED10.ColunaInicial = 5
        ColunaED10.ColunaPai = ""
        ColunaED10.DataPropertyName = ""
        ColunaED10.HeaderText = ""
        ColunaED10.Historico_PRCombos = ""
        ColunaED10.Mascara = ""
        ColunaED10.Mostrar_Codigo_Dominio = False
        ColunaED10.Name = "ColunaPaiAuxiliar6"
        ColunaED10.Nivel = 1
        ColunaED10.Ordenavel = True
        ColunaED10.ReadOnly = True
        ColunaED10.ReadOnly_ = True
        ColunaED10.Somatorio = False
        ColunaED10.Tabela_Dominio = ""
        ColunaED10.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED10.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED10.Visible = True
        ColunaED10.Width = 100
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED11.ColunaFinal = 5
        ColunaED11.ColunaInicial = 5
        ColunaED11.ColunaPai = "ColunaPaiAuxiliar6"
        ColunaED11.DataPropertyName = "nsuAinfr"
        ColunaED11.HeaderText = "NSU Infração"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "nsuInfracao"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = False
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED11.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED11.Visible = True
        ColunaED11.Width = 100
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = 6
        ColunaED12.ColunaInicial = 6
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = ""
        ColunaED12.HeaderText = ""
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "ColunaPaiAuxiliar7"
        ColunaED12.Nivel = 1
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.ReadOnly_ = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED12.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED12.Visible = True
        ColunaED12.Width = 100
        ColunaED13.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED13.ColunaFinal = 6
        ColunaED13.ColunaInicial = 6
        ColunaED13.ColunaPai = "ColunaPaiAuxiliar7"
        ColunaED13.DataPropertyName = "dtPrescricaoCtn"
        ColunaED13.HeaderText = "Prescrição CTN"
        ColunaED13.Historico_PRCombos = ""
        ColunaED13.Mascara = ""
        ColunaED13.Mostrar_Codigo_Dominio = False
        ColunaED13.Name = "PrescricaoCTN"
        ColunaED13.Nivel = 0
        ColunaED13.Ordenavel = True
        ColunaED13.ReadOnly = True
        ColunaED13.ReadOnly_ = True
        ColunaED13.Somatorio = False
        ColunaED13.Tabela_Dominio = ""
        ColunaED13.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED13.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED13.Visible = True
        ColunaED13.Width = 100
        ColunaED14.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED14.ColunaFinal = 7
        ColunaED14.ColunaInicial = 7
        ColunaED14.ColunaPai = ""
        ColunaED14.DataPropertyName = ""
        ColunaED14.HeaderText = ""
        ColunaED14.Historico_PRCombos = ""
        ColunaED14.Mascara = ""
        ColunaED14.Mostrar_Codigo_Dominio = False
        ColunaED14.Name = "ColunaPaiAuxiliar8"
        ColunaED14.Nivel = 1
        ColunaED14.Ordenavel = True
        ColunaED14.ReadOnly = True
        ColunaED14.ReadOnly_ = True
        ColunaED14.Somatorio = False
        ColunaED14.Tabela_Dominio = ""
        ColunaED14.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED14.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED14.Visible = True
        ColunaED14.Width = 100
        ColunaED15.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED15.ColunaFinal = 7
        ColunaED15.ColunaInicial = 7
        ColunaED15.ColunaPai = "ColunaPaiAuxiliar8"
        ColunaED15.DataPropertyName = "dtPrescricaoSuspensao"
        ColunaED15.HeaderText = "Prescrição Suspensão"
        ColunaED15.Historico_PRCombos = ""
        ColunaED15.Mascara = ""
        ColunaED15.Mostrar_Codigo_Dominio = False
        ColunaED15.Name = "PrescricaoSuspensao"
        ColunaED15.Nivel = 0
        ColunaED15.Ordenavel = True
        ColunaED15.ReadOnly = True
        ColunaED15.ReadOnly_ = True
        ColunaED15.Somatorio = False
        ColunaED15.Tabela_Dominio = ""
        ColunaED15.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED15.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED15.Visible = True
        ColunaED15.Width = 100
        ColunaED16.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED16.ColunaFinal = 8
        ColunaED16.ColunaInicial = 8
        ColunaED16.ColunaPai = ""
        ColunaED16.DataPropertyName = ""
        ColunaED16.HeaderText = ""
        ColunaED16.Historico_PRCombos = ""
        ColunaED16.Mascara = ""
        ColunaED16.Mostrar_Codigo_Dominio = False
        ColunaED16.Name = "ColunaPaiAuxiliar9"
        ColunaED16.Nivel = 1
        ColunaED16.Ordenavel = True
        ColunaED16.ReadOnly = True
        ColunaED16.ReadOnly_ = True
        ColunaED16.Somatorio = False
        ColunaED16.Tabela_Dominio = ""
        ColunaED16.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED16.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED16.Visible = True
        ColunaED16.Width = 100
        ColunaED17.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED17.ColunaFinal = 8
        ColunaED17.ColunaInicial = 8
        ColunaED17.ColunaPai = "ColunaPaiAuxiliar9"
        ColunaED17.DataPropertyName = "tempoSuspenso"
        ColunaED17.HeaderText = "Tempo Suspenso"
        ColunaED17.Historico_PRCombos = ""
        ColunaED17.Mascara = ""
        ColunaED17.Mostrar_Codigo_Dominio = False
        ColunaED17.Name = "TempoSuspenso"
        ColunaED17.Nivel = 0
        ColunaED17.Ordenavel = True
        ColunaED17.ReadOnly = True
        ColunaED17.ReadOnly_ = True
        ColunaED17.Somatorio = False
        ColunaED17.Tabela_Dominio = ""
        ColunaED17.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED17.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED17.Visible = True
        ColunaED17.Width = 100
        ColunaED18.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED18.ColunaFinal = 11
        ColunaED18.ColunaInicial = 9
        ColunaED18.ColunaPai = ""
        ColunaED18.DataPropertyName = ""
        ColunaED18.HeaderText = "Suspensões"
        ColunaED18.Historico_PRCombos = ""
        ColunaED18.Mascara = ""
        ColunaED18.Mostrar_Codigo_Dominio = False
        ColunaED18.Name = "Suspensoes"
        ColunaED18.Nivel = 1
        ColunaED18.Ordenavel = True
        ColunaED18.ReadOnly = True
        ColunaED18.ReadOnly_ = True
        ColunaED18.Somatorio = False
        ColunaED18.Tabela_Dominio = ""
        ColunaED18.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED18.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED18.Visible = True
        ColunaED18.Width = 100
        ColunaED19.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED19.ColunaFinal = 9
        ColunaED19.ColunaInicial = 9
        ColunaED19.ColunaPai = "Suspensoes"
        ColunaED19.DataPropertyName = "qtdeSusp"
        ColunaED19.HeaderText = "Qtde"
        ColunaED19.Historico_PRCombos = ""
        ColunaED19.Mascara = ""
        ColunaED19.Mostrar_Codigo_Dominio = False
        ColunaED19.Name = "QtdSuspensoes"
        ColunaED19.Nivel = 0
        ColunaED19.Ordenavel = True
        ColunaED19.ReadOnly = True
        ColunaED19.ReadOnly_ = True
        ColunaED19.Somatorio = False
        ColunaED19.Tabela_Dominio = ""
        ColunaED19.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED19.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED19.Visible = True
        ColunaED19.Width = 100
        ColunaED20.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED20.ColunaFinal = 10
        ColunaED20.ColunaInicial = 10
        ColunaED20.ColunaPai = "Suspensoes"
        ColunaED20.DataPropertyName = "dtInicioSuspensao"
        ColunaED20.HeaderText = "Inicio"
        ColunaED20.Historico_PRCombos = ""
        ColunaED20.Mascara = ""
        ColunaED20.Mostrar_Codigo_Dominio = False
        ColunaED20.Name = "InicioSuspensao"
        ColunaED20.Nivel = 0
        ColunaED20.Ordenavel = True
        ColunaED20.ReadOnly = True
        ColunaED20.ReadOnly_ = True
        ColunaED20.Somatorio = False
        ColunaED20.Tabela_Dominio = ""
        ColunaED20.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED20.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED20.Visible = True
        ColunaED20.Width = 100
        ColunaED21.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED21.ColunaFinal = 11
        ColunaED21.ColunaInicial = 11
        ColunaED21.ColunaPai = "Suspensoes"
        ColunaED21.DataPropertyName = "dtFimSuspensao"
        ColunaED21.HeaderText = "Fim"
        ColunaED21.Historico_PRCombos = ""
        ColunaED21.Mascara = ""
        ColunaED21.Mostrar_Codigo_Dominio = False
        ColunaED21.Name = "FimSuspensao"
        ColunaED21.Nivel = 0
        ColunaED21.Ordenavel = True
        ColunaED21.ReadOnly = True
        ColunaED21.ReadOnly_ = True
        ColunaED21.Somatorio = False
        ColunaED21.Tabela_Dominio = ""
        ColunaED21.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED21.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED21.Visible = True
        ColunaED21.Width = 100
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED24, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9, ColunaED10, ColunaED11, ColunaED12, ColunaED13, ColunaED14, ColunaED15, ColunaED16, ColunaED17, ColunaED18, ColunaED19, ColunaED20, ColunaED21})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Controls.Add(Me.cboSuspensao)
        Me.PrLista1.Controls.Add(Me.cboPrescricao)
        Me.PrLista1.Controls.Add(Me.cboOrgao)
        Me.PrLista1.Controls.Add(Me.prTipoDebito)
        Me.PrLista1.Controls.Add(Me.prCpfCnpj)
        Me.PrLista1.Controls.Add(Me.prNomeDeposito)
        Me.PrLista1.Controls.Add(Me.prDataApuracao)
        Me.PrLista1.Dialogo = False
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = False
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.ListaDragImage = Nothing
        Me.PrLista1.Location = New System.Drawing.Point(0, 6)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = False
        Me.PrLista1.Size = New System.Drawing.Size(872, 381)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = True
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'cboSuspensao
        '
        Me.cboSuspensao.AceitaAcentos = True
        Me.cboSuspensao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboSuspensao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboSuspensao.ChaveHistorico = ""
        Me.cboSuspensao.ColDelim = "|"
        Me.cboSuspensao.DisplayMember = ""
        Me.cboSuspensao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSuspensao.LabelText = "Suspensão:"
        Me.cboSuspensao.LeftControl = 70
        Me.cboSuspensao.ListIndex = -1
        Me.cboSuspensao.Location = New System.Drawing.Point(560, 64)
        Me.cboSuspensao.MaxLength = 0
        Me.cboSuspensao.Name = "cboSuspensao"
        Me.cboSuspensao.ReadOnly = False
        Me.cboSuspensao.ReadOnly_ = False
        Me.cboSuspensao.SelectedIndex = -1
        Me.cboSuspensao.SelectedItem = Nothing
        Me.cboSuspensao.SelectionLength = -1
        Me.cboSuspensao.SelectionStart = -1
        Me.cboSuspensao.Size = New System.Drawing.Size(195, 21)
        Me.cboSuspensao.SomenteMaiusculas = False
        Me.cboSuspensao.Sorted = False
        Me.cboSuspensao.TabIndex = 44
        Me.cboSuspensao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboSuspensao.UsarHistorico = False
        Me.cboSuspensao.Value = Nothing
        Me.cboSuspensao.ValueCol = 1
        Me.cboSuspensao.ValueMember = ""
        '
        'cboPrescricao
        '
        Me.cboPrescricao.AceitaAcentos = True
        Me.cboPrescricao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboPrescricao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboPrescricao.ChaveHistorico = ""
        Me.cboPrescricao.ColDelim = "|"
        Me.cboPrescricao.DisplayMember = ""
        Me.cboPrescricao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrescricao.LabelText = "Prescrição:"
        Me.cboPrescricao.LeftControl = 70
        Me.cboPrescricao.ListIndex = -1
        Me.cboPrescricao.Location = New System.Drawing.Point(560, 37)
        Me.cboPrescricao.MaxLength = 0
        Me.cboPrescricao.Name = "cboPrescricao"
        Me.cboPrescricao.ReadOnly = False
        Me.cboPrescricao.ReadOnly_ = False
        Me.cboPrescricao.SelectedIndex = -1
        Me.cboPrescricao.SelectedItem = Nothing
        Me.cboPrescricao.SelectionLength = -1
        Me.cboPrescricao.SelectionStart = -1
        Me.cboPrescricao.Size = New System.Drawing.Size(195, 21)
        Me.cboPrescricao.SomenteMaiusculas = False
        Me.cboPrescricao.Sorted = False
        Me.cboPrescricao.TabIndex = 43
        Me.cboPrescricao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboPrescricao.UsarHistorico = False
        Me.cboPrescricao.Value = Nothing
        Me.cboPrescricao.ValueCol = 1
        Me.cboPrescricao.ValueMember = ""
        '
        'cboOrgao
        '
        Me.cboOrgao.AceitaAcentos = True
        Me.cboOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboOrgao.ChaveHistorico = ""
        Me.cboOrgao.ColDelim = "|"
        Me.cboOrgao.DisplayMember = ""
        Me.cboOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrgao.LabelText = "Órgão:"
        Me.cboOrgao.LeftControl = 70
        Me.cboOrgao.ListIndex = -1
        Me.cboOrgao.Location = New System.Drawing.Point(560, 10)
        Me.cboOrgao.MaxLength = 0
        Me.cboOrgao.Name = "cboOrgao"
        Me.cboOrgao.ReadOnly = False
        Me.cboOrgao.ReadOnly_ = False
        Me.cboOrgao.SelectedIndex = -1
        Me.cboOrgao.SelectedItem = Nothing
        Me.cboOrgao.SelectionLength = -1
        Me.cboOrgao.SelectionStart = -1
        Me.cboOrgao.Size = New System.Drawing.Size(195, 21)
        Me.cboOrgao.SomenteMaiusculas = False
        Me.cboOrgao.Sorted = False
        Me.cboOrgao.TabIndex = 42
        Me.cboOrgao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboOrgao.UsarHistorico = False
        Me.cboOrgao.Value = Nothing
        Me.cboOrgao.ValueCol = 1
        Me.cboOrgao.ValueMember = ""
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
        Me.prTipoDebito.Location = New System.Drawing.Point(316, 39)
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
        Me.prTipoDebito.Size = New System.Drawing.Size(224, 20)
        Me.prTipoDebito.SomenteMaiusculas = False
        Me.prTipoDebito.TabelaAceitos = ""
        Me.prTipoDebito.TabelaNaoAceitos = ""
        Me.prTipoDebito.TabIndex = 9
        Me.prTipoDebito.TextValor = 0
        Me.prTipoDebito.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTipoDebito.UsarAceitosNaoAceitos = False
        Me.prTipoDebito.UseWaitCursor = Nothing
        Me.prTipoDebito.VlrMaxDecimais = CType(0, Short)
        Me.prTipoDebito.VlrMaxTamanho = CType(0, Short)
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
        Me.prCpfCnpj.Location = New System.Drawing.Point(15, 39)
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
        Me.prCpfCnpj.Size = New System.Drawing.Size(227, 20)
        Me.prCpfCnpj.SomenteMaiusculas = False
        Me.prCpfCnpj.TabelaAceitos = ""
        Me.prCpfCnpj.TabelaNaoAceitos = ""
        Me.prCpfCnpj.TabIndex = 10
        Me.prCpfCnpj.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCpfCnpj.TipoDocumento = JalsaRia.enumTipoDocumento.TextCPF
        Me.prCpfCnpj.UsarAceitosNaoAceitos = False
        Me.prCpfCnpj.UseWaitCursor = Nothing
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
        Me.prNomeDeposito.Location = New System.Drawing.Point(15, 15)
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
        Me.prNomeDeposito.Size = New System.Drawing.Size(525, 20)
        Me.prNomeDeposito.SomenteMaiusculas = False
        Me.prNomeDeposito.TabelaAceitos = ""
        Me.prNomeDeposito.TabelaNaoAceitos = ""
        Me.prNomeDeposito.TabIndex = 6
        Me.prNomeDeposito.TextValor = 0
        Me.prNomeDeposito.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prNomeDeposito.UsarAceitosNaoAceitos = False
        Me.prNomeDeposito.UseWaitCursor = Nothing
        Me.prNomeDeposito.VlrMaxDecimais = CType(0, Short)
        Me.prNomeDeposito.VlrMaxTamanho = CType(0, Short)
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
        Me.prDataApuracao.Location = New System.Drawing.Point(15, 63)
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
        Me.prDataApuracao.Size = New System.Drawing.Size(210, 20)
        Me.prDataApuracao.SomenteMaiusculas = False
        Me.prDataApuracao.TabelaAceitos = ""
        Me.prDataApuracao.TabelaNaoAceitos = ""
        Me.prDataApuracao.TabIndex = 8
        Me.prDataApuracao.TextValor = 0
        Me.prDataApuracao.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prDataApuracao.UsarAceitosNaoAceitos = False
        Me.prDataApuracao.UseWaitCursor = Nothing
        Me.prDataApuracao.VlrMaxDecimais = CType(0, Short)
        Me.prDataApuracao.VlrMaxTamanho = CType(0, Short)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(886, 419)
        Me.TabControl1.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PrLista1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(878, 393)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Lista de Multas"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(878, 393)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Resumo de Valores de Multas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.prlMultasTotal, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.34!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(872, 387)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'prlMultasTotal
        '
        Me.prlMultasTotal.AccessibleRole = Nothing
        Me.prlMultasTotal.AlturaCriterio = 88
        Me.prlMultasTotal.AutoScrollMargin = Nothing
        Me.prlMultasTotal.AutoScrollMinSize = Nothing
        Me.prlMultasTotal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlMultasTotal.BackgroundImage = Nothing
        Me.prlMultasTotal.BackgroundImageLayout = Nothing
        Me.prlMultasTotal.BarraCriteriosInfoMsg = Nothing
        Me.prlMultasTotal.BarraCriteriosSSTab = Nothing
        Me.prlMultasTotal.BarraStatus = False
        Me.prlMultasTotal.BorderStyle = Nothing
        Me.prlMultasTotal.BotaoDetalhesAlturaBotao = 23
        Me.prlMultasTotal.BotaoDetalhesGerarBotao = True
        Me.prlMultasTotal.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlMultasTotal.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prlMultasTotal.BotaoDetalhesToolTip = "Detalhes"
        Me.prlMultasTotal.BotaoDetalhesVisible = False
        Me.prlMultasTotal.BotaoEditarAlturaBotao = 23
        Me.prlMultasTotal.BotaoEditarGerarBotao = True
        Me.prlMultasTotal.BotaoEditarTitulo = "Editar..."
        Me.prlMultasTotal.BotaoEditarTituloBotao = "Editar..."
        Me.prlMultasTotal.BotaoEditarToolTip = "Editar"
        Me.prlMultasTotal.BotaoEditarVisible = False
        Me.prlMultasTotal.BotaoExcluirAlturaBotao = 23
        Me.prlMultasTotal.BotaoExcluirGerarBotao = True
        Me.prlMultasTotal.BotaoExcluirTitulo = "Excluir"
        Me.prlMultasTotal.BotaoExcluirTituloBotao = "Excluir"
        Me.prlMultasTotal.BotaoExcluirToolTip = "Excluir"
        Me.prlMultasTotal.BotaoExcluirVisible = False
        Me.prlMultasTotal.BotaoImprimirEnable = False
        Me.prlMultasTotal.BotaoImprimirText = "Imprimir"
        Me.prlMultasTotal.BotaoImprimirVisible = True
        Me.prlMultasTotal.BotaoLimparVisible = True
        Me.prlMultasTotal.BotaoLocalizarDefault = False
        Me.prlMultasTotal.BotaoLocalizarEnable = True
        Me.prlMultasTotal.BotaoLocalizarText = "Localizar"
        Me.prlMultasTotal.BotaoLocalizarVisible = True
        Me.prlMultasTotal.BotaoMovBaixo = True
        Me.prlMultasTotal.BotaoMovCima = True
        Me.prlMultasTotal.BotaoNovoAlturaBotao = 23
        Me.prlMultasTotal.BotaoNovoGerarBotao = True
        Me.prlMultasTotal.BotaoNovoTitulo = "Novo..."
        Me.prlMultasTotal.BotaoNovoTituloBotao = "Novo..."
        Me.prlMultasTotal.BotaoNovoToolTip = "Novo"
        Me.prlMultasTotal.BotaoNovoVisible = False
        Me.prlMultasTotal.BotaoOkEnabled = True
        Me.prlMultasTotal.BotaoOkTitulo = "OK"
        Me.prlMultasTotal.BotaoRodapeEnable = False
        Me.prlMultasTotal.BotaoRodapeText = "Mais"
        Me.prlMultasTotal.BotaoRodapeVisible = True
        Me.prlMultasTotal.BotoesAlinharAoTopoDoGrid = True
        Me.prlMultasTotal.BotoesFecharAjuda = True
        Me.prlMultasTotal.BotoesLaterais = False
        Me.prlMultasTotal.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prlMultasTotal.CabecalhoColunasVisivel = True
        Me.prlMultasTotal.CabecalhoMultiLinha = False
        Me.prlMultasTotal.CabecalhoTituloImpressao = Nothing
        Me.prlMultasTotal.CausesValidation = Nothing
        Me.prlMultasTotal.CheckBoxes = False
        ColunaED25.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED25.ColunaFinal = -1
        ColunaED25.ColunaInicial = -1
        ColunaED25.ColunaPai = ""
        ColunaED25.DataPropertyName = "tpDebito"
        ColunaED25.HeaderText = "Tipo de débito"
        ColunaED25.Historico_PRCombos = ""
        ColunaED25.Mascara = ""
        ColunaED25.Mostrar_Codigo_Dominio = True
        ColunaED25.Name = "tpDebito"
        ColunaED25.Nivel = 0
        ColunaED25.Ordenavel = True
        ColunaED25.ReadOnly = True
        ColunaED25.ReadOnly_ = True
        ColunaED25.Somatorio = False
        ColunaED25.Tabela_Dominio = "TIPO_DEBITO"
        ColunaED25.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED25.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED25.Visible = True
        ColunaED25.Width = 100
        ColunaED26.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED26.ColunaFinal = -1
        ColunaED26.ColunaInicial = -1
        ColunaED26.ColunaPai = ""
        ColunaED26.DataPropertyName = "Calmetec"
        ColunaED26.HeaderText = "OTR Responsável"
        ColunaED26.Historico_PRCombos = ""
        ColunaED26.Mascara = ""
        ColunaED26.Mostrar_Codigo_Dominio = False
        ColunaED26.Name = "otrResponsavel"
        ColunaED26.Nivel = 0
        ColunaED26.Ordenavel = True
        ColunaED26.ReadOnly = True
        ColunaED26.ReadOnly_ = True
        ColunaED26.Somatorio = False
        ColunaED26.Tabela_Dominio = ""
        ColunaED26.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED26.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED26.Visible = True
        ColunaED26.Width = 100
        ColunaED27.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED27.ColunaFinal = -1
        ColunaED27.ColunaInicial = -1
        ColunaED27.ColunaPai = ""
        ColunaED27.DataPropertyName = "quantidadeNPresc"
        ColunaED27.HeaderText = "Não prescrita Cobrável (quantidade)"
        ColunaED27.Historico_PRCombos = ""
        ColunaED27.Mascara = ""
        ColunaED27.Mostrar_Codigo_Dominio = False
        ColunaED27.Name = "quantidadeNPresc"
        ColunaED27.Nivel = 0
        ColunaED27.Ordenavel = True
        ColunaED27.ReadOnly = True
        ColunaED27.ReadOnly_ = True
        ColunaED27.Somatorio = True
        ColunaED27.Tabela_Dominio = ""
        ColunaED27.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaED27.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED27.Visible = True
        ColunaED27.Width = 100
        ColunaED28.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED28.ColunaFinal = -1
        ColunaED28.ColunaInicial = -1
        ColunaED28.ColunaPai = ""
        ColunaED28.DataPropertyName = "valorNPresc"
        ColunaED28.HeaderText = "Não prescrita Cobrável (valor)"
        ColunaED28.Historico_PRCombos = ""
        ColunaED28.Mascara = ""
        ColunaED28.Mostrar_Codigo_Dominio = False
        ColunaED28.Name = "valorNPresc"
        ColunaED28.Nivel = 0
        ColunaED28.Ordenavel = True
        ColunaED28.ReadOnly = True
        ColunaED28.ReadOnly_ = True
        ColunaED28.Somatorio = True
        ColunaED28.Tabela_Dominio = ""
        ColunaED28.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED28.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED28.Visible = True
        ColunaED28.Width = 100
        ColunaED29.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED29.ColunaFinal = -1
        ColunaED29.ColunaInicial = -1
        ColunaED29.ColunaPai = ""
        ColunaED29.DataPropertyName = "quantidadePresc"
        ColunaED29.HeaderText = "Prescrita (quantidade)"
        ColunaED29.Historico_PRCombos = ""
        ColunaED29.Mascara = ""
        ColunaED29.Mostrar_Codigo_Dominio = False
        ColunaED29.Name = "quantidadePresc"
        ColunaED29.Nivel = 0
        ColunaED29.Ordenavel = True
        ColunaED29.ReadOnly = True
        ColunaED29.ReadOnly_ = True
        ColunaED29.Somatorio = True
        ColunaED29.Tabela_Dominio = ""
        ColunaED29.Tag = JalsaRia.BaseColunaED.enTypeTag.Moeda
        ColunaED29.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED29.Visible = True
        ColunaED29.Width = 100
        ColunaED30.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED30.ColunaFinal = -1
        ColunaED30.ColunaInicial = -1
        ColunaED30.ColunaPai = ""
        ColunaED30.DataPropertyName = "valorPresc"
        ColunaED30.HeaderText = "Prescrita (valor)"
        ColunaED30.Historico_PRCombos = ""
        ColunaED30.Mascara = ""
        ColunaED30.Mostrar_Codigo_Dominio = False
        ColunaED30.Name = "valorPresc"
        ColunaED30.Nivel = 0
        ColunaED30.Ordenavel = True
        ColunaED30.ReadOnly = True
        ColunaED30.ReadOnly_ = True
        ColunaED30.Somatorio = True
        ColunaED30.Tabela_Dominio = ""
        ColunaED30.Tag = JalsaRia.BaseColunaED.enTypeTag.Numero
        ColunaED30.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED30.Visible = True
        ColunaED30.Width = 100
        Me.prlMultasTotal.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED25, ColunaED26, ColunaED27, ColunaED28, ColunaED29, ColunaED30})
        Me.prlMultasTotal.ContadorPlural = "itens listados"
        Me.prlMultasTotal.ContadorSingular = "item listado"
        Me.prlMultasTotal.Dialogo = False
        Me.prlMultasTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prlMultasTotal.ExecutaEventoMenuClick = True
        Me.prlMultasTotal.GridLines = False
        Me.prlMultasTotal.InfoStatus = ""
        Me.prlMultasTotal.ItemEDSelecionado = Nothing
        Me.prlMultasTotal.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prlMultasTotal.LinhaColunaBaseZERO = True
        Me.prlMultasTotal.ListaDragImage = Nothing
        Me.prlMultasTotal.Location = New System.Drawing.Point(3, 3)
        Me.prlMultasTotal.MultiSelect = True
        Me.prlMultasTotal.Name = "prlMultasTotal"
        Me.prlMultasTotal.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.prlMultasTotal.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlMultasTotal.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlMultasTotal.SelecaoDesabilitada = False
        Me.prlMultasTotal.Size = New System.Drawing.Size(866, 123)
        Me.prlMultasTotal.TabIndex = 3
        Me.prlMultasTotal.TemCriterios = False
        Me.prlMultasTotal.TotalizacaoAtiva = True
        Me.prlMultasTotal.UseWaitCursor = Nothing
        '
        'frmListaDividaMulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 431)
        Me.Controls.Add(Me.TabControl1)
        Me.MinimumSize = New System.Drawing.Size(646, 264)
        Me.Name = "frmListaDividaMulta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista Dívida Multa"
        Me.PrLista1.ResumeLayout(False)
        Me.PrLista1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents prTipoDebito As JalsaRia.prTextBox
    Friend WithEvents prDataApuracao As JalsaRia.prTextBox
    Friend WithEvents prNomeDeposito As JalsaRia.prTextBox
    Friend WithEvents prCpfCnpj As JalsaRia.prCPFCNPJ
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cboSuspensao As JalsaRia.prCombo
    Friend WithEvents cboPrescricao As JalsaRia.prCombo
    Friend WithEvents cboOrgao As JalsaRia.prCombo
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents prlMultasTotal As JalsaRia.prLista

End Class
