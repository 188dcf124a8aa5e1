<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecolhimentoGPTLista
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

    'OBSERVAçÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim mnuCopiarExcel As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim nroReq As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim CondNome As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim nroCnh As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim samdRecebimento As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim samdHomologacao As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim codTipoDocRecolhe As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim condCassado As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Me.dgListaRequerimentos = New PRInfraStr.Controls.Listas.prDataGrid
        Me.SuspendLayout()
        'dgListaRequerimentos
        Me.dgListaRequerimentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgListaRequerimentos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgListaRequerimentos.BarraCriteriosAltura = 88
        Me.dgListaRequerimentos.BarraCriteriosAtiva = False
        Me.dgListaRequerimentos.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgListaRequerimentos.BarraCriteriosInfoMsg = ""
        Me.dgListaRequerimentos.BarraCriteriosSSTab = Nothing
        Me.dgListaRequerimentos.BotaoDetalhesAlturaBotao = 23
        Me.dgListaRequerimentos.BotaoDetalhesGerarBotao = True
        Me.dgListaRequerimentos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgListaRequerimentos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgListaRequerimentos.BotaoDetalhesToolTip = "Detalhes"
        Me.dgListaRequerimentos.BotaoDetalhesVisible = False
        Me.dgListaRequerimentos.BotaoEditarAlturaBotao = 23
        Me.dgListaRequerimentos.BotaoEditarGerarBotao = True
        Me.dgListaRequerimentos.BotaoEditarTitulo = "Editar..."
        Me.dgListaRequerimentos.BotaoEditarTituloBotao = "Editar..."
        Me.dgListaRequerimentos.BotaoEditarToolTip = "Editar"
        Me.dgListaRequerimentos.BotaoEditarVisible = False
        Me.dgListaRequerimentos.BotaoEliminar = False
        Me.dgListaRequerimentos.BotaoExcluirAlturaBotao = 23
        Me.dgListaRequerimentos.BotaoExcluirGerarBotao = True
        Me.dgListaRequerimentos.BotaoExcluirTitulo = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirTituloBotao = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirToolTip = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirVisible = False
        Me.dgListaRequerimentos.BotaoImprimirEnabled = False
        Me.dgListaRequerimentos.BotaoImprimirText = "Imprimir"
        Me.dgListaRequerimentos.BotaoImprimirVisible = False
        Me.dgListaRequerimentos.BotaoLimparVisible = True
        Me.dgListaRequerimentos.BotaoLocalizarDefault = True
        Me.dgListaRequerimentos.BotaoLocalizarEnabled = True
        Me.dgListaRequerimentos.BotaoLocalizarText = "Localizar"
        Me.dgListaRequerimentos.BotaoLocalizarVisible = True
        Me.dgListaRequerimentos.BotaoMovBaixo = True
        Me.dgListaRequerimentos.BotaoMovCima = True
        Me.dgListaRequerimentos.BotaoNovoAlturaBotao = 23
        Me.dgListaRequerimentos.BotaoNovoGerarBotao = True
        Me.dgListaRequerimentos.BotaoNovoTitulo = "Novo..."
        Me.dgListaRequerimentos.BotaoNovoTituloBotao = "Novo..."
        Me.dgListaRequerimentos.BotaoNovoToolTip = "Novo"
        Me.dgListaRequerimentos.BotaoNovoVisible = False
        Me.dgListaRequerimentos.BotaoOkEnabled = True
        Me.dgListaRequerimentos.BotaoOkTitulo = "OK"
        Me.dgListaRequerimentos.BotaoRecolherVisible = True
        Me.dgListaRequerimentos.BotaoRodapeEnabled = True
        Me.dgListaRequerimentos.BotaoRodapeText = "Mais"
        Me.dgListaRequerimentos.BotaoRodapeVisible = False
        Me.dgListaRequerimentos.BotoesAlinharAoTopoDoGrid = True
        Me.dgListaRequerimentos.BotoesFecharAjuda = True
        Me.dgListaRequerimentos.BotoesLaterais = True
        Me.dgListaRequerimentos.BotoesMovimentoItens = PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.Nenhum
        Me.dgListaRequerimentos.CabecalhoMultiLinha = False
        Me.dgListaRequerimentos.CancelaImpressao = False
        Me.dgListaRequerimentos.CheckBoxes = False
        mnuCopiarExcel.AlturaBotao = 46
        mnuCopiarExcel.BeginGroup = False
        mnuCopiarExcel.Checked = False
        mnuCopiarExcel.DefaultDblClick = False
        mnuCopiarExcel.DisponivelEmReadOnly = True
        mnuCopiarExcel.Enabled = True
        mnuCopiarExcel.GerarBotao = True
        mnuCopiarExcel.Icone = Nothing
        mnuCopiarExcel.ItemMenuPai = ""
        mnuCopiarExcel.Name = "mnuCopiarExcel"
        mnuCopiarExcel.Nome = "mnuCopiarExcel"
        mnuCopiarExcel.PossuiPermissao = True
        mnuCopiarExcel.Titulo = "Copiar para Excel"
        mnuCopiarExcel.TituloBotao = "Copiar<br>para Excell"
        mnuCopiarExcel.ToolTip = ""
        mnuCopiarExcel.TransacoesAssociadas = ""
        mnuCopiarExcel.Visible = True
        Me.dgListaRequerimentos.ColecaoMenusPersonalizados.AddRange(New PRInfraStr.Controls.Listas.ItemMenu() {mnuCopiarExcel})
        Me.dgListaRequerimentos.ColumnHeadersVisible = True
        'nroReq
        nroReq.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nroReq.ColunaFinal = -1
        nroReq.ColunaInicial = -1
        nroReq.ColunaPai = ""
        nroReq.DataPropertyName = "nroReq"
        nroReq.HeaderText = "Requerimento"
        nroReq.Historico_PRCombos = ""
        nroReq.Mascara = ""
        nroReq.MontaCelulaPorEvento = False
        nroReq.Mostrar_Codigo_Dominio = False
        nroReq.Name = "nroReq"
        nroReq.Nivel = 0
        nroReq.Ordenavel = True
        nroReq.ReadOnly = True
        nroReq.Somatorio = False
        nroReq.Tabela_Dominio = ""
        nroReq.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.String
        nroReq.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        nroReq.Visible = True
        nroReq.Width = 100
        'CondNome
        CondNome.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        CondNome.ColunaFinal = -1
        CondNome.ColunaInicial = -1
        CondNome.ColunaPai = ""
        CondNome.DataPropertyName = "nome"
        CondNome.HeaderText = "Condutor"
        CondNome.Historico_PRCombos = ""
        CondNome.Mascara = ""
        CondNome.MontaCelulaPorEvento = False
        CondNome.Mostrar_Codigo_Dominio = False
        CondNome.Name = "nome"
        CondNome.Nivel = 0
        CondNome.Ordenavel = True
        CondNome.ReadOnly = True
        CondNome.Somatorio = False
        CondNome.Tabela_Dominio = ""
        CondNome.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.String
        CondNome.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        CondNome.Visible = True
        CondNome.Width = 100
        'nroCnh
        nroCnh.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nroCnh.ColunaFinal = -1
        nroCnh.ColunaInicial = -1
        nroCnh.ColunaPai = ""
        nroCnh.DataPropertyName = "nroCnh"
        nroCnh.HeaderText = "CNH"
        nroCnh.Historico_PRCombos = ""
        nroCnh.Mascara = ""
        nroCnh.MontaCelulaPorEvento = False
        nroCnh.Mostrar_Codigo_Dominio = False
        nroCnh.Name = "nroCnh"
        nroCnh.Nivel = 0
        nroCnh.Ordenavel = True
        nroCnh.ReadOnly = True
        nroCnh.Somatorio = False
        nroCnh.Tabela_Dominio = ""
        nroCnh.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.String
        nroCnh.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        nroCnh.Visible = True
        nroCnh.Width = 100
        'samdRecebimento
        samdRecebimento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        samdRecebimento.ColunaFinal = -1
        samdRecebimento.ColunaInicial = -1
        samdRecebimento.ColunaPai = ""
        samdRecebimento.DataPropertyName = "samdRecebimento"
        samdRecebimento.HeaderText = "Data Recebimento"
        samdRecebimento.Historico_PRCombos = ""
        samdRecebimento.Mascara = ""
        samdRecebimento.MontaCelulaPorEvento = False
        samdRecebimento.Mostrar_Codigo_Dominio = False
        samdRecebimento.Name = "samdRecebimento"
        samdRecebimento.Nivel = 0
        samdRecebimento.Ordenavel = True
        samdRecebimento.ReadOnly = True
        samdRecebimento.Somatorio = False
        samdRecebimento.Tabela_Dominio = ""
        samdRecebimento.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.msAAAAMMDD_Z
        samdRecebimento.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        samdRecebimento.Visible = True
        samdRecebimento.Width = 100
        'samdHomologacao
        samdHomologacao.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        samdHomologacao.ColunaFinal = -1
        samdHomologacao.ColunaInicial = -1
        samdHomologacao.ColunaPai = ""
        samdHomologacao.DataPropertyName = "samdHomologacao"
        samdHomologacao.HeaderText = "Data Homologação"
        samdHomologacao.Historico_PRCombos = ""
        samdHomologacao.Mascara = ""
        samdHomologacao.MontaCelulaPorEvento = False
        samdHomologacao.Mostrar_Codigo_Dominio = False
        samdHomologacao.Name = "samdHomologacao"
        samdHomologacao.Nivel = 0
        samdHomologacao.Ordenavel = True
        samdHomologacao.ReadOnly = True
        samdHomologacao.Somatorio = False
        samdHomologacao.Tabela_Dominio = ""
        samdHomologacao.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.msAAAAMMDD_Z
        samdHomologacao.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        samdHomologacao.Visible = True
        samdHomologacao.Width = 100
        'codTipoDocRecolhe
        codTipoDocRecolhe.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        codTipoDocRecolhe.ColunaFinal = -1
        codTipoDocRecolhe.ColunaInicial = -1
        codTipoDocRecolhe.ColunaPai = ""
        codTipoDocRecolhe.DataPropertyName = "codTipoDocRecolhe"
        codTipoDocRecolhe.HeaderText = "BO/Recibo"
        codTipoDocRecolhe.Historico_PRCombos = ""
        codTipoDocRecolhe.Mascara = ""
        codTipoDocRecolhe.MontaCelulaPorEvento = False
        codTipoDocRecolhe.Mostrar_Codigo_Dominio = False
        codTipoDocRecolhe.Name = "codTipoDocRecolhe"
        codTipoDocRecolhe.Nivel = 0
        codTipoDocRecolhe.Ordenavel = True
        codTipoDocRecolhe.ReadOnly = True
        codTipoDocRecolhe.Somatorio = False
        codTipoDocRecolhe.Tabela_Dominio = "GPDTPDOCTORECOLHE"
        codTipoDocRecolhe.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.String
        codTipoDocRecolhe.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        codTipoDocRecolhe.Visible = True
        codTipoDocRecolhe.Width = 100
        'condCassado
        condCassado.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        condCassado.ColunaFinal = -1
        condCassado.ColunaInicial = -1
        condCassado.ColunaPai = ""
        condCassado.DataPropertyName = "condCassado"
        condCassado.HeaderText = "Cassação"
        condCassado.Historico_PRCombos = ""
        condCassado.Mascara = ""
        condCassado.MontaCelulaPorEvento = False
        condCassado.Mostrar_Codigo_Dominio = False
        condCassado.Name = "condCassado"
        condCassado.Nivel = 0
        condCassado.Ordenavel = True
        condCassado.ReadOnly = True
        condCassado.Somatorio = False
        condCassado.Tabela_Dominio = ""
        condCassado.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.String
        condCassado.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.ED
        condCassado.Visible = True
        condCassado.Width = 100
        Me.dgListaRequerimentos.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {nroReq, CondNome, nroCnh, samdRecebimento, samdHomologacao, codTipoDocRecolhe, condCassado})
        Me.dgListaRequerimentos.ContadorPlural = "itens listados"
        Me.dgListaRequerimentos.ContadorSingular = "item listado"
        Me.dgListaRequerimentos.Dialogo = False
        Me.dgListaRequerimentos.GridLines = False
        Me.dgListaRequerimentos.InfoStatus = ""
        Me.dgListaRequerimentos.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.LB75
        Me.dgListaRequerimentos.LinhaColunaBaseZERO = True
        Me.dgListaRequerimentos.ListaDragImage = Nothing
        Me.dgListaRequerimentos.Location = New System.Drawing.Point(0, 0)
        Me.dgListaRequerimentos.MargemLateralExterna = 7
        Me.dgListaRequerimentos.MargemVerticalExterna = 3
        Me.dgListaRequerimentos.MultiSelect = True
        Me.dgListaRequerimentos.Name = "dgListaRequerimentos"
        Me.dgListaRequerimentos.NaoSelecionar = False
        Me.dgListaRequerimentos.NiveisTreeView = ""
        Me.dgListaRequerimentos.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dgListaRequerimentos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgListaRequerimentos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgListaRequerimentos.PermitirOrdenacaoPorColuna = True
        Me.dgListaRequerimentos.PodeCopiar = True
        Me.dgListaRequerimentos.ReadOnly = False
        Me.dgListaRequerimentos.Size = New System.Drawing.Size(1026, 612)
        Me.dgListaRequerimentos.SmallIcons = Nothing
        Me.dgListaRequerimentos.StatusBarVisible = True
        Me.dgListaRequerimentos.TabIndex = 0
        Me.dgListaRequerimentos.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Campos
        Me.dgListaRequerimentos.TituloItemTreeView = ""
        Me.dgListaRequerimentos.ToolTipText = ""
        Me.dgListaRequerimentos.TotalizacaoAtiva = False
        Me.dgListaRequerimentos.VisualizacaoListaArvore = False
        'frmRecolhimentoGPTLista
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 612)
        Me.Controls.Add(Me.dgListaRequerimentos)
        Me.MinimumSize = New System.Drawing.Size(636, 336)
        Me.Name = "frmRecolhimentoGPTLista"
        Me.Text = "Lista de  Requerimentos"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgListaRequerimentos As PRInfraStr.Controls.Listas.prDataGrid
End Class
