<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaTextosTipoDoc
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim CItemMenu3 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaTextosTipoDoc))
        Me.prListaTextos = New JalsaRia.prLista
        Me.cmbExibir = New JalsaRia.prCombo
        Me.prListaTextos.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaTextos
        '
        Me.prListaTextos.AccessibleRole = Nothing
        Me.prListaTextos.AlturaCriterio = 80
        Me.prListaTextos.AutoScrollMargin = Nothing
        Me.prListaTextos.AutoScrollMinSize = Nothing
        Me.prListaTextos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaTextos.BackgroundImage = Nothing
        Me.prListaTextos.BackgroundImageLayout = Nothing
        Me.prListaTextos.BarraCriteriosInfoMsg = Nothing
        Me.prListaTextos.BarraCriteriosSSTab = Nothing
        Me.prListaTextos.BarraStatus = True
        Me.prListaTextos.BorderStyle = Nothing
        Me.prListaTextos.BotaoDetalhesAlturaBotao = 23
        Me.prListaTextos.BotaoDetalhesGerarBotao = True
        Me.prListaTextos.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaTextos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaTextos.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaTextos.BotaoDetalhesVisible = True
        Me.prListaTextos.BotaoEditarAlturaBotao = 23
        Me.prListaTextos.BotaoEditarGerarBotao = True
        Me.prListaTextos.BotaoEditarTitulo = "Editar..."
        Me.prListaTextos.BotaoEditarTituloBotao = "Editar..."
        Me.prListaTextos.BotaoEditarToolTip = "Editar"
        Me.prListaTextos.BotaoEditarVisible = True
        Me.prListaTextos.BotaoExcluirAlturaBotao = 23
        Me.prListaTextos.BotaoExcluirGerarBotao = True
        Me.prListaTextos.BotaoExcluirTitulo = "Excluir"
        Me.prListaTextos.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaTextos.BotaoExcluirToolTip = "Excluir"
        Me.prListaTextos.BotaoExcluirVisible = False
        Me.prListaTextos.BotaoImprimirEnable = False
        Me.prListaTextos.BotaoImprimirText = "Imprimir"
        Me.prListaTextos.BotaoImprimirVisible = True
        Me.prListaTextos.BotaoLimparVisible = True
        Me.prListaTextos.BotaoLocalizarDefault = False
        Me.prListaTextos.BotaoLocalizarEnable = False
        Me.prListaTextos.BotaoLocalizarText = "Localizar"
        Me.prListaTextos.BotaoLocalizarVisible = False
        Me.prListaTextos.BotaoMovBaixo = True
        Me.prListaTextos.BotaoMovCima = True
        Me.prListaTextos.BotaoNovoAlturaBotao = 23
        Me.prListaTextos.BotaoNovoGerarBotao = True
        Me.prListaTextos.BotaoNovoTitulo = "Novo..."
        Me.prListaTextos.BotaoNovoTituloBotao = "Novo..."
        Me.prListaTextos.BotaoNovoToolTip = "Novo"
        Me.prListaTextos.BotaoNovoVisible = False
        Me.prListaTextos.BotaoOkEnabled = True
        Me.prListaTextos.BotaoOkTitulo = "OK"
        Me.prListaTextos.BotaoRodapeEnable = False
        Me.prListaTextos.BotaoRodapeText = "Mais"
        Me.prListaTextos.BotaoRodapeVisible = False
        Me.prListaTextos.BotoesAlinharAoTopoDoGrid = True
        Me.prListaTextos.BotoesFecharAjuda = True
        Me.prListaTextos.BotoesLaterais = True
        Me.prListaTextos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaTextos.CabecalhoColunasVisivel = True
        Me.prListaTextos.CabecalhoMultiLinha = False
        Me.prListaTextos.CabecalhoTituloImpressao = Nothing
        Me.prListaTextos.CausesValidation = Nothing
        Me.prListaTextos.CheckBoxes = False
        CItemMenu1.AlturaBotao = 46
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnAssociar"
        CItemMenu1.Nome = "btnAssociar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Associar Texto"
        CItemMenu1.TituloBotao = "Associar Texto"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        CItemMenu2.AlturaBotao = 23
        CItemMenu2.BeginGroup = False
        CItemMenu2.Checked = False
        CItemMenu2.DefaultDblClick = False
        CItemMenu2.Enabled = True
        CItemMenu2.GerarBotao = True
        CItemMenu2.Icone = Nothing
        CItemMenu2.ItemMenuPai = ""
        CItemMenu2.Name = "btnOrdenar"
        CItemMenu2.Nome = "btnOrdenar"
        CItemMenu2.TemPermissao = True
        CItemMenu2.Titulo = "Ordenar"
        CItemMenu2.TituloBotao = "Ordenar"
        CItemMenu2.ToolTip = ""
        CItemMenu2.TransacoesAssociadas = ""
        CItemMenu2.Visible = True
        CItemMenu3.AlturaBotao = 23
        CItemMenu3.BeginGroup = False
        CItemMenu3.Checked = False
        CItemMenu3.DefaultDblClick = False
        CItemMenu3.Enabled = True
        CItemMenu3.GerarBotao = True
        CItemMenu3.Icone = Nothing
        CItemMenu3.ItemMenuPai = ""
        CItemMenu3.Name = "btnDesativar"
        CItemMenu3.Nome = "btnDesativar"
        CItemMenu3.TemPermissao = True
        CItemMenu3.Titulo = "Desativar"
        CItemMenu3.TituloBotao = "Desativar"
        CItemMenu3.ToolTip = ""
        CItemMenu3.TransacoesAssociadas = ""
        CItemMenu3.Visible = True
        Me.prListaTextos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1, CItemMenu2, CItemMenu3})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "textoED.codGddTipoTexto"
        ColunaED1.HeaderText = "Tipo Texto"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "clhTipoTexto"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = "GPNTIPOTEXTO"
        ColunaED1.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 83
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "textoED.descricao"
        ColunaED2.HeaderText = "Descrição"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "clhDescticao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 80
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthInicioVigencia"
        ColunaED3.HeaderText = "Inicio da Vigência"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "inicioVigencia"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 106
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "dthFinalVigencia"
        ColunaED4.HeaderText = "Final da Vigência"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "finalVigencia"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 104
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "ordemTexto"
        ColunaED5.HeaderText = "Ordem"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "ordem"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = False
        ColunaED5.ReadOnly_ = False
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.ColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.ColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 63
        Me.prListaTextos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.prListaTextos.ContadorPlural = "itens listados"
        Me.prListaTextos.ContadorSingular = "item listado"
        Me.prListaTextos.Controls.Add(Me.cmbExibir)
        Me.prListaTextos.Dialogo = False
        Me.prListaTextos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaTextos.ExecutaEventoMenuClick = True
        Me.prListaTextos.GridLines = True
        Me.prListaTextos.InfoStatus = ""
        Me.prListaTextos.ItemEDSelecionado = Nothing
        Me.prListaTextos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaTextos.LinhaColunaBaseZERO = True
        Me.prListaTextos.ListaDragImage = Nothing
        Me.prListaTextos.Location = New System.Drawing.Point(0, 0)
        Me.prListaTextos.MultiSelect = False
        Me.prListaTextos.Name = "prListaTextos"
        Me.prListaTextos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaTextos.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaTextos.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaTextos.SelecaoDesabilitada = False
        Me.prListaTextos.Size = New System.Drawing.Size(751, 501)
        Me.prListaTextos.TabIndex = 0
        Me.prListaTextos.TemCriterios = True
        Me.prListaTextos.TotalizacaoAtiva = False
        Me.prListaTextos.UseWaitCursor = Nothing
        '
        'cmbExibir
        '
        Me.cmbExibir.AceitaAcentos = True
        Me.cmbExibir.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbExibir.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbExibir.ChaveHistorico = ""
        Me.cmbExibir.ColDelim = "|"
        Me.cmbExibir.DisplayMember = ""
        Me.cmbExibir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbExibir.Itens.Add("Somente os Vigêntes|1")
        Me.cmbExibir.Itens.Add("Todos Associados|2")
        Me.cmbExibir.LabelText = "Exibir:"
        Me.cmbExibir.LeftControl = 50
        Me.cmbExibir.ListIndex = -1
        Me.cmbExibir.Location = New System.Drawing.Point(12, 24)
        Me.cmbExibir.MaxLength = 0
        Me.cmbExibir.Name = "cmbExibir"
        Me.cmbExibir.ReadOnly = False
        Me.cmbExibir.ReadOnly_ = False
        Me.cmbExibir.SelectedIndex = -1
        Me.cmbExibir.SelectedItem = Nothing
        Me.cmbExibir.SelectionLength = -1
        Me.cmbExibir.SelectionStart = -1
        Me.cmbExibir.Size = New System.Drawing.Size(280, 21)
        Me.cmbExibir.SomenteMaiusculas = False
        Me.cmbExibir.Sorted = False
        Me.cmbExibir.TabIndex = 39
        Me.cmbExibir.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbExibir.UsarHistorico = False
        Me.cmbExibir.Value = Nothing
        Me.cmbExibir.ValueCol = 1
        Me.cmbExibir.ValueMember = ""
        '
        'frmListaTextosTipoDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 501)
        Me.Controls.Add(Me.prListaTextos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(628, 351)
        Me.Name = "frmListaTextosTipoDoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Textos do Tipo de Documento"
        Me.prListaTextos.ResumeLayout(False)
        Me.prListaTextos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaTextos As JalsaRia.prLista
    Friend WithEvents cmbExibir As JalsaRia.prCombo
End Class
