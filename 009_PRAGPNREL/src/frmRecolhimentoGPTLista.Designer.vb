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
        Dim mnuCopiarExcel As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim nroReq As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim CondNome As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim nroCnh As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim samdRecebimento As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim samdHomologacao As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim codTipoDocRecolhe As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim condCassado As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.dgListaRequerimentos = New JalsaRia.prLista
        Me.SuspendLayout()
        'dgListaRequerimentos
        Me.dgListaRequerimentos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgListaRequerimentos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgListaRequerimentos.AlturaCriterio = 88
        Me.dgListaRequerimentos.TemCriterios = False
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
        Me.dgListaRequerimentos.BotaoExcluirAlturaBotao = 23
        Me.dgListaRequerimentos.BotaoExcluirGerarBotao = True
        Me.dgListaRequerimentos.BotaoExcluirTitulo = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirTituloBotao = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirToolTip = "Excluir"
        Me.dgListaRequerimentos.BotaoExcluirVisible = False
        Me.dgListaRequerimentos.BotaoImprimirEnable = False
        Me.dgListaRequerimentos.BotaoImprimirText = "Imprimir"
        Me.dgListaRequerimentos.BotaoImprimirVisible = False
        Me.dgListaRequerimentos.BotaoLimparVisible = True
        Me.dgListaRequerimentos.BotaoLocalizarDefault = True
        Me.dgListaRequerimentos.BotaoLocalizarEnable = True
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
        Me.dgListaRequerimentos.BotaoRodapeEnable = True
        Me.dgListaRequerimentos.BotaoRodapeText = "Mais"
        Me.dgListaRequerimentos.BotaoRodapeVisible = False
        Me.dgListaRequerimentos.BotoesAlinharAoTopoDoGrid = True
        Me.dgListaRequerimentos.BotoesFecharAjuda = True
        Me.dgListaRequerimentos.BotoesLaterais = True
        Me.dgListaRequerimentos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgListaRequerimentos.CabecalhoMultiLinha = False
        Me.dgListaRequerimentos.CheckBoxes = False
        mnuCopiarExcel.AlturaBotao = 46
        mnuCopiarExcel.BeginGroup = False
        mnuCopiarExcel.Checked = False
        mnuCopiarExcel.DefaultDblClick = False
        mnuCopiarExcel.Enabled = True
        mnuCopiarExcel.GerarBotao = True
        mnuCopiarExcel.Icone = Nothing
        mnuCopiarExcel.ItemMenuPai = ""
        mnuCopiarExcel.Name = "mnuCopiarExcel"
        mnuCopiarExcel.Nome = "mnuCopiarExcel"
        mnuCopiarExcel.TemPermissao = True
        mnuCopiarExcel.Titulo = "Copiar para Excel"
        mnuCopiarExcel.TituloBotao = "Copiar<br>para Excell"
        mnuCopiarExcel.ToolTip = ""
        mnuCopiarExcel.TransacoesAssociadas = ""
        mnuCopiarExcel.Visible = True
        Me.dgListaRequerimentos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {mnuCopiarExcel})
        Me.dgListaRequerimentos.CabecalhoColunasVisivel = True
        'nroReq
        nroReq.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nroReq.ColunaFinal = -1
        nroReq.ColunaInicial = -1
        nroReq.ColunaPai = ""
        nroReq.DataPropertyName = "nroReq"
        nroReq.HeaderText = "Requerimento"
        nroReq.Historico_PRCombos = ""
        nroReq.Mascara = ""
        nroReq.Mostrar_Codigo_Dominio = False
        nroReq.Name = "nroReq"
        nroReq.Nivel = 0
        nroReq.Ordenavel = True
        nroReq.ReadOnly = True
        nroReq.Somatorio = False
        nroReq.Tabela_Dominio = ""
        nroReq.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        nroReq.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        CondNome.Mostrar_Codigo_Dominio = False
        CondNome.Name = "nome"
        CondNome.Nivel = 0
        CondNome.Ordenavel = True
        CondNome.ReadOnly = True
        CondNome.Somatorio = False
        CondNome.Tabela_Dominio = ""
        CondNome.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        CondNome.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        nroCnh.Mostrar_Codigo_Dominio = False
        nroCnh.Name = "nroCnh"
        nroCnh.Nivel = 0
        nroCnh.Ordenavel = True
        nroCnh.ReadOnly = True
        nroCnh.Somatorio = False
        nroCnh.Tabela_Dominio = ""
        nroCnh.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        nroCnh.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        samdRecebimento.Mostrar_Codigo_Dominio = False
        samdRecebimento.Name = "samdRecebimento"
        samdRecebimento.Nivel = 0
        samdRecebimento.Ordenavel = True
        samdRecebimento.ReadOnly = True
        samdRecebimento.Somatorio = False
        samdRecebimento.Tabela_Dominio = ""
        samdRecebimento.Tag = JalsaRia.BaseColunaED.enTypeTag.ForData_SAMD
        samdRecebimento.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        samdHomologacao.Mostrar_Codigo_Dominio = False
        samdHomologacao.Name = "samdHomologacao"
        samdHomologacao.Nivel = 0
        samdHomologacao.Ordenavel = True
        samdHomologacao.ReadOnly = True
        samdHomologacao.Somatorio = False
        samdHomologacao.Tabela_Dominio = ""
        samdHomologacao.Tag = JalsaRia.BaseColunaED.enTypeTag.ForData_SAMD
        samdHomologacao.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        codTipoDocRecolhe.Mostrar_Codigo_Dominio = False
        codTipoDocRecolhe.Name = "codTipoDocRecolhe"
        codTipoDocRecolhe.Nivel = 0
        codTipoDocRecolhe.Ordenavel = True
        codTipoDocRecolhe.ReadOnly = True
        codTipoDocRecolhe.Somatorio = False
        codTipoDocRecolhe.Tabela_Dominio = "GPDTPDOCTORECOLHE"
        codTipoDocRecolhe.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        codTipoDocRecolhe.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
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
        condCassado.Mostrar_Codigo_Dominio = False
        condCassado.Name = "condCassado"
        condCassado.Nivel = 0
        condCassado.Ordenavel = True
        condCassado.ReadOnly = True
        condCassado.Somatorio = False
        condCassado.Tabela_Dominio = ""
        condCassado.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        condCassado.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        condCassado.Visible = True
        condCassado.Width = 100
        Me.dgListaRequerimentos.Colunas.AddRange(New JalsaRia.ColunaED() {nroReq, CondNome, nroCnh, samdRecebimento, samdHomologacao, codTipoDocRecolhe, condCassado})
        Me.dgListaRequerimentos.ContadorPlural = "itens listados"
        Me.dgListaRequerimentos.ContadorSingular = "item listado"
        Me.dgListaRequerimentos.Dialogo = False
        Me.dgListaRequerimentos.GridLines = False
        Me.dgListaRequerimentos.InfoStatus = ""
        Me.dgListaRequerimentos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgListaRequerimentos.LinhaColunaBaseZERO = True
        Me.dgListaRequerimentos.ListaDragImage = Nothing
        Me.dgListaRequerimentos.Location = New System.Drawing.Point(0, 0)
        Me.dgListaRequerimentos.MultiSelect = True
        Me.dgListaRequerimentos.Name = "dgListaRequerimentos"
        Me.dgListaRequerimentos.SelecaoDesabilitada = False
        Me.dgListaRequerimentos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgListaRequerimentos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgListaRequerimentos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgListaRequerimentos.Size = New System.Drawing.Size(1026, 612)
        Me.dgListaRequerimentos.BarraStatus = True
        Me.dgListaRequerimentos.TabIndex = 0
        Me.dgListaRequerimentos.TotalizacaoAtiva = False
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
    Friend WithEvents dgListaRequerimentos As JalsaRia.prLista
End Class
