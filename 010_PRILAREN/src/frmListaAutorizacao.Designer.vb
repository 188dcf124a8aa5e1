<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaAutorizacao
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim btnCancelar As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prListaAutorizacao = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prListaAutorizacao
        '
        Me.prListaAutorizacao.AccessibleRole = Nothing
        Me.prListaAutorizacao.AlturaCriterio = CType(88, Short)
        Me.prListaAutorizacao.AutoScrollMargin = Nothing
        Me.prListaAutorizacao.AutoScrollMinSize = Nothing
        Me.prListaAutorizacao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaAutorizacao.BackgroundImage = Nothing
        Me.prListaAutorizacao.BackgroundImageLayout = Nothing
        Me.prListaAutorizacao.BarraCriteriosInfoMsg = Nothing
        Me.prListaAutorizacao.BarraCriteriosSSTab = Nothing
        Me.prListaAutorizacao.BarraStatus = True
        Me.prListaAutorizacao.BorderStyle = Nothing
        Me.prListaAutorizacao.BotaoDetalhesAlturaBotao = CType(23, Short)
        Me.prListaAutorizacao.BotaoDetalhesGerarBotao = True
        Me.prListaAutorizacao.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaAutorizacao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaAutorizacao.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaAutorizacao.BotaoDetalhesVisible = True
        Me.prListaAutorizacao.BotaoEditarAlturaBotao = CType(23, Short)
        Me.prListaAutorizacao.BotaoEditarGerarBotao = True
        Me.prListaAutorizacao.BotaoEditarTitulo = "Editar..."
        Me.prListaAutorizacao.BotaoEditarTituloBotao = "Editar..."
        Me.prListaAutorizacao.BotaoEditarToolTip = "Editar"
        Me.prListaAutorizacao.BotaoEditarVisible = True
        Me.prListaAutorizacao.BotaoExcluirAlturaBotao = CType(23, Short)
        Me.prListaAutorizacao.BotaoExcluirGerarBotao = True
        Me.prListaAutorizacao.BotaoExcluirTitulo = "Excluir"
        Me.prListaAutorizacao.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaAutorizacao.BotaoExcluirToolTip = "Excluir"
        Me.prListaAutorizacao.BotaoExcluirVisible = False
        Me.prListaAutorizacao.BotaoImprimirEnable = False
        Me.prListaAutorizacao.BotaoImprimirText = "Imprimir"
        Me.prListaAutorizacao.BotaoImprimirVisible = True
        Me.prListaAutorizacao.BotaoLimparVisible = True
        Me.prListaAutorizacao.BotaoLocalizarDefault = False
        Me.prListaAutorizacao.BotaoLocalizarEnable = True
        Me.prListaAutorizacao.BotaoLocalizarText = "Localizar"
        Me.prListaAutorizacao.BotaoLocalizarVisible = True
        Me.prListaAutorizacao.BotaoMovBaixo = True
        Me.prListaAutorizacao.BotaoMovCima = True
        Me.prListaAutorizacao.BotaoNovoAlturaBotao = CType(23, Short)
        Me.prListaAutorizacao.BotaoNovoGerarBotao = True
        Me.prListaAutorizacao.BotaoNovoTitulo = "Novo..."
        Me.prListaAutorizacao.BotaoNovoTituloBotao = "Novo..."
        Me.prListaAutorizacao.BotaoNovoToolTip = "Novo"
        Me.prListaAutorizacao.BotaoNovoVisible = True
        Me.prListaAutorizacao.BotaoOkEnabled = True
        Me.prListaAutorizacao.BotaoOkTitulo = "OK"
        Me.prListaAutorizacao.BotaoRodapeEnable = False
        Me.prListaAutorizacao.BotaoRodapeText = "Mais"
        Me.prListaAutorizacao.BotaoRodapeVisible = True
        Me.prListaAutorizacao.BotoesAlinharAoTopoDoGrid = True
        Me.prListaAutorizacao.BotoesFecharAjuda = True
        Me.prListaAutorizacao.BotoesLaterais = True
        Me.prListaAutorizacao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaAutorizacao.CabecalhoColunasVisivel = True
        Me.prListaAutorizacao.CabecalhoMultiLinha = False
        Me.prListaAutorizacao.CabecalhoTituloImpressao = Nothing
        Me.prListaAutorizacao.CausesValidation = Nothing
        Me.prListaAutorizacao.CheckBoxes = False
        btnCancelar.AlturaBotao = CType(23, Short)
        btnCancelar.BeginGroup = False
        btnCancelar.Checked = False
        btnCancelar.DefaultDblClick = False
        btnCancelar.Enabled = True
        btnCancelar.GerarBotao = True
        btnCancelar.Icone = Nothing
        btnCancelar.ItemMenuPai = ""
        btnCancelar.Name = "btnCancelar"
        btnCancelar.Nome = "btnCancelar"
        btnCancelar.TemPermissao = True
        btnCancelar.Titulo = "Cancelar"
        btnCancelar.TituloBotao = "Cancelar"
        btnCancelar.ToolTip = "Cancelar"
        btnCancelar.TransacoesAssociadas = ""
        btnCancelar.Visible = True
        Me.prListaAutorizacao.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {btnCancelar})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codProcessoPenalidade"
        ColunaED1.HeaderText = "Processo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "codProcesso"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "codGddTpAutorizacao"
        ColunaED2.HeaderText = "Tipo Autorização"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "tpAutorizacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "GPNTPAUTORIZACAO"
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthPrazoValidade"
        ColunaED3.HeaderText = "Prazo Validade"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthPrazoValidade"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "dthUtilizacao"
        ColunaED4.HeaderText = "Data Utilização"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "dthUtilizacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        Me.prListaAutorizacao.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.prListaAutorizacao.ContadorPlural = "itens listados"
        Me.prListaAutorizacao.ContadorSingular = "item listado"
        Me.prListaAutorizacao.Dialogo = False
        Me.prListaAutorizacao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaAutorizacao.ExecutaEventoMenuClick = True
        Me.prListaAutorizacao.GridLines = False
        Me.prListaAutorizacao.InfoStatus = ""
        Me.prListaAutorizacao.ItemEDSelecionado = Nothing
        Me.prListaAutorizacao.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaAutorizacao.LinhaColunaBaseZERO = True
        Me.prListaAutorizacao.ListaDragImage = Nothing
        Me.prListaAutorizacao.Location = New System.Drawing.Point(0, 0)
        Me.prListaAutorizacao.MultiSelect = True
        Me.prListaAutorizacao.Name = "prListaAutorizacao"
        Me.prListaAutorizacao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaAutorizacao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaAutorizacao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaAutorizacao.SelecaoDesabilitada = False
        Me.prListaAutorizacao.Size = New System.Drawing.Size(618, 264)
        Me.prListaAutorizacao.TabIndex = 0
        Me.prListaAutorizacao.TemCriterios = False
        Me.prListaAutorizacao.TotalizacaoAtiva = False
        Me.prListaAutorizacao.UseWaitCursor = Nothing
        '
        'frmListaAutorizacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 264)
        Me.Controls.Add(Me.prListaAutorizacao)
        Me.MinimumSize = New System.Drawing.Size(618, 264)
        Me.Name = "frmListaAutorizacao"
        Me.Text = "Lista Autorização"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaAutorizacao As JalsaRia.prLista
End Class
