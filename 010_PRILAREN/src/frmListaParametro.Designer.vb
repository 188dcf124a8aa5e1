<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaParametro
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaParametro))
        Me.prLista = New JalsaRia.prLista
        Me.prEtapa = New JalsaRia.prTextBox
        Me.prEvento = New JalsaRia.prTextBox
        Me.prTpProcPenalidade = New JalsaRia.prTextBox
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 88
        Me.prLista.AutoScrollMargin = Nothing
        Me.prLista.AutoScrollMinSize = Nothing
        Me.prLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLista.BackgroundImage = Nothing
        Me.prLista.BackgroundImageLayout = Nothing
        Me.prLista.BarraCriteriosInfoMsg = Nothing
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
        Me.prLista.BotaoEditarVisible = True
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = False
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = False
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoTituloBotao = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = CType("btnDesativar", Object)
        CItemMenu1.Nome = "btnDesativar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Desativar"
        CItemMenu1.TituloBotao = "Desativar"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        Me.prLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Parâmetro"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Parametro"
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
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Valor"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Valor"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Início Vigência"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "InicioVigencia"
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
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Final Vigência"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "FinalVigencia"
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
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Autorizacao Cliente"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "AutorizacaoCliente"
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
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Última Alteração"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "UltimaAlteracao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 110
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        ColunaED7.HeaderText = "Operador"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "Operador"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = False
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.Size = New System.Drawing.Size(832, 465)
        Me.prLista.TabIndex = 20
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'prEtapa
        '
        Me.prEtapa.AccessibleRole = Nothing
        Me.prEtapa.AceitaAcentos = True
        Me.prEtapa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prEtapa.AutoScrollMargin = Nothing
        Me.prEtapa.AutoScrollMinSize = Nothing
        Me.prEtapa.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEtapa.BackColor = System.Drawing.Color.Transparent
        Me.prEtapa.BackgroundImage = Nothing
        Me.prEtapa.BackgroundImageLayout = Nothing
        Me.prEtapa.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEtapa.BorderStyle = Nothing
        Me.prEtapa.CausesValidation = Nothing
        Me.prEtapa.ComMascara = False
        Me.prEtapa.LabelText = "Etapa:"
        Me.prEtapa.LeftControl = 60
        Me.prEtapa.Location = New System.Drawing.Point(30, 43)
        Me.prEtapa.Mask = ""
        Me.prEtapa.MaxLenght = 50
        Me.prEtapa.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEtapa.Multiline = False
        Me.prEtapa.Name = "prEtapa"
        Me.prEtapa.NoBorderReadOnly = True
        Me.prEtapa.ReadOnly = True
        Me.prEtapa.ReadOnly_ = True
        Me.prEtapa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEtapa.SelectedText = ""
        Me.prEtapa.SelectionLength = 0
        Me.prEtapa.SelectionStart = 0
        Me.prEtapa.Size = New System.Drawing.Size(677, 20)
        Me.prEtapa.SomenteMaiusculas = False
        Me.prEtapa.TabelaAceitos = ""
        Me.prEtapa.TabelaNaoAceitos = ""
        Me.prEtapa.TabIndex = 21
        Me.prEtapa.TextValor = CType(0, Double)
        Me.prEtapa.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEtapa.UsarAceitosNaoAceitos = False
        Me.prEtapa.UseWaitCursor = Nothing
        Me.prEtapa.VlrMaxDecimais = CType(0, Short)
        Me.prEtapa.VlrMaxTamanho = CType(0, Short)
        '
        'prEvento
        '
        Me.prEvento.AccessibleRole = Nothing
        Me.prEvento.AceitaAcentos = True
        Me.prEvento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prEvento.AutoScrollMargin = Nothing
        Me.prEvento.AutoScrollMinSize = Nothing
        Me.prEvento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prEvento.BackColor = System.Drawing.Color.Transparent
        Me.prEvento.BackgroundImage = Nothing
        Me.prEvento.BackgroundImageLayout = Nothing
        Me.prEvento.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prEvento.BorderStyle = Nothing
        Me.prEvento.CausesValidation = Nothing
        Me.prEvento.ComMascara = False
        Me.prEvento.LabelText = "Evento:"
        Me.prEvento.LeftControl = 60
        Me.prEvento.Location = New System.Drawing.Point(30, 69)
        Me.prEvento.Mask = ""
        Me.prEvento.MaxLenght = 60
        Me.prEvento.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prEvento.Multiline = False
        Me.prEvento.Name = "prEvento"
        Me.prEvento.NoBorderReadOnly = True
        Me.prEvento.ReadOnly = True
        Me.prEvento.ReadOnly_ = True
        Me.prEvento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prEvento.SelectedText = ""
        Me.prEvento.SelectionLength = 0
        Me.prEvento.SelectionStart = 0
        Me.prEvento.Size = New System.Drawing.Size(677, 20)
        Me.prEvento.SomenteMaiusculas = False
        Me.prEvento.TabelaAceitos = ""
        Me.prEvento.TabelaNaoAceitos = ""
        Me.prEvento.TabIndex = 22
        Me.prEvento.TextValor = CType(0, Double)
        Me.prEvento.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prEvento.UsarAceitosNaoAceitos = False
        Me.prEvento.UseWaitCursor = Nothing
        Me.prEvento.VlrMaxDecimais = CType(0, Short)
        Me.prEvento.VlrMaxTamanho = CType(0, Short)
        '
        'prTpProcPenalidade
        '
        Me.prTpProcPenalidade.AccessibleRole = Nothing
        Me.prTpProcPenalidade.AceitaAcentos = True
        Me.prTpProcPenalidade.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prTpProcPenalidade.AutoScrollMargin = Nothing
        Me.prTpProcPenalidade.AutoScrollMinSize = Nothing
        Me.prTpProcPenalidade.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTpProcPenalidade.BackColor = System.Drawing.Color.Transparent
        Me.prTpProcPenalidade.BackgroundImage = Nothing
        Me.prTpProcPenalidade.BackgroundImageLayout = Nothing
        Me.prTpProcPenalidade.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpProcPenalidade.BorderStyle = Nothing
        Me.prTpProcPenalidade.CausesValidation = Nothing
        Me.prTpProcPenalidade.ComMascara = False
        Me.prTpProcPenalidade.LabelText = "Tipo Processo Penalidade:"
        Me.prTpProcPenalidade.LeftControl = 140
        Me.prTpProcPenalidade.Location = New System.Drawing.Point(30, 17)
        Me.prTpProcPenalidade.Mask = ""
        Me.prTpProcPenalidade.MaxLenght = 60
        Me.prTpProcPenalidade.MinimumSize = New System.Drawing.Size(100, 20)
        Me.prTpProcPenalidade.Multiline = False
        Me.prTpProcPenalidade.Name = "prTpProcPenalidade"
        Me.prTpProcPenalidade.NoBorderReadOnly = True
        Me.prTpProcPenalidade.ReadOnly = True
        Me.prTpProcPenalidade.ReadOnly_ = True
        Me.prTpProcPenalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpProcPenalidade.SelectedText = ""
        Me.prTpProcPenalidade.SelectionLength = 0
        Me.prTpProcPenalidade.SelectionStart = 0
        Me.prTpProcPenalidade.Size = New System.Drawing.Size(677, 20)
        Me.prTpProcPenalidade.SomenteMaiusculas = False
        Me.prTpProcPenalidade.TabelaAceitos = ""
        Me.prTpProcPenalidade.TabelaNaoAceitos = ""
        Me.prTpProcPenalidade.TabIndex = 23
        Me.prTpProcPenalidade.TextValor = CType(0, Double)
        Me.prTpProcPenalidade.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTpProcPenalidade.UsarAceitosNaoAceitos = False
        Me.prTpProcPenalidade.UseWaitCursor = Nothing
        Me.prTpProcPenalidade.VlrMaxDecimais = CType(0, Short)
        Me.prTpProcPenalidade.VlrMaxTamanho = CType(0, Short)
        '
        'frmListaParametro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 465)
        Me.Controls.Add(Me.prTpProcPenalidade)
        Me.Controls.Add(Me.prEvento)
        Me.Controls.Add(Me.prEtapa)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(667, 314)
        Me.Name = "frmListaParametro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parâmetros"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents prEtapa As JalsaRia.prTextBox
    Friend WithEvents prEvento As JalsaRia.prTextBox
    Friend WithEvents prTpProcPenalidade As JalsaRia.prTextBox
End Class
