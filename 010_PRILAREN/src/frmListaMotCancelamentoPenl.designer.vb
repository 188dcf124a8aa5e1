<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaMotCancelamentoPenl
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaMotCancelamentoPenl))
        Me.PrLista = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'PrLista
        '
        Me.PrLista.AccessibleRole = Nothing
        Me.PrLista.AlturaCriterio = 88
        Me.PrLista.AutoScrollMargin = Nothing
        Me.PrLista.AutoScrollMinSize = Nothing
        Me.PrLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista.BackgroundImage = Nothing
        Me.PrLista.BackgroundImageLayout = Nothing
        Me.PrLista.BarraCriteriosInfoMsg = Nothing
        Me.PrLista.BarraCriteriosSSTab = Nothing
        Me.PrLista.BarraStatus = True
        Me.PrLista.BorderStyle = Nothing
        Me.PrLista.BotaoDetalhesAlturaBotao = 23
        Me.PrLista.BotaoDetalhesGerarBotao = True
        Me.PrLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista.BotaoDetalhesVisible = True
        Me.PrLista.BotaoEditarAlturaBotao = 23
        Me.PrLista.BotaoEditarGerarBotao = True
        Me.PrLista.BotaoEditarTitulo = "Editar..."
        Me.PrLista.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista.BotaoEditarToolTip = "Editar"
        Me.PrLista.BotaoEditarVisible = True
        Me.PrLista.BotaoExcluirAlturaBotao = 23
        Me.PrLista.BotaoExcluirGerarBotao = False
        Me.PrLista.BotaoExcluirTitulo = "Excluir"
        Me.PrLista.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista.BotaoExcluirToolTip = "Excluir"
        Me.PrLista.BotaoExcluirVisible = False
        Me.PrLista.BotaoImprimirEnable = False
        Me.PrLista.BotaoImprimirText = "Imprimir"
        Me.PrLista.BotaoImprimirVisible = True
        Me.PrLista.BotaoLimparVisible = True
        Me.PrLista.BotaoLocalizarDefault = False
        Me.PrLista.BotaoLocalizarEnable = True
        Me.PrLista.BotaoLocalizarText = "Localizar"
        Me.PrLista.BotaoLocalizarVisible = True
        Me.PrLista.BotaoMovBaixo = True
        Me.PrLista.BotaoMovCima = True
        Me.PrLista.BotaoNovoAlturaBotao = 23
        Me.PrLista.BotaoNovoGerarBotao = True
        Me.PrLista.BotaoNovoTitulo = "Novo..."
        Me.PrLista.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista.BotaoNovoToolTip = "Novo"
        Me.PrLista.BotaoNovoVisible = True
        Me.PrLista.BotaoOkEnabled = True
        Me.PrLista.BotaoOkTitulo = "OK"
        Me.PrLista.BotaoRodapeEnable = True
        Me.PrLista.BotaoRodapeText = "Mais"
        Me.PrLista.BotaoRodapeVisible = True
        Me.PrLista.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista.BotoesFecharAjuda = True
        Me.PrLista.BotoesLaterais = True
        Me.PrLista.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.PrLista.CabecalhoMultiLinha = False
        Me.PrLista.CabecalhoTituloImpressao = Nothing
        Me.PrLista.CausesValidation = Nothing
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnDesativar"
        CItemMenu1.Nome = "btnDesativar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Desativar"
        CItemMenu1.TituloBotao = "Desativar"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        Me.PrLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "descricao"
        ColunaED1.HeaderText = "Decrição"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "descricao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "indAtivo"
        ColunaED2.HeaderText = "Situação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "situacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "S=Ativa|N=Inativa"
        ColunaED2.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ColunaED3.HeaderText = "Ultima Alteração"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Coluna2"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        ColunaED4.HeaderText = "Operador"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "operador"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        Me.PrLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.PrLista.ContadorPlural = "itens listados"
        Me.PrLista.ContadorSingular = "item listado"
        Me.PrLista.Dialogo = False
        Me.PrLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista.ExecutaEventoMenuClick = True
        Me.PrLista.GridLines = True
        Me.PrLista.InfoStatus = ""
        Me.PrLista.ItemEDSelecionado = Nothing
        Me.PrLista.LaguraBotoesLaterais = CType(75, JalsaRia.enLarguraBotoesLaterais)
        Me.PrLista.LinhaColunaBaseZERO = True
        Me.PrLista.Location = New System.Drawing.Point(0, 0)
        Me.PrLista.MultiSelect = True
        Me.PrLista.Name = "PrLista"
        Me.PrLista.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.PrLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista.Size = New System.Drawing.Size(643, 376)
        Me.PrLista.TabIndex = 2
        Me.PrLista.TemCriterios = False
        Me.PrLista.TotalizacaoAtiva = False
        Me.PrLista.UseWaitCursor = Nothing
        '
        'frmListaMotCancelamentoPenl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 376)
        Me.Controls.Add(Me.PrLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmListaMotCancelamentoPenl"
        Me.Text = "Motivo de Cancelamento de Penalidade"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista As JalsaRia.prLista
End Class
