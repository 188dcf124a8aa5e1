<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTaloesDetalhes
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim dtgLista_mnuPRLObjDetalhesTEM As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim dtgLista_mnuPRLObjDetalhesSIT As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTaloesDetalhes))
        Me.dtgLista = New JalsaRia.prLista()
        Me.prSituacao = New JalsaRia.prCombo()
        Me.prSerieFim = New JalsaRia.prTextBox()
        Me.prSerieIni = New JalsaRia.prTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtgLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgLista
        '
        Me.dtgLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgLista.AlturaCriterio = 80
        Me.dtgLista.TemCriterios = True
        Me.dtgLista.BarraCriteriosInfoMsg = ""
        Me.dtgLista.BarraCriteriosSSTab = Nothing
        Me.dtgLista.BotaoDetalhesAlturaBotao = 23
        Me.dtgLista.BotaoDetalhesGerarBotao = True
        Me.dtgLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgLista.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgLista.BotaoDetalhesVisible = False
        Me.dtgLista.BotaoEditarAlturaBotao = 23
        Me.dtgLista.BotaoEditarGerarBotao = True
        Me.dtgLista.BotaoEditarTitulo = "Editar..."
        Me.dtgLista.BotaoEditarTituloBotao = "Editar..."
        Me.dtgLista.BotaoEditarToolTip = "Editar"
        Me.dtgLista.BotaoEditarVisible = False
        Me.dtgLista.BotaoExcluirAlturaBotao = 23
        Me.dtgLista.BotaoExcluirGerarBotao = True
        Me.dtgLista.BotaoExcluirTitulo = "Excluir"
        Me.dtgLista.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgLista.BotaoExcluirToolTip = "Excluir"
        Me.dtgLista.BotaoExcluirVisible = False
        Me.dtgLista.BotaoImprimirEnable = False
        Me.dtgLista.BotaoImprimirText = "Imprimir"
        Me.dtgLista.BotaoImprimirVisible = True
        Me.dtgLista.BotaoLimparVisible = False
        Me.dtgLista.BotaoLocalizarDefault = False
        Me.dtgLista.BotaoLocalizarEnable = True
        Me.dtgLista.BotaoLocalizarText = "Localizar"
        Me.dtgLista.BotaoLocalizarVisible = True
        Me.dtgLista.BotaoMovBaixo = True
        Me.dtgLista.BotaoMovCima = True
        Me.dtgLista.BotaoNovoAlturaBotao = 23
        Me.dtgLista.BotaoNovoGerarBotao = True
        Me.dtgLista.BotaoNovoTitulo = "Novo..."
        Me.dtgLista.BotaoNovoTituloBotao = "Novo..."
        Me.dtgLista.BotaoNovoToolTip = "Novo"
        Me.dtgLista.BotaoNovoVisible = False
        Me.dtgLista.BotaoOkEnabled = True
        Me.dtgLista.BotaoOkTitulo = "OK"
        Me.dtgLista.BotaoRodapeEnable = True
        Me.dtgLista.BotaoRodapeText = "Mais"
        Me.dtgLista.BotaoRodapeVisible = False
        Me.dtgLista.BotoesAlinharAoTopoDoGrid = True
        Me.dtgLista.BotoesFecharAjuda = True
        Me.dtgLista.BotoesLaterais = True
        Me.dtgLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgLista.CabecalhoMultiLinha = False
        Me.dtgLista.CheckBoxes = False
        dtgLista_mnuPRLObjDetalhesTEM.AlturaBotao = 36
        dtgLista_mnuPRLObjDetalhesTEM.BeginGroup = False
        dtgLista_mnuPRLObjDetalhesTEM.Checked = False
        dtgLista_mnuPRLObjDetalhesTEM.DefaultDblClick = False
        dtgLista_mnuPRLObjDetalhesTEM.Enabled = True
        dtgLista_mnuPRLObjDetalhesTEM.GerarBotao = True
        dtgLista_mnuPRLObjDetalhesTEM.Icone = Nothing
        dtgLista_mnuPRLObjDetalhesTEM.ItemMenuPai = ""
        dtgLista_mnuPRLObjDetalhesTEM.Name = "mnuPRLObjDetalhesTEM"
        dtgLista_mnuPRLObjDetalhesTEM.Nome = "mnuPRLObjDetalhesTEM"
        dtgLista_mnuPRLObjDetalhesTEM.TemPermissao = True
        dtgLista_mnuPRLObjDetalhesTEM.Titulo = "Detalhes Talonário"
        dtgLista_mnuPRLObjDetalhesTEM.TituloBotao = "Detalhes<br>Talonário"
        dtgLista_mnuPRLObjDetalhesTEM.ToolTip = ""
        dtgLista_mnuPRLObjDetalhesTEM.TransacoesAssociadas = ""
        dtgLista_mnuPRLObjDetalhesTEM.Visible = True
        dtgLista_mnuPRLObjDetalhesSIT.AlturaBotao = 36
        dtgLista_mnuPRLObjDetalhesSIT.BeginGroup = False
        dtgLista_mnuPRLObjDetalhesSIT.Checked = False
        dtgLista_mnuPRLObjDetalhesSIT.DefaultDblClick = False
        dtgLista_mnuPRLObjDetalhesSIT.Enabled = True
        dtgLista_mnuPRLObjDetalhesSIT.GerarBotao = True
        dtgLista_mnuPRLObjDetalhesSIT.Icone = Nothing
        dtgLista_mnuPRLObjDetalhesSIT.ItemMenuPai = ""
        dtgLista_mnuPRLObjDetalhesSIT.Name = "mnuPRLObjDetalhesSIT"
        dtgLista_mnuPRLObjDetalhesSIT.Nome = "mnuPRLObjDetalhesSIT"
        dtgLista_mnuPRLObjDetalhesSIT.TemPermissao = True
        dtgLista_mnuPRLObjDetalhesSIT.Titulo = "Detalhes AIT"
        dtgLista_mnuPRLObjDetalhesSIT.TituloBotao = "Detalhes<br>AIT"
        dtgLista_mnuPRLObjDetalhesSIT.ToolTip = ""
        dtgLista_mnuPRLObjDetalhesSIT.TransacoesAssociadas = ""
        dtgLista_mnuPRLObjDetalhesSIT.Visible = True
        Me.dtgLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {dtgLista_mnuPRLObjDetalhesTEM, dtgLista_mnuPRLObjDetalhesSIT})
        Me.dtgLista.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nsuAinfr"
        ColunaED1.HeaderText = "Série"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nsuAinfr"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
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
        ColunaED2.DataPropertyName = "indSituacao"
        ColunaED2.HeaderText = "Situação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "indSituacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "1=Gerado|2=Distribuído|3=Lavrado|4=Incluído|5=Anulado|9=Cancelado"
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthInfracao"
        ColunaED3.HeaderText = "Data/Hora Infração"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthInfracao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.data_hms
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 150
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "nroIntAuto"
        ColunaED4.HeaderText = "nroIntAuto"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nroIntAuto"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = False
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "codOat"
        ColunaED5.HeaderText = "codOat"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "codOat"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = False
        ColunaED5.Width = 100
        Me.dtgLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.dtgLista.ContadorPlural = "itens listados"
        Me.dtgLista.ContadorSingular = "item listado"
        Me.dtgLista.Controls.Add(Me.prSituacao)
        Me.dtgLista.Controls.Add(Me.prSerieFim)
        Me.dtgLista.Controls.Add(Me.prSerieIni)
        Me.dtgLista.Controls.Add(Me.Label1)
        Me.dtgLista.Dialogo = False
        Me.dtgLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgLista.GridLines = False
        Me.dtgLista.InfoStatus = ""
        Me.dtgLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgLista.LinhaColunaBaseZERO = True
        Me.dtgLista.ListaDragImage = Nothing
        Me.dtgLista.Location = New System.Drawing.Point(0, 0)
        Me.dtgLista.MultiSelect = True
        Me.dtgLista.Name = "dtgLista"
        Me.dtgLista.SelecaoDesabilitada = False
        Me.dtgLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgLista.Size = New System.Drawing.Size(720, 313)
        Me.dtgLista.BarraStatus = True
        Me.dtgLista.TabIndex = 0
        Me.dtgLista.TotalizacaoAtiva = False
        '
        'prSituacao
        '
        Me.prSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prSituacao.ColDelim = "|"
        Me.prSituacao.DisplayMember = ""
        Me.prSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 80
        Me.prSituacao.Location = New System.Drawing.Point(12, 24)
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.ChaveHistorico = ""
        Me.prSituacao.ReadOnly = False
        Me.prSituacao.Size = New System.Drawing.Size(332, 21)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.Sorted = False
        Me.prSituacao.TabIndex = 1172
        Me.prSituacao.Tipo = JalsaRia.CFunGen.enTipo.AlfabeticoComNumeros
        Me.prSituacao.UsarHistorico = False
        Me.prSituacao.ValueCol = 1
        Me.prSituacao.ValueMember = ""
        '
        'prSerieFim
        '
        Me.prSerieFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieFim.TabelaAceitos = ""
        Me.prSerieFim.TabelaNaoAceitos = ""
        Me.prSerieFim.LabelText = ""
        Me.prSerieFim.LeftControl = 0
        Me.prSerieFim.Location = New System.Drawing.Point(249, 51)
        Me.prSerieFim.Mask = ""
        Me.prSerieFim.MaxLength = 0
        Me.prSerieFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieFim.Multiline = False
        Me.prSerieFim.Name = "prSerieFim"
        Me.prSerieFim.NoBorderReadOnly = False
        Me.prSerieFim.ReadOnly = True
        Me.prSerieFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieFim.Size = New System.Drawing.Size(95, 20)
        Me.prSerieFim.SomenteMaiusculas = True
        Me.prSerieFim.UsarAceitosNaoAceitos = False
        Me.prSerieFim.TabIndex = 1115
        Me.prSerieFim.TabStop = False
        Me.prSerieFim.Tipo = JalsaRia.prTextBase.enTipo.AlfabeticoComNumeros
        '
        'prSerieIni
        '
        Me.prSerieIni.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieIni.TabelaAceitos = ""
        Me.prSerieIni.TabelaNaoAceitos = ""
        Me.prSerieIni.LabelText = "Série:"
        Me.prSerieIni.LeftControl = 80
        Me.prSerieIni.Location = New System.Drawing.Point(12, 51)
        Me.prSerieIni.Mask = ""
        Me.prSerieIni.MaxLength = 0
        Me.prSerieIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieIni.Multiline = False
        Me.prSerieIni.Name = "prSerieIni"
        Me.prSerieIni.NoBorderReadOnly = False
        Me.prSerieIni.ReadOnly = True
        Me.prSerieIni.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieIni.Size = New System.Drawing.Size(175, 20)
        Me.prSerieIni.SomenteMaiusculas = True
        Me.prSerieIni.UsarAceitosNaoAceitos = False
        Me.prSerieIni.TabIndex = 1114
        Me.prSerieIni.TabStop = False
        Me.prSerieIni.Tipo = JalsaRia.prTextBase.enTipo.AlfabeticoComNumeros
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(206, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 1173
        Me.Label1.Text = "até"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmTaloesDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 313)
        Me.Controls.Add(Me.dtgLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(720, 313)
        Me.Name = "FrmTaloesDetalhes"
        Me.Text = "Detalhes do Talão"
        Me.dtgLista.ResumeLayout(False)
        Me.dtgLista.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgLista As JalsaRia.prLista
    Friend WithEvents prSerieFim As JalsaRia.prTextBox
    Friend WithEvents prSerieIni As JalsaRia.prTextBox
    Friend WithEvents prSituacao As JalsaRia.prCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region

End Class
