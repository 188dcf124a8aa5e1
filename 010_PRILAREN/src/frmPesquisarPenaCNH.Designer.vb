<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisarPenaCNH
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
        Dim selecionar As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PenaCnh As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PrazoSuspensao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ExMedico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PagtoExMedico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ExPsico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PagtoExPsico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ExTeorico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PagtoExTeorico As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ExPr2R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PagtoExPr2R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ExPr4R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim PagtoExPr4R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Reciclagem As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim qtdAulas As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim AulaPr2R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim AulaPr4R As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ultimaAlteracao As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim operador As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim nroIntPenaCnh As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPesquisarPenaCNH))
        Me.prLista = New JalsaRia.prLista
        Me.lblPrazo = New System.Windows.Forms.Label
        Me.optDeterminado = New System.Windows.Forms.RadioButton
        Me.optIndeterminado = New System.Windows.Forms.RadioButton
        Me.cboTipoPena = New JalsaRia.prCombo
        Me.lblExame = New System.Windows.Forms.Label
        Me.chkExMedico = New System.Windows.Forms.CheckBox
        Me.chkExPsico = New System.Windows.Forms.CheckBox
        Me.chkExTeorico = New System.Windows.Forms.CheckBox
        Me.chkExPrat2R = New System.Windows.Forms.CheckBox
        Me.chkExPrat4R = New System.Windows.Forms.CheckBox
        Me.lblAula = New System.Windows.Forms.Label
        Me.cboReciclagem = New JalsaRia.prCombo
        Me.chkAulaPrat4R = New System.Windows.Forms.CheckBox
        Me.chkAulaPrat2R = New System.Windows.Forms.CheckBox
        Me.prLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 130
        Me.prLista.AutoScrollMargin = Nothing
        Me.prLista.AutoScrollMinSize = Nothing
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImage = Nothing
        Me.prLista.BackgroundImageLayout = Nothing
        Me.prLista.BarraCriteriosInfoMsg = "teste de criterios"
        Me.prLista.BarraCriteriosSSTab = Nothing
        Me.prLista.BarraStatus = True
        Me.prLista.BorderStyle = Nothing
        Me.prLista.BotaoDetalhesAlturaBotao = 23
        Me.prLista.BotaoDetalhesGerarBotao = True
        Me.prLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLista.BotaoDetalhesToolTip = "Detalhes"
        Me.prLista.BotaoDetalhesVisible = True
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = True
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Nova..."
        Me.prLista.BotaoNovoTituloBotao = "Nova..."
        Me.prLista.BotaoNovoToolTip = "Nova"
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = False
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.prLista.CabecalhoColunasVisivel = True
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Me.prLista.CheckBoxes = False
        selecionar.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        selecionar.ColunaFinal = -1
        selecionar.ColunaInicial = -1
        selecionar.ColunaPai = ""
        selecionar.DataPropertyName = ""
        selecionar.HeaderText = ""
        selecionar.Historico_PRCombos = ""
        selecionar.Mascara = ""
        selecionar.Mostrar_Codigo_Dominio = False
        selecionar.Name = "selecionar"
        selecionar.Nivel = 0
        selecionar.Ordenavel = False
        selecionar.ReadOnly = False
        selecionar.ReadOnly_ = False
        selecionar.Somatorio = False
        selecionar.Tabela_Dominio = ""
        selecionar.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        selecionar.Type = CType(3, JalsaRia.BaseColunaED.enTypeColunm)
        selecionar.Visible = True
        selecionar.Width = 5
        PenaCnh.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PenaCnh.ColunaFinal = -1
        PenaCnh.ColunaInicial = -1
        PenaCnh.ColunaPai = ""
        PenaCnh.DataPropertyName = ""
        PenaCnh.HeaderText = "Pena CNH"
        PenaCnh.Historico_PRCombos = ""
        PenaCnh.Mascara = ""
        PenaCnh.Mostrar_Codigo_Dominio = False
        PenaCnh.Name = "Pena CNH"
        PenaCnh.Nivel = 0
        PenaCnh.Ordenavel = True
        PenaCnh.ReadOnly = True
        PenaCnh.ReadOnly_ = True
        PenaCnh.Somatorio = False
        PenaCnh.Tabela_Dominio = ""
        PenaCnh.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PenaCnh.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PenaCnh.Visible = True
        PenaCnh.Width = 83
        PrazoSuspensao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PrazoSuspensao.ColunaFinal = -1
        PrazoSuspensao.ColunaInicial = -1
        PrazoSuspensao.ColunaPai = ""
        PrazoSuspensao.DataPropertyName = ""
        PrazoSuspensao.HeaderText = "Prazo Suspensão"
        PrazoSuspensao.Historico_PRCombos = ""
        PrazoSuspensao.Mascara = ""
        PrazoSuspensao.Mostrar_Codigo_Dominio = False
        PrazoSuspensao.Name = "Prazo Suspensão"
        PrazoSuspensao.Nivel = 0
        PrazoSuspensao.Ordenavel = True
        PrazoSuspensao.ReadOnly = True
        PrazoSuspensao.ReadOnly_ = True
        PrazoSuspensao.Somatorio = False
        PrazoSuspensao.Tabela_Dominio = ""
        PrazoSuspensao.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PrazoSuspensao.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PrazoSuspensao.Visible = True
        PrazoSuspensao.Width = 106
        ExMedico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ExMedico.ColunaFinal = -1
        ExMedico.ColunaInicial = -1
        ExMedico.ColunaPai = ""
        ExMedico.DataPropertyName = ""
        ExMedico.HeaderText = "Ex. Méd."
        ExMedico.Historico_PRCombos = ""
        ExMedico.Mascara = ""
        ExMedico.Mostrar_Codigo_Dominio = False
        ExMedico.Name = "ExMedico"
        ExMedico.Nivel = 0
        ExMedico.Ordenavel = True
        ExMedico.ReadOnly = True
        ExMedico.ReadOnly_ = True
        ExMedico.Somatorio = False
        ExMedico.Tabela_Dominio = ""
        ExMedico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ExMedico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ExMedico.Visible = True
        ExMedico.Width = 69
        PagtoExMedico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PagtoExMedico.ColunaFinal = -1
        PagtoExMedico.ColunaInicial = -1
        PagtoExMedico.ColunaPai = ""
        PagtoExMedico.DataPropertyName = ""
        PagtoExMedico.HeaderText = "Pagto"
        PagtoExMedico.Historico_PRCombos = ""
        PagtoExMedico.Mascara = ""
        PagtoExMedico.Mostrar_Codigo_Dominio = False
        PagtoExMedico.Name = "PagtoExMedico"
        PagtoExMedico.Nivel = 0
        PagtoExMedico.Ordenavel = True
        PagtoExMedico.ReadOnly = True
        PagtoExMedico.ReadOnly_ = True
        PagtoExMedico.Somatorio = False
        PagtoExMedico.Tabela_Dominio = ""
        PagtoExMedico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PagtoExMedico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PagtoExMedico.Visible = True
        PagtoExMedico.Width = 60
        ExPsico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ExPsico.ColunaFinal = -1
        ExPsico.ColunaInicial = -1
        ExPsico.ColunaPai = ""
        ExPsico.DataPropertyName = ""
        ExPsico.HeaderText = "Ex. Psico."
        ExPsico.Historico_PRCombos = ""
        ExPsico.Mascara = ""
        ExPsico.Mostrar_Codigo_Dominio = False
        ExPsico.Name = "ExPsico"
        ExPsico.Nivel = 0
        ExPsico.Ordenavel = True
        ExPsico.ReadOnly = True
        ExPsico.ReadOnly_ = True
        ExPsico.Somatorio = False
        ExPsico.Tabela_Dominio = ""
        ExPsico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ExPsico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ExPsico.Visible = True
        ExPsico.Width = 73
        PagtoExPsico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PagtoExPsico.ColunaFinal = -1
        PagtoExPsico.ColunaInicial = -1
        PagtoExPsico.ColunaPai = ""
        PagtoExPsico.DataPropertyName = ""
        PagtoExPsico.HeaderText = "Pagto"
        PagtoExPsico.Historico_PRCombos = ""
        PagtoExPsico.Mascara = ""
        PagtoExPsico.Mostrar_Codigo_Dominio = False
        PagtoExPsico.Name = "PagtoExPsico"
        PagtoExPsico.Nivel = 0
        PagtoExPsico.Ordenavel = True
        PagtoExPsico.ReadOnly = True
        PagtoExPsico.ReadOnly_ = True
        PagtoExPsico.Somatorio = False
        PagtoExPsico.Tabela_Dominio = ""
        PagtoExPsico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PagtoExPsico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PagtoExPsico.Visible = True
        PagtoExPsico.Width = 60
        ExTeorico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ExTeorico.ColunaFinal = -1
        ExTeorico.ColunaInicial = -1
        ExTeorico.ColunaPai = ""
        ExTeorico.DataPropertyName = ""
        ExTeorico.HeaderText = "Ex. Teórico"
        ExTeorico.Historico_PRCombos = ""
        ExTeorico.Mascara = ""
        ExTeorico.Mostrar_Codigo_Dominio = False
        ExTeorico.Name = "ExTeorico"
        ExTeorico.Nivel = 0
        ExTeorico.Ordenavel = True
        ExTeorico.ReadOnly = True
        ExTeorico.ReadOnly_ = True
        ExTeorico.Somatorio = False
        ExTeorico.Tabela_Dominio = ""
        ExTeorico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ExTeorico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ExTeorico.Visible = True
        ExTeorico.Width = 79
        PagtoExTeorico.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PagtoExTeorico.ColunaFinal = -1
        PagtoExTeorico.ColunaInicial = -1
        PagtoExTeorico.ColunaPai = ""
        PagtoExTeorico.DataPropertyName = ""
        PagtoExTeorico.HeaderText = "Pagto"
        PagtoExTeorico.Historico_PRCombos = ""
        PagtoExTeorico.Mascara = ""
        PagtoExTeorico.Mostrar_Codigo_Dominio = False
        PagtoExTeorico.Name = "PagtoExTeorico"
        PagtoExTeorico.Nivel = 0
        PagtoExTeorico.Ordenavel = True
        PagtoExTeorico.ReadOnly = True
        PagtoExTeorico.ReadOnly_ = True
        PagtoExTeorico.Somatorio = False
        PagtoExTeorico.Tabela_Dominio = ""
        PagtoExTeorico.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PagtoExTeorico.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PagtoExTeorico.Visible = True
        PagtoExTeorico.Width = 60
        ExPr2R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ExPr2R.ColunaFinal = -1
        ExPr2R.ColunaInicial = -1
        ExPr2R.ColunaPai = ""
        ExPr2R.DataPropertyName = ""
        ExPr2R.HeaderText = "Ex. Pr. 2R"
        ExPr2R.Historico_PRCombos = ""
        ExPr2R.Mascara = ""
        ExPr2R.Mostrar_Codigo_Dominio = False
        ExPr2R.Name = "ExPr2R"
        ExPr2R.Nivel = 0
        ExPr2R.Ordenavel = True
        ExPr2R.ReadOnly = True
        ExPr2R.ReadOnly_ = True
        ExPr2R.Somatorio = False
        ExPr2R.Tabela_Dominio = ""
        ExPr2R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ExPr2R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ExPr2R.Visible = True
        ExPr2R.Width = 74
        PagtoExPr2R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PagtoExPr2R.ColunaFinal = -1
        PagtoExPr2R.ColunaInicial = -1
        PagtoExPr2R.ColunaPai = ""
        PagtoExPr2R.DataPropertyName = ""
        PagtoExPr2R.HeaderText = "Pagto"
        PagtoExPr2R.Historico_PRCombos = ""
        PagtoExPr2R.Mascara = ""
        PagtoExPr2R.Mostrar_Codigo_Dominio = False
        PagtoExPr2R.Name = "PagtoExPr2R"
        PagtoExPr2R.Nivel = 0
        PagtoExPr2R.Ordenavel = True
        PagtoExPr2R.ReadOnly = True
        PagtoExPr2R.ReadOnly_ = True
        PagtoExPr2R.Somatorio = False
        PagtoExPr2R.Tabela_Dominio = ""
        PagtoExPr2R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PagtoExPr2R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PagtoExPr2R.Visible = True
        PagtoExPr2R.Width = 60
        ExPr4R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ExPr4R.ColunaFinal = -1
        ExPr4R.ColunaInicial = -1
        ExPr4R.ColunaPai = ""
        ExPr4R.DataPropertyName = ""
        ExPr4R.HeaderText = "Ex. Pr. 4R"
        ExPr4R.Historico_PRCombos = ""
        ExPr4R.Mascara = ""
        ExPr4R.Mostrar_Codigo_Dominio = False
        ExPr4R.Name = "ExPr4R"
        ExPr4R.Nivel = 0
        ExPr4R.Ordenavel = True
        ExPr4R.ReadOnly = True
        ExPr4R.ReadOnly_ = True
        ExPr4R.Somatorio = False
        ExPr4R.Tabela_Dominio = ""
        ExPr4R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ExPr4R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ExPr4R.Visible = True
        ExPr4R.Width = 74
        PagtoExPr4R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        PagtoExPr4R.ColunaFinal = -1
        PagtoExPr4R.ColunaInicial = -1
        PagtoExPr4R.ColunaPai = ""
        PagtoExPr4R.DataPropertyName = ""
        PagtoExPr4R.HeaderText = "Pagto"
        PagtoExPr4R.Historico_PRCombos = ""
        PagtoExPr4R.Mascara = ""
        PagtoExPr4R.Mostrar_Codigo_Dominio = False
        PagtoExPr4R.Name = "PagtoExPr4R"
        PagtoExPr4R.Nivel = 0
        PagtoExPr4R.Ordenavel = True
        PagtoExPr4R.ReadOnly = True
        PagtoExPr4R.ReadOnly_ = True
        PagtoExPr4R.Somatorio = False
        PagtoExPr4R.Tabela_Dominio = ""
        PagtoExPr4R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        PagtoExPr4R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        PagtoExPr4R.Visible = True
        PagtoExPr4R.Width = 60
        Reciclagem.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Reciclagem.ColunaFinal = -1
        Reciclagem.ColunaInicial = -1
        Reciclagem.ColunaPai = ""
        Reciclagem.DataPropertyName = ""
        Reciclagem.HeaderText = "Reciclagem"
        Reciclagem.Historico_PRCombos = ""
        Reciclagem.Mascara = ""
        Reciclagem.Mostrar_Codigo_Dominio = False
        Reciclagem.Name = "Reciclagem"
        Reciclagem.Nivel = 0
        Reciclagem.Ordenavel = True
        Reciclagem.ReadOnly = True
        Reciclagem.ReadOnly_ = True
        Reciclagem.Somatorio = False
        Reciclagem.Tabela_Dominio = ""
        Reciclagem.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        Reciclagem.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        Reciclagem.Visible = True
        Reciclagem.Width = 88
        qtdAulas.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        qtdAulas.ColunaFinal = -1
        qtdAulas.ColunaInicial = -1
        qtdAulas.ColunaPai = ""
        qtdAulas.DataPropertyName = ""
        qtdAulas.HeaderText = "Qtd Aulas"
        qtdAulas.Historico_PRCombos = ""
        qtdAulas.Mascara = ""
        qtdAulas.Mostrar_Codigo_Dominio = False
        qtdAulas.Name = "qtdAulas"
        qtdAulas.Nivel = 0
        qtdAulas.Ordenavel = True
        qtdAulas.ReadOnly = True
        qtdAulas.ReadOnly_ = True
        qtdAulas.Somatorio = False
        qtdAulas.Tabela_Dominio = ""
        qtdAulas.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        qtdAulas.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        qtdAulas.Visible = True
        qtdAulas.Width = 72
        AulaPr2R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        AulaPr2R.ColunaFinal = -1
        AulaPr2R.ColunaInicial = -1
        AulaPr2R.ColunaPai = ""
        AulaPr2R.DataPropertyName = ""
        AulaPr2R.HeaderText = "Aula Pr. 2R"
        AulaPr2R.Historico_PRCombos = ""
        AulaPr2R.Mascara = ""
        AulaPr2R.Mostrar_Codigo_Dominio = False
        AulaPr2R.Name = "AulaPr2R"
        AulaPr2R.Nivel = 0
        AulaPr2R.Ordenavel = True
        AulaPr2R.ReadOnly = True
        AulaPr2R.ReadOnly_ = True
        AulaPr2R.Somatorio = False
        AulaPr2R.Tabela_Dominio = ""
        AulaPr2R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        AulaPr2R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        AulaPr2R.Visible = True
        AulaPr2R.Width = 67
        AulaPr4R.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        AulaPr4R.ColunaFinal = -1
        AulaPr4R.ColunaInicial = -1
        AulaPr4R.ColunaPai = ""
        AulaPr4R.DataPropertyName = ""
        AulaPr4R.HeaderText = "Aula Pr. 4R"
        AulaPr4R.Historico_PRCombos = ""
        AulaPr4R.Mascara = ""
        AulaPr4R.Mostrar_Codigo_Dominio = False
        AulaPr4R.Name = "AulaPr4R"
        AulaPr4R.Nivel = 0
        AulaPr4R.Ordenavel = True
        AulaPr4R.ReadOnly = True
        AulaPr4R.ReadOnly_ = True
        AulaPr4R.Somatorio = False
        AulaPr4R.Tabela_Dominio = ""
        AulaPr4R.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        AulaPr4R.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        AulaPr4R.Visible = True
        AulaPr4R.Width = 67
        ultimaAlteracao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ultimaAlteracao.ColunaFinal = -1
        ultimaAlteracao.ColunaInicial = -1
        ultimaAlteracao.ColunaPai = ""
        ultimaAlteracao.DataPropertyName = ""
        ultimaAlteracao.HeaderText = "Última Alteração"
        ultimaAlteracao.Historico_PRCombos = ""
        ultimaAlteracao.Mascara = ""
        ultimaAlteracao.Mostrar_Codigo_Dominio = False
        ultimaAlteracao.Name = "Última Alteração"
        ultimaAlteracao.Nivel = 0
        ultimaAlteracao.Ordenavel = True
        ultimaAlteracao.ReadOnly = True
        ultimaAlteracao.ReadOnly_ = True
        ultimaAlteracao.Somatorio = False
        ultimaAlteracao.Tabela_Dominio = ""
        ultimaAlteracao.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ultimaAlteracao.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ultimaAlteracao.Visible = True
        ultimaAlteracao.Width = 100
        operador.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        operador.ColunaFinal = -1
        operador.ColunaInicial = -1
        operador.ColunaPai = ""
        operador.DataPropertyName = ""
        operador.HeaderText = "Operador"
        operador.Historico_PRCombos = ""
        operador.Mascara = ""
        operador.Mostrar_Codigo_Dominio = False
        operador.Name = "Operador"
        operador.Nivel = 0
        operador.Ordenavel = True
        operador.ReadOnly = True
        operador.ReadOnly_ = True
        operador.Somatorio = False
        operador.Tabela_Dominio = ""
        operador.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        operador.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        operador.Visible = True
        operador.Width = 76
        nroIntPenaCnh.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nroIntPenaCnh.ColunaFinal = -1
        nroIntPenaCnh.ColunaInicial = -1
        nroIntPenaCnh.ColunaPai = ""
        nroIntPenaCnh.DataPropertyName = ""
        nroIntPenaCnh.HeaderText = "nroIntPenaCnh"
        nroIntPenaCnh.Historico_PRCombos = ""
        nroIntPenaCnh.Mascara = ""
        nroIntPenaCnh.Mostrar_Codigo_Dominio = False
        nroIntPenaCnh.Name = "nroIntPenaCnh"
        nroIntPenaCnh.Nivel = 0
        nroIntPenaCnh.Ordenavel = True
        nroIntPenaCnh.ReadOnly = True
        nroIntPenaCnh.ReadOnly_ = True
        nroIntPenaCnh.Somatorio = False
        nroIntPenaCnh.Tabela_Dominio = ""
        nroIntPenaCnh.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        nroIntPenaCnh.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        nroIntPenaCnh.Visible = False
        nroIntPenaCnh.Width = 103
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {selecionar, PenaCnh, PrazoSuspensao, ExMedico, PagtoExMedico, ExPsico, PagtoExPsico, ExTeorico, PagtoExTeorico, ExPr2R, PagtoExPr2R, ExPr4R, PagtoExPr4R, Reciclagem, qtdAulas, AulaPr2R, AulaPr4R, ultimaAlteracao, operador, nroIntPenaCnh})
        Me.prLista.ContadorPlural = "penas listadas"
        Me.prLista.ContadorSingular = "pena listada "
        Me.prLista.Controls.Add(Me.lblPrazo)
        Me.prLista.Controls.Add(Me.optDeterminado)
        Me.prLista.Controls.Add(Me.optIndeterminado)
        Me.prLista.Dialogo = True
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = CType(75, JalsaRia.enLarguraBotoesLaterais)
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.SelecaoDesabilitada = False
        Me.prLista.Size = New System.Drawing.Size(898, 527)
        Me.prLista.TabIndex = 9
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'lblPrazo
        '
        Me.lblPrazo.AutoSize = True
        Me.lblPrazo.Location = New System.Drawing.Point(12, 56)
        Me.lblPrazo.Name = "lblPrazo"
        Me.lblPrazo.Size = New System.Drawing.Size(93, 13)
        Me.lblPrazo.TabIndex = 36
        Me.lblPrazo.Text = "Prazo Suspensão:"
        '
        'optDeterminado
        '
        Me.optDeterminado.AutoSize = True
        Me.optDeterminado.Enabled = False
        Me.optDeterminado.Location = New System.Drawing.Point(111, 56)
        Me.optDeterminado.Name = "optDeterminado"
        Me.optDeterminado.Size = New System.Drawing.Size(85, 17)
        Me.optDeterminado.TabIndex = 37
        Me.optDeterminado.TabStop = True
        Me.optDeterminado.Text = "Determinado"
        Me.optDeterminado.UseVisualStyleBackColor = True
        '
        'optIndeterminado
        '
        Me.optIndeterminado.AutoSize = True
        Me.optIndeterminado.Enabled = False
        Me.optIndeterminado.Location = New System.Drawing.Point(213, 56)
        Me.optIndeterminado.Name = "optIndeterminado"
        Me.optIndeterminado.Size = New System.Drawing.Size(92, 17)
        Me.optIndeterminado.TabIndex = 38
        Me.optIndeterminado.TabStop = True
        Me.optIndeterminado.Text = "Indeterminado"
        Me.optIndeterminado.UseVisualStyleBackColor = True
        '
        'cboTipoPena
        '
        Me.cboTipoPena.AceitaAcentos = True
        Me.cboTipoPena.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipoPena.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipoPena.ChaveHistorico = ""
        Me.cboTipoPena.ColDelim = "|"
        Me.cboTipoPena.DisplayMember = ""
        Me.cboTipoPena.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoPena.LabelText = "Tipo de Pena:"
        Me.cboTipoPena.LeftControl = 80
        Me.cboTipoPena.ListIndex = -1
        Me.cboTipoPena.Location = New System.Drawing.Point(12, 22)
        Me.cboTipoPena.MaxLength = 0
        Me.cboTipoPena.Name = "cboTipoPena"
        Me.cboTipoPena.ReadOnly = False
        Me.cboTipoPena.ReadOnly_ = False
        Me.cboTipoPena.SelectedIndex = -1
        Me.cboTipoPena.SelectedItem = Nothing
        Me.cboTipoPena.SelectionLength = -1
        Me.cboTipoPena.SelectionStart = -1
        Me.cboTipoPena.Size = New System.Drawing.Size(341, 21)
        Me.cboTipoPena.SomenteMaiusculas = False
        Me.cboTipoPena.Sorted = False
        Me.cboTipoPena.TabIndex = 0
        Me.cboTipoPena.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.cboTipoPena.UsarHistorico = False
        Me.cboTipoPena.Value = Nothing
        Me.cboTipoPena.ValueCol = 1
        Me.cboTipoPena.ValueMember = ""
        '
        'lblExame
        '
        Me.lblExame.AutoSize = True
        Me.lblExame.Location = New System.Drawing.Point(12, 84)
        Me.lblExame.Name = "lblExame"
        Me.lblExame.Size = New System.Drawing.Size(42, 13)
        Me.lblExame.TabIndex = 5
        Me.lblExame.Text = "Exame:"
        '
        'chkExMedico
        '
        Me.chkExMedico.AutoSize = True
        Me.chkExMedico.Location = New System.Drawing.Point(60, 83)
        Me.chkExMedico.Name = "chkExMedico"
        Me.chkExMedico.Size = New System.Drawing.Size(61, 17)
        Me.chkExMedico.TabIndex = 1
        Me.chkExMedico.Text = "Médico"
        Me.chkExMedico.UseVisualStyleBackColor = True
        '
        'chkExPsico
        '
        Me.chkExPsico.AutoSize = True
        Me.chkExPsico.Location = New System.Drawing.Point(127, 83)
        Me.chkExPsico.Name = "chkExPsico"
        Me.chkExPsico.Size = New System.Drawing.Size(80, 17)
        Me.chkExPsico.TabIndex = 2
        Me.chkExPsico.Text = "Psicológico"
        Me.chkExPsico.UseVisualStyleBackColor = True
        '
        'chkExTeorico
        '
        Me.chkExTeorico.AutoSize = True
        Me.chkExTeorico.Location = New System.Drawing.Point(213, 83)
        Me.chkExTeorico.Name = "chkExTeorico"
        Me.chkExTeorico.Size = New System.Drawing.Size(62, 17)
        Me.chkExTeorico.TabIndex = 3
        Me.chkExTeorico.Text = "Teórico"
        Me.chkExTeorico.UseVisualStyleBackColor = True
        '
        'chkExPrat2R
        '
        Me.chkExPrat2R.AutoSize = True
        Me.chkExPrat2R.Location = New System.Drawing.Point(281, 83)
        Me.chkExPrat2R.Name = "chkExPrat2R"
        Me.chkExPrat2R.Size = New System.Drawing.Size(76, 17)
        Me.chkExPrat2R.TabIndex = 4
        Me.chkExPrat2R.Text = "Prático 2R"
        Me.chkExPrat2R.UseVisualStyleBackColor = True
        '
        'chkExPrat4R
        '
        Me.chkExPrat4R.AutoSize = True
        Me.chkExPrat4R.Location = New System.Drawing.Point(363, 83)
        Me.chkExPrat4R.Name = "chkExPrat4R"
        Me.chkExPrat4R.Size = New System.Drawing.Size(76, 17)
        Me.chkExPrat4R.TabIndex = 5
        Me.chkExPrat4R.Text = "Prático 4R"
        Me.chkExPrat4R.UseVisualStyleBackColor = True
        '
        'lblAula
        '
        Me.lblAula.AutoSize = True
        Me.lblAula.Location = New System.Drawing.Point(12, 113)
        Me.lblAula.Name = "lblAula"
        Me.lblAula.Size = New System.Drawing.Size(31, 13)
        Me.lblAula.TabIndex = 11
        Me.lblAula.Text = "Aula:"
        '
        'cboReciclagem
        '
        Me.cboReciclagem.AceitaAcentos = True
        Me.cboReciclagem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboReciclagem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboReciclagem.ChaveHistorico = ""
        Me.cboReciclagem.ColDelim = "|"
        Me.cboReciclagem.DisplayMember = ""
        Me.cboReciclagem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReciclagem.LabelText = "Reciclagem:"
        Me.cboReciclagem.LeftControl = 70
        Me.cboReciclagem.ListIndex = -1
        Me.cboReciclagem.Location = New System.Drawing.Point(49, 110)
        Me.cboReciclagem.MaxLength = 0
        Me.cboReciclagem.Name = "cboReciclagem"
        Me.cboReciclagem.ReadOnly = False
        Me.cboReciclagem.ReadOnly_ = False
        Me.cboReciclagem.SelectedIndex = -1
        Me.cboReciclagem.SelectedItem = Nothing
        Me.cboReciclagem.SelectionLength = -1
        Me.cboReciclagem.SelectionStart = -1
        Me.cboReciclagem.Size = New System.Drawing.Size(226, 21)
        Me.cboReciclagem.SomenteMaiusculas = False
        Me.cboReciclagem.Sorted = False
        Me.cboReciclagem.TabIndex = 6
        Me.cboReciclagem.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.cboReciclagem.UsarHistorico = False
        Me.cboReciclagem.Value = Nothing
        Me.cboReciclagem.ValueCol = 1
        Me.cboReciclagem.ValueMember = ""
        '
        'chkAulaPrat4R
        '
        Me.chkAulaPrat4R.AutoSize = True
        Me.chkAulaPrat4R.Location = New System.Drawing.Point(363, 112)
        Me.chkAulaPrat4R.Name = "chkAulaPrat4R"
        Me.chkAulaPrat4R.Size = New System.Drawing.Size(76, 17)
        Me.chkAulaPrat4R.TabIndex = 8
        Me.chkAulaPrat4R.Text = "Prático 4R"
        Me.chkAulaPrat4R.UseVisualStyleBackColor = True
        '
        'chkAulaPrat2R
        '
        Me.chkAulaPrat2R.AutoSize = True
        Me.chkAulaPrat2R.Location = New System.Drawing.Point(281, 112)
        Me.chkAulaPrat2R.Name = "chkAulaPrat2R"
        Me.chkAulaPrat2R.Size = New System.Drawing.Size(76, 17)
        Me.chkAulaPrat2R.TabIndex = 7
        Me.chkAulaPrat2R.Text = "Prático 2R"
        Me.chkAulaPrat2R.UseVisualStyleBackColor = True
        '
        'frmPesquisarPenaCNH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 527)
        Me.Controls.Add(Me.chkAulaPrat4R)
        Me.Controls.Add(Me.chkAulaPrat2R)
        Me.Controls.Add(Me.cboReciclagem)
        Me.Controls.Add(Me.lblAula)
        Me.Controls.Add(Me.chkExPrat4R)
        Me.Controls.Add(Me.chkExPrat2R)
        Me.Controls.Add(Me.chkExTeorico)
        Me.Controls.Add(Me.chkExPsico)
        Me.Controls.Add(Me.chkExMedico)
        Me.Controls.Add(Me.lblExame)
        Me.Controls.Add(Me.cboTipoPena)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(898, 527)
        Me.Name = "frmPesquisarPenaCNH"
        Me.Text = "Pesquisar Pena CNH"
        Me.prLista.ResumeLayout(False)
        Me.prLista.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents cboTipoPena As JalsaRia.prCombo
    Friend WithEvents lblExame As System.Windows.Forms.Label
    Friend WithEvents chkExMedico As System.Windows.Forms.CheckBox
    Friend WithEvents chkExPsico As System.Windows.Forms.CheckBox
    Friend WithEvents chkExTeorico As System.Windows.Forms.CheckBox
    Friend WithEvents chkExPrat2R As System.Windows.Forms.CheckBox
    Friend WithEvents chkExPrat4R As System.Windows.Forms.CheckBox
    Friend WithEvents lblAula As System.Windows.Forms.Label
    Friend WithEvents cboReciclagem As JalsaRia.prCombo
    Friend WithEvents chkAulaPrat4R As System.Windows.Forms.CheckBox
    Friend WithEvents chkAulaPrat2R As System.Windows.Forms.CheckBox
    Friend WithEvents lblPrazo As System.Windows.Forms.Label
    Friend WithEvents optDeterminado As System.Windows.Forms.RadioButton
    Friend WithEvents optIndeterminado As System.Windows.Forms.RadioButton
End Class
