<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaOrgaoOficial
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaOrgaoOficial))
        Me.PrLista = New JalsaRia.prLista()
        Me.txtDescricao = New JalsaRia.prTextBox()
        Me.chkInativos = New System.Windows.Forms.CheckBox()
        Me.prTipoOrgao = New JalsaRia.prCombo()
        Me.PrLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrLista
        '
        Me.PrLista.AccessibleRole = Nothing
        Me.PrLista.AlturaCriterio = 88
        Me.PrLista.AutoScrollMargin = Nothing
        Me.PrLista.AutoScrollMinSize = Nothing
        Me.PrLista.AutoSize = True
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
        Me.PrLista.BotaoNovoTitulo = "Nova..."
        Me.PrLista.BotaoNovoTituloBotao = "Nova..."
        Me.PrLista.BotaoNovoToolTip = "Nova"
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
        Me.PrLista.CabecalhoColunasVisivel = True
        Me.PrLista.CabecalhoMultiLinha = False
        Me.PrLista.CabecalhoTituloImpressao = Nothing
        Me.PrLista.CausesValidation = Nothing
        Me.PrLista.CheckBoxes = False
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
        ColunaED1.DataPropertyName = "tipoOrgaoOficialED.descricao"
        ColunaED1.HeaderText = "Tipo Órgão"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "tipoOrgao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 85
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "descricao"
        ColunaED2.HeaderText = "Descrição"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "descricao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 80
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "indAtivo"
        ColunaED3.HeaderText = "Situação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "situacao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = "S=Ativa|N=Inativa"
        ColunaED3.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 74
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ColunaED4.HeaderText = "Última Alteração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Coluna2"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED4.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        ColunaED5.HeaderText = "Operador"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "operador"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 76
        Me.PrLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.PrLista.ContadorPlural = "itens listados"
        Me.PrLista.ContadorSingular = "item listado"
        Me.PrLista.Controls.Add(Me.txtDescricao)
        Me.PrLista.Controls.Add(Me.chkInativos)
        Me.PrLista.Controls.Add(Me.prTipoOrgao)
        Me.PrLista.Dialogo = False
        Me.PrLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista.ExecutaEventoMenuClick = True
        Me.PrLista.GridLines = True
        Me.PrLista.InfoStatus = ""
        Me.PrLista.ItemEDSelecionado = Nothing
        Me.PrLista.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.PrLista.LinhaColunaBaseZERO = True
        Me.PrLista.ListaDragImage = Nothing
        Me.PrLista.Location = New System.Drawing.Point(0, 0)
        Me.PrLista.MultiSelect = True
        Me.PrLista.Name = "PrLista"
        Me.PrLista.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.PrLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista.SelecaoDesabilitada = False
        Me.PrLista.Size = New System.Drawing.Size(815, 489)
        Me.PrLista.TabIndex = 3
        Me.PrLista.TemCriterios = True
        Me.PrLista.TotalizacaoAtiva = False
        Me.PrLista.UseWaitCursor = Nothing
        '
        'txtDescricao
        '
        Me.txtDescricao.AccessibleRole = Nothing
        Me.txtDescricao.AceitaAcentos = False
        Me.txtDescricao.AutoCompleteMask = False
        Me.txtDescricao.AutoScrollMargin = Nothing
        Me.txtDescricao.AutoScrollMinSize = Nothing
        Me.txtDescricao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescricao.BackColor = System.Drawing.Color.Transparent
        Me.txtDescricao.BackgroundImage = Nothing
        Me.txtDescricao.BackgroundImageLayout = Nothing
        Me.txtDescricao.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.BorderStyle = Nothing
        Me.txtDescricao.CausesValidation = Nothing
        Me.txtDescricao.ComMascara = False
        Me.txtDescricao.LabelText = "Descrição: "
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.LimpaQuandoZero = True
        Me.txtDescricao.Location = New System.Drawing.Point(12, 36)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLenght = 50
        Me.txtDescricao.MaxLength = 50
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(100, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ReadOnly_ = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelectedText = ""
        Me.txtDescricao.SelectionLength = 0
        Me.txtDescricao.SelectionStart = 0
        Me.txtDescricao.Size = New System.Drawing.Size(393, 20)
        Me.txtDescricao.SomenteMaiusculas = False
        Me.txtDescricao.TabelaAceitos = ""
        Me.txtDescricao.TabelaNaoAceitos = ""
        Me.txtDescricao.TabIndex = 46
        Me.txtDescricao.TextValor = CType(0, Double)
        Me.txtDescricao.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.txtDescricao.UsarAceitosNaoAceitos = False
        Me.txtDescricao.UseWaitCursor = Nothing
        Me.txtDescricao.VlrMaxDecimais = CType(0, Short)
        Me.txtDescricao.VlrMaxTamanho = CType(0, Short)
        '
        'chkInativos
        '
        Me.chkInativos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInativos.AutoSize = True
        Me.chkInativos.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkInativos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInativos.Location = New System.Drawing.Point(712, 224)
        Me.chkInativos.Name = "chkInativos"
        Me.chkInativos.Size = New System.Drawing.Size(91, 31)
        Me.chkInativos.TabIndex = 44
        Me.chkInativos.Text = "Listar Inativos"
        Me.chkInativos.UseVisualStyleBackColor = True
        '
        'prTipoOrgao
        '
        Me.prTipoOrgao.AceitaAcentos = True
        Me.prTipoOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoOrgao.ChaveHistorico = ""
        Me.prTipoOrgao.ColDelim = "|"
        Me.prTipoOrgao.DisplayMember = ""
        Me.prTipoOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prTipoOrgao.LabelText = "Tipo Órgão: "
        Me.prTipoOrgao.LeftControl = 80
        Me.prTipoOrgao.ListIndex = -1
        Me.prTipoOrgao.Location = New System.Drawing.Point(12, 12)
        Me.prTipoOrgao.MaxLength = 0
        Me.prTipoOrgao.Name = "prTipoOrgao"
        Me.prTipoOrgao.ReadOnly = False
        Me.prTipoOrgao.ReadOnly_ = False
        Me.prTipoOrgao.SelectedIndex = -1
        Me.prTipoOrgao.SelectedItem = Nothing
        Me.prTipoOrgao.SelectionLength = -1
        Me.prTipoOrgao.SelectionStart = -1
        Me.prTipoOrgao.Size = New System.Drawing.Size(304, 18)
        Me.prTipoOrgao.SomenteMaiusculas = False
        Me.prTipoOrgao.Sorted = False
        Me.prTipoOrgao.TabIndex = 45
        Me.prTipoOrgao.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.prTipoOrgao.UsarHistorico = False
        Me.prTipoOrgao.Value = Nothing
        Me.prTipoOrgao.ValueCol = 0
        Me.prTipoOrgao.ValueMember = ""
        '
        'frmListaOrgaoOficial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(815, 489)
        Me.Controls.Add(Me.PrLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(643, 376)
        Me.Name = "frmListaOrgaoOficial"
        Me.Text = "Órgão Oficial"
        Me.PrLista.ResumeLayout(False)
        Me.PrLista.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrLista As JalsaRia.prLista
    Friend WithEvents chkInativos As System.Windows.Forms.CheckBox
    Friend WithEvents prTipoOrgao As JalsaRia.prCombo
    Friend WithEvents txtDescricao As JalsaRia.prTextBox
End Class
