<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRelatorioMedidaAdm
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
        Me.components = New System.ComponentModel.Container
        Dim item1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim col1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim col7 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.dgMedidasAdm = New JalsaRia.prLista()
        Me.prDtInicial = New JalsaRia.prDataHora()
        Me.chkSomenteUltima = New System.Windows.Forms.CheckBox()
        Me.prDtFinal = New JalsaRia.prDataHora()
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dgMedidasAdm.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgMedidasAdm
        '
        Me.dgMedidasAdm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgMedidasAdm.AlturaCriterio = 80
        Me.dgMedidasAdm.TemCriterios = True
        Me.dgMedidasAdm.BarraCriteriosInfoMsg = ""
        Me.dgMedidasAdm.BarraCriteriosSSTab = Nothing
        Me.dgMedidasAdm.BotaoDetalhesAlturaBotao = 23
        Me.dgMedidasAdm.BotaoDetalhesGerarBotao = True
        Me.dgMedidasAdm.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgMedidasAdm.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgMedidasAdm.BotaoDetalhesToolTip = "Detalhes"
        Me.dgMedidasAdm.BotaoDetalhesVisible = False
        Me.dgMedidasAdm.BotaoEditarAlturaBotao = 23
        Me.dgMedidasAdm.BotaoEditarGerarBotao = True
        Me.dgMedidasAdm.BotaoEditarTitulo = "Editar..."
        Me.dgMedidasAdm.BotaoEditarTituloBotao = "Editar..."
        Me.dgMedidasAdm.BotaoEditarToolTip = "Editar"
        Me.dgMedidasAdm.BotaoEditarVisible = False
        Me.dgMedidasAdm.BotaoExcluirAlturaBotao = 23
        Me.dgMedidasAdm.BotaoExcluirGerarBotao = True
        Me.dgMedidasAdm.BotaoExcluirTitulo = "Excluir"
        Me.dgMedidasAdm.BotaoExcluirTituloBotao = "Excluir"
        Me.dgMedidasAdm.BotaoExcluirToolTip = "Excluir"
        Me.dgMedidasAdm.BotaoExcluirVisible = False
        Me.dgMedidasAdm.BotaoImprimirEnable = False
        Me.dgMedidasAdm.BotaoImprimirText = "Imprimir"
        Me.dgMedidasAdm.BotaoImprimirVisible = False
        Me.dgMedidasAdm.BotaoLimparVisible = True
        Me.dgMedidasAdm.BotaoLocalizarDefault = True
        Me.dgMedidasAdm.BotaoLocalizarEnable = True
        Me.dgMedidasAdm.BotaoLocalizarText = "Localizar"
        Me.dgMedidasAdm.BotaoLocalizarVisible = True
        Me.dgMedidasAdm.BotaoMovBaixo = True
        Me.dgMedidasAdm.BotaoMovCima = True
        Me.dgMedidasAdm.BotaoNovoAlturaBotao = 23
        Me.dgMedidasAdm.BotaoNovoGerarBotao = True
        Me.dgMedidasAdm.BotaoNovoTitulo = "Novo..."
        Me.dgMedidasAdm.BotaoNovoTituloBotao = "Novo..."
        Me.dgMedidasAdm.BotaoNovoToolTip = "Novo"
        Me.dgMedidasAdm.BotaoNovoVisible = False
        Me.dgMedidasAdm.BotaoOkEnabled = True
        Me.dgMedidasAdm.BotaoOkTitulo = "OK"
        Me.dgMedidasAdm.BotaoRodapeEnable = True
        Me.dgMedidasAdm.BotaoRodapeText = "Mais"
        Me.dgMedidasAdm.BotaoRodapeVisible = False
        Me.dgMedidasAdm.BotoesAlinharAoTopoDoGrid = True
        Me.dgMedidasAdm.BotoesFecharAjuda = True
        Me.dgMedidasAdm.BotoesLaterais = True
        Me.dgMedidasAdm.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgMedidasAdm.CabecalhoMultiLinha = False
        Me.dgMedidasAdm.CheckBoxes = False
        item1.AlturaBotao = 46
        item1.BeginGroup = False
        item1.Checked = False
        item1.DefaultDblClick = False
        item1.Enabled = True
        item1.GerarBotao = True
        item1.Icone = Nothing
        item1.ItemMenuPai = ""
        item1.Name = "btnCopiarExcell"
        item1.Nome = "btnCopiarExcell"
        item1.TemPermissao = True
        item1.Titulo = "Gerar Excell"
        item1.TituloBotao = "Gerar Excell"
        item1.ToolTip = ""
        item1.TransacoesAssociadas = ""
        item1.Visible = True
        Me.dgMedidasAdm.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {item1})
        Me.dgMedidasAdm.CabecalhoColunasVisivel = True
        col1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col1.ColunaFinal = -1
        col1.ColunaInicial = -1
        col1.ColunaPai = ""
        col1.DataPropertyName = ""
        col1.HeaderText = "Tipo da informação"
        col1.Historico_PRCombos = ""
        col1.Mascara = ""
        col1.Mostrar_Codigo_Dominio = False
        col1.Name = "tipoInformacao"
        col1.Nivel = 0
        col1.Ordenavel = True
        col1.ReadOnly = True
        col1.Somatorio = False
        col1.Tabela_Dominio = ""
        col1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col1.Visible = True
        col1.Width = 100
        col2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col2.ColunaFinal = -1
        col2.ColunaInicial = -1
        col2.ColunaPai = ""
        col2.DataPropertyName = ""
        col2.HeaderText = "Origem"
        col2.Historico_PRCombos = ""
        col2.Mascara = ""
        col2.Mostrar_Codigo_Dominio = False
        col2.Name = "origem"
        col2.Nivel = 0
        col2.Ordenavel = True
        col2.ReadOnly = True
        col2.Somatorio = False
        col2.Tabela_Dominio = ""
        col2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col2.Visible = True
        col2.Width = 100
        col3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col3.ColunaFinal = -1
        col3.ColunaInicial = -1
        col3.ColunaPai = ""
        col3.DataPropertyName = ""
        col3.HeaderText = "Código do Processo"
        col3.Historico_PRCombos = ""
        col3.Mascara = ""
        col3.Mostrar_Codigo_Dominio = False
        col3.Name = "codProcesso"
        col3.Nivel = 0
        col3.Ordenavel = True
        col3.ReadOnly = True
        col3.Somatorio = False
        col3.Tabela_Dominio = ""
        col3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col3.Visible = True
        col3.Width = 100
        col4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col4.ColunaFinal = -1
        col4.ColunaInicial = -1
        col4.ColunaPai = ""
        col4.DataPropertyName = ""
        col4.HeaderText = "Data inclusão"
        col4.Historico_PRCombos = ""
        col4.Mascara = ""
        col4.Mostrar_Codigo_Dominio = False
        col4.Name = "dataInclusao"
        col4.Nivel = 0
        col4.Ordenavel = True
        col4.ReadOnly = True
        col4.Somatorio = False
        col4.Tabela_Dominio = ""
        col4.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        col4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col4.Visible = True
        col4.Width = 100
        col5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col5.ColunaFinal = -1
        col5.ColunaInicial = -1
        col5.ColunaPai = ""
        col5.DataPropertyName = ""
        col5.HeaderText = "CID"
        col5.Historico_PRCombos = ""
        col5.Mascara = ""
        col5.Mostrar_Codigo_Dominio = False
        col5.Name = "cid"
        col5.Nivel = 0
        col5.Ordenavel = True
        col5.ReadOnly = True
        col5.Somatorio = False
        col5.Tabela_Dominio = ""
        col5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col5.Visible = True
        col5.Width = 100
        col6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col6.ColunaFinal = -1
        col6.ColunaInicial = -1
        col6.ColunaPai = ""
        col6.DataPropertyName = ""
        col6.HeaderText = "Descrição CID"
        col6.Historico_PRCombos = ""
        col6.Mascara = ""
        col6.Mostrar_Codigo_Dominio = False
        col6.Name = "descricaoCID"
        col6.Nivel = 0
        col6.Ordenavel = True
        col6.ReadOnly = True
        col6.Somatorio = False
        col6.Tabela_Dominio = ""
        col6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col6.Visible = True
        col6.Width = 100
        col7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        col7.ColunaFinal = -1
        col7.ColunaInicial = -1
        col7.ColunaPai = ""
        col7.DataPropertyName = ""
        col7.HeaderText = "Cidadão"
        col7.Historico_PRCombos = ""
        col7.Mascara = ""
        col7.Mostrar_Codigo_Dominio = False
        col7.Name = "cidadao"
        col7.Nivel = 0
        col7.Ordenavel = True
        col7.ReadOnly = True
        col7.Somatorio = False
        col7.Tabela_Dominio = ""
        col7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        col7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        col7.Visible = True
        col7.Width = 100
        Me.dgMedidasAdm.Colunas.AddRange(New JalsaRia.ColunaED() {col1, col2, col3, col4, col5, col6, col7})
        Me.dgMedidasAdm.ContadorPlural = "itens listados"
        Me.dgMedidasAdm.ContadorSingular = "item listado"
        Me.dgMedidasAdm.Controls.Add(Me.prDtInicial)
        Me.dgMedidasAdm.Controls.Add(Me.prDtFinal)
        Me.dgMedidasAdm.Controls.Add(Me.chkSomenteUltima)
        Me.dgMedidasAdm.Dialogo = False
        Me.dgMedidasAdm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgMedidasAdm.GridLines = False
        Me.dgMedidasAdm.InfoStatus = ""
        Me.dgMedidasAdm.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgMedidasAdm.LinhaColunaBaseZERO = False
        Me.dgMedidasAdm.ListaDragImage = Nothing
        Me.dgMedidasAdm.Location = New System.Drawing.Point(0, 0)
        Me.dgMedidasAdm.MultiSelect = True
        Me.dgMedidasAdm.Name = "dgMedidasAdm"
        Me.dgMedidasAdm.SelecaoDesabilitada = False
        Me.dgMedidasAdm.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgMedidasAdm.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgMedidasAdm.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgMedidasAdm.Size = New System.Drawing.Size(1177, 681)
        Me.dgMedidasAdm.BarraStatus = True
        Me.dgMedidasAdm.TabIndex = 1
        Me.dgMedidasAdm.TotalizacaoAtiva = False
        '
        'prDtInicial
        '
        Me.prDtInicial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtInicial.DataMaxima = ""
        Me.prDtInicial.DataMinima = ""
        Me.prDtInicial.ExibeCalendario = False
        Me.prDtInicial.LabelText = "Período:"
        Me.prDtInicial.LeftControl = 75
        Me.prDtInicial.Location = New System.Drawing.Point(14, 8)
        Me.prDtInicial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtInicial.Name = "prDtInicial"
        Me.prDtInicial.NoBorderReadOnly = False
        Me.prDtInicial.ValorObrigatorio = False
        Me.prDtInicial.ReadOnly = False
        Me.prDtInicial.Size = New System.Drawing.Size(150, 20)
        Me.prDtInicial.TabIndex = 1131
        Me.prDtInicial.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloMesAno
        '
        'chkSomenteUltima
        '
        Me.chkSomenteUltima.AutoSize = True
        Me.chkSomenteUltima.Location = New System.Drawing.Point(90, 43)
        Me.chkSomenteUltima.Name = "chkSomenteUltima"
        Me.chkSomenteUltima.Size = New System.Drawing.Size(369, 17)
        Me.chkSomenteUltima.TabIndex = 1130
        Me.chkSomenteUltima.Text = "Apresentar somente a última informação médica/psicológica do condutor"
        Me.chkSomenteUltima.UseVisualStyleBackColor = True
        '
        'prDtFinal
        '
        Me.prDtFinal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDtFinal.DataMaxima = ""
        Me.prDtFinal.DataMinima = ""
        Me.prDtFinal.ExibeCalendario = False
        Me.prDtFinal.LabelText = "a"
        Me.prDtFinal.LeftControl = 20
        Me.prDtFinal.Location = New System.Drawing.Point(179, 8)
        Me.prDtFinal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDtFinal.Name = "prDtFinal"
        Me.prDtFinal.NoBorderReadOnly = False
        Me.prDtFinal.ValorObrigatorio = False
        Me.prDtFinal.ReadOnly = False
        Me.prDtFinal.Size = New System.Drawing.Size(90, 20)
        Me.prDtFinal.TabIndex = 1132
        Me.prDtFinal.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloMesAno
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmRelatorioMedidaAdm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1177, 681)
        Me.Controls.Add(Me.dgMedidasAdm)
        Me.MinimumSize = New System.Drawing.Size(799, 568)
        Me.Name = "frmRelatorioMedidaAdm"
        Me.Text = "Relatório de Medidas Administrativas"
        Me.dgMedidasAdm.ResumeLayout(False)
        Me.dgMedidasAdm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgMedidasAdm As JalsaRia.prLista
    Friend WithEvents prDtFinal As JalsaRia.prDataHora
    Friend WithEvents prDtInicial As JalsaRia.prDataHora
    Friend WithEvents chkSomenteUltima As System.Windows.Forms.CheckBox
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
End Class
