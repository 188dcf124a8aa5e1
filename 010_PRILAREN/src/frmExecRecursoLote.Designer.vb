<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExecRecursoLote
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExecRecursoLote))
        Me.prOK = New JalsaRia.prOkCancelarAjuda()
        Me.cboServico = New JalsaRia.prCombo()
        Me.prlRequerimentos = New JalsaRia.prLista()
        Me.gpbRequerimentos = New System.Windows.Forms.GroupBox()
        Me.btnRemover = New JalsaRia.prButton()
        Me.btnInserir = New JalsaRia.prButton()
        Me.txtNroReq = New JalsaRia.prTextBox()
        Me.prExecRecurso = New PRILAREN.ucExecRecurso()
        Me.gpbRequerimentos.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(604, 12)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(74, 80)
        Me.prOK.TabIndex = 3
        '
        'cboServico
        '
        Me.cboServico.AceitaAcentos = True
        Me.cboServico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboServico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboServico.ChaveHistorico = ""
        Me.cboServico.ColDelim = "|"
        Me.cboServico.DisplayMember = ""
        Me.cboServico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboServico.LabelText = "Serviço:"
        Me.cboServico.LeftControl = 67
        Me.cboServico.ListIndex = -1
        Me.cboServico.Location = New System.Drawing.Point(12, 12)
        Me.cboServico.MaxLength = 0
        Me.cboServico.Name = "cboServico"
        Me.cboServico.ReadOnly = False
        Me.cboServico.ReadOnly_ = False
        Me.cboServico.SelectedIndex = -1
        Me.cboServico.SelectedItem = Nothing
        Me.cboServico.SelectionLength = -1
        Me.cboServico.SelectionStart = -1
        Me.cboServico.Size = New System.Drawing.Size(335, 21)
        Me.cboServico.SomenteMaiusculas = False
        Me.cboServico.Sorted = False
        Me.cboServico.TabIndex = 0
        Me.cboServico.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cboServico.UsarHistorico = False
        Me.cboServico.Value = Nothing
        Me.cboServico.ValueCol = 1
        Me.cboServico.ValueMember = ""
        '
        'prlRequerimentos
        '
        Me.prlRequerimentos.AccessibleRole = Nothing
        Me.prlRequerimentos.AlturaCriterio = 88
        Me.prlRequerimentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prlRequerimentos.AutoScrollMargin = Nothing
        Me.prlRequerimentos.AutoScrollMinSize = Nothing
        Me.prlRequerimentos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlRequerimentos.BackgroundImage = Nothing
        Me.prlRequerimentos.BackgroundImageLayout = Nothing
        Me.prlRequerimentos.BarraCriteriosInfoMsg = Nothing
        Me.prlRequerimentos.BarraCriteriosSSTab = Nothing
        Me.prlRequerimentos.BarraStatus = False
        Me.prlRequerimentos.BorderStyle = Nothing
        Me.prlRequerimentos.BotaoDetalhesAlturaBotao = 23
        Me.prlRequerimentos.BotaoDetalhesGerarBotao = True
        Me.prlRequerimentos.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlRequerimentos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prlRequerimentos.BotaoDetalhesToolTip = "Detalhes"
        Me.prlRequerimentos.BotaoDetalhesVisible = False
        Me.prlRequerimentos.BotaoEditarAlturaBotao = 23
        Me.prlRequerimentos.BotaoEditarGerarBotao = True
        Me.prlRequerimentos.BotaoEditarTitulo = "Editar..."
        Me.prlRequerimentos.BotaoEditarTituloBotao = "Editar..."
        Me.prlRequerimentos.BotaoEditarToolTip = "Editar"
        Me.prlRequerimentos.BotaoEditarVisible = True
        Me.prlRequerimentos.BotaoExcluirAlturaBotao = 23
        Me.prlRequerimentos.BotaoExcluirGerarBotao = True
        Me.prlRequerimentos.BotaoExcluirTitulo = "Excluir"
        Me.prlRequerimentos.BotaoExcluirTituloBotao = "Excluir"
        Me.prlRequerimentos.BotaoExcluirToolTip = "Excluir"
        Me.prlRequerimentos.BotaoExcluirVisible = True
        Me.prlRequerimentos.BotaoImprimirEnable = False
        Me.prlRequerimentos.BotaoImprimirText = "Imprimir"
        Me.prlRequerimentos.BotaoImprimirVisible = False
        Me.prlRequerimentos.BotaoLimparVisible = False
        Me.prlRequerimentos.BotaoLocalizarDefault = False
        Me.prlRequerimentos.BotaoLocalizarEnable = True
        Me.prlRequerimentos.BotaoLocalizarText = "Localizar"
        Me.prlRequerimentos.BotaoLocalizarVisible = False
        Me.prlRequerimentos.BotaoMovBaixo = True
        Me.prlRequerimentos.BotaoMovCima = True
        Me.prlRequerimentos.BotaoNovoAlturaBotao = 23
        Me.prlRequerimentos.BotaoNovoGerarBotao = True
        Me.prlRequerimentos.BotaoNovoTitulo = "Novo..."
        Me.prlRequerimentos.BotaoNovoTituloBotao = "Novo..."
        Me.prlRequerimentos.BotaoNovoToolTip = "Novo"
        Me.prlRequerimentos.BotaoNovoVisible = True
        Me.prlRequerimentos.BotaoOkEnabled = True
        Me.prlRequerimentos.BotaoOkTitulo = "OK"
        Me.prlRequerimentos.BotaoRodapeEnable = True
        Me.prlRequerimentos.BotaoRodapeText = "Mais"
        Me.prlRequerimentos.BotaoRodapeVisible = False
        Me.prlRequerimentos.BotoesAlinharAoTopoDoGrid = True
        Me.prlRequerimentos.BotoesFecharAjuda = False
        Me.prlRequerimentos.BotoesLaterais = False
        Me.prlRequerimentos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.MostrarNaDireita
        Me.prlRequerimentos.CabecalhoColunasVisivel = True
        Me.prlRequerimentos.CabecalhoMultiLinha = False
        Me.prlRequerimentos.CabecalhoTituloImpressao = Nothing
        Me.prlRequerimentos.CausesValidation = Nothing
        Me.prlRequerimentos.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Requerimento"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Requerimento"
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
        ColunaED2.HeaderText = "Situação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "Situacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 80
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Processo Penalidade"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "ProcessoPenalidade"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 140
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Requerimento SDD"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "RequerimentoSDD"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 130
        Me.prlRequerimentos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.prlRequerimentos.ContadorPlural = "itens listados"
        Me.prlRequerimentos.ContadorSingular = "item listado"
        Me.prlRequerimentos.Dialogo = False
        Me.prlRequerimentos.ExecutaEventoMenuClick = True
        Me.prlRequerimentos.GridLines = True
        Me.prlRequerimentos.InfoStatus = ""
        Me.prlRequerimentos.ItemEDSelecionado = Nothing
        Me.prlRequerimentos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prlRequerimentos.LinhaColunaBaseZERO = True
        Me.prlRequerimentos.ListaDragImage = Nothing
        Me.prlRequerimentos.Location = New System.Drawing.Point(6, 45)
        Me.prlRequerimentos.MultiSelect = True
        Me.prlRequerimentos.Name = "prlRequerimentos"
        Me.prlRequerimentos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Paisagem
        Me.prlRequerimentos.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlRequerimentos.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlRequerimentos.SelecaoDesabilitada = False
        Me.prlRequerimentos.Size = New System.Drawing.Size(574, 150)
        Me.prlRequerimentos.TabIndex = 3
        Me.prlRequerimentos.TemCriterios = False
        Me.prlRequerimentos.TotalizacaoAtiva = False
        Me.prlRequerimentos.UseWaitCursor = Nothing
        '
        'gpbRequerimentos
        '
        Me.gpbRequerimentos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbRequerimentos.Controls.Add(Me.prlRequerimentos)
        Me.gpbRequerimentos.Controls.Add(Me.btnRemover)
        Me.gpbRequerimentos.Controls.Add(Me.btnInserir)
        Me.gpbRequerimentos.Controls.Add(Me.txtNroReq)
        Me.gpbRequerimentos.Location = New System.Drawing.Point(12, 319)
        Me.gpbRequerimentos.Name = "gpbRequerimentos"
        Me.gpbRequerimentos.Size = New System.Drawing.Size(586, 205)
        Me.gpbRequerimentos.TabIndex = 2
        Me.gpbRequerimentos.TabStop = False
        Me.gpbRequerimentos.Text = "Requerimentos:"
        '
        'btnRemover
        '
        Me.btnRemover.Enabled = False
        Me.btnRemover.Location = New System.Drawing.Point(274, 17)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(77, 22)
        Me.btnRemover.TabIndex = 2
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.UseVisualStyleBackColor = True
        '
        'btnInserir
        '
        Me.btnInserir.Location = New System.Drawing.Point(191, 17)
        Me.btnInserir.Name = "btnInserir"
        Me.btnInserir.Size = New System.Drawing.Size(77, 22)
        Me.btnInserir.TabIndex = 1
        Me.btnInserir.Text = "Inserir"
        Me.btnInserir.UseVisualStyleBackColor = True
        '
        'txtNroReq
        '
        Me.txtNroReq.AccessibleRole = Nothing
        Me.txtNroReq.AceitaAcentos = False
        Me.txtNroReq.AutoCompleteMask = False
        Me.txtNroReq.AutoScrollMargin = Nothing
        Me.txtNroReq.AutoScrollMinSize = Nothing
        Me.txtNroReq.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNroReq.BackColor = System.Drawing.Color.Transparent
        Me.txtNroReq.BackgroundImage = Nothing
        Me.txtNroReq.BackgroundImageLayout = Nothing
        Me.txtNroReq.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNroReq.BorderStyle = Nothing
        Me.txtNroReq.CausesValidation = Nothing
        Me.txtNroReq.ComMascara = False
        Me.txtNroReq.LabelText = "Número:"
        Me.txtNroReq.LeftControl = 50
        Me.txtNroReq.LimpaQuandoZero = True
        Me.txtNroReq.Location = New System.Drawing.Point(18, 19)
        Me.txtNroReq.Mask = ""
        Me.txtNroReq.MaxLenght = 12
        Me.txtNroReq.MaxLength = 12
        Me.txtNroReq.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNroReq.Multiline = False
        Me.txtNroReq.Name = "txtNroReq"
        Me.txtNroReq.NoBorderReadOnly = False
        Me.txtNroReq.ReadOnly = False
        Me.txtNroReq.ReadOnly_ = False
        Me.txtNroReq.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNroReq.SelectedText = ""
        Me.txtNroReq.SelectionLength = 0
        Me.txtNroReq.SelectionStart = 0
        Me.txtNroReq.Size = New System.Drawing.Size(167, 20)
        Me.txtNroReq.SomenteMaiusculas = False
        Me.txtNroReq.TabelaAceitos = ""
        Me.txtNroReq.TabelaNaoAceitos = ""
        Me.txtNroReq.TabIndex = 0
        Me.txtNroReq.TextValor = 0.0R
        Me.txtNroReq.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNroReq.UsarAceitosNaoAceitos = False
        Me.txtNroReq.UseWaitCursor = Nothing
        Me.txtNroReq.VlrMaxDecimais = CType(0, Short)
        Me.txtNroReq.VlrMaxTamanho = CType(0, Short)
        '
        'prExecRecurso
        '
        Me.prExecRecurso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prExecRecurso.CodigoServico = 0
        Me.prExecRecurso.EhDefesa = False
        Me.prExecRecurso.Location = New System.Drawing.Point(12, 39)
        Me.prExecRecurso.Name = "prExecRecurso"
        Me.prExecRecurso.Size = New System.Drawing.Size(586, 274)
        Me.prExecRecurso.TabIndex = 1
        '
        'frmExecRecursoLote
        '
        Me.AcceptButton = Me.btnInserir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 533)
        Me.Controls.Add(Me.gpbRequerimentos)
        Me.Controls.Add(Me.cboServico)
        Me.Controls.Add(Me.prExecRecurso)
        Me.Controls.Add(Me.prOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(708, 568)
        Me.Name = "frmExecRecursoLote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Execução em Recurso em Lote"
        Me.gpbRequerimentos.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prExecRecurso As ucExecRecurso
    Friend WithEvents prOK As JalsaRia.prOkCancelarAjuda
    Friend WithEvents cboServico As JalsaRia.prCombo
    Friend WithEvents prlRequerimentos As JalsaRia.prLista
    Friend WithEvents gpbRequerimentos As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemover As JalsaRia.prButton
    Friend WithEvents btnInserir As JalsaRia.prButton
    Friend WithEvents txtNroReq As JalsaRia.prTextBox
End Class
