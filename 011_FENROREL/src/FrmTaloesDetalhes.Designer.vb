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
        Dim dtgLista_mnuPRLObjDetalhesTEM As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim dtgLista_mnuPRLObjDetalhesSIT As PRInfraStr.Controls.Listas.ItemMenu = New PRInfraStr.Controls.Listas.ItemMenu()
        Dim ColunaED1 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED2 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED3 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED4 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim ColunaED5 As PRInfraStr.Controls.Listas.ColunaED = New PRInfraStr.Controls.Listas.ColunaED()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTaloesDetalhes))
        Me.dtgLista = New PRInfraStr.Controls.Listas.prDataGrid()
        Me.prSituacao = New PRInfraStr.Controls.Gerais.prCombo()
        Me.prSerieFim = New PRInfraStr.Controls.Gerais.prMask()
        Me.prSerieIni = New PRInfraStr.Controls.Gerais.prMask()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtgLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgLista
        '
        Me.dtgLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgLista.BarraCriteriosAltura = 80
        Me.dtgLista.BarraCriteriosAtiva = True
        Me.dtgLista.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.dtgLista.BotaoEliminar = False
        Me.dtgLista.BotaoExcluirAlturaBotao = 23
        Me.dtgLista.BotaoExcluirGerarBotao = True
        Me.dtgLista.BotaoExcluirTitulo = "Excluir"
        Me.dtgLista.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgLista.BotaoExcluirToolTip = "Excluir"
        Me.dtgLista.BotaoExcluirVisible = False
        Me.dtgLista.BotaoImprimirEnabled = False
        Me.dtgLista.BotaoImprimirText = "Imprimir"
        Me.dtgLista.BotaoImprimirVisible = True
        Me.dtgLista.BotaoLimparVisible = False
        Me.dtgLista.BotaoLocalizarDefault = False
        Me.dtgLista.BotaoLocalizarEnabled = True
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
        Me.dtgLista.BotaoRecolherVisible = False
        Me.dtgLista.BotaoRodapeEnabled = True
        Me.dtgLista.BotaoRodapeText = "Mais"
        Me.dtgLista.BotaoRodapeVisible = False
        Me.dtgLista.BotoesAlinharAoTopoDoGrid = True
        Me.dtgLista.BotoesFecharAjuda = True
        Me.dtgLista.BotoesLaterais = True
        Me.dtgLista.BotoesMovimentoItens = CType(0, PRInfraStr.Controls.Listas.prDataGrid.OpcoesBotoesMovimento)
        Me.dtgLista.CabecalhoMultiLinha = False
        Me.dtgLista.CancelaImpressao = False
        Me.dtgLista.CheckBoxes = False
        dtgLista_mnuPRLObjDetalhesTEM.AlturaBotao = 36
        dtgLista_mnuPRLObjDetalhesTEM.BeginGroup = False
        dtgLista_mnuPRLObjDetalhesTEM.Checked = False
        dtgLista_mnuPRLObjDetalhesTEM.DefaultDblClick = False
        dtgLista_mnuPRLObjDetalhesTEM.DisponivelEmReadOnly = True
        dtgLista_mnuPRLObjDetalhesTEM.Enabled = True
        dtgLista_mnuPRLObjDetalhesTEM.GerarBotao = True
        dtgLista_mnuPRLObjDetalhesTEM.Icone = Nothing
        dtgLista_mnuPRLObjDetalhesTEM.ItemMenuPai = ""
        dtgLista_mnuPRLObjDetalhesTEM.Name = "mnuPRLObjDetalhesTEM"
        dtgLista_mnuPRLObjDetalhesTEM.Nome = "mnuPRLObjDetalhesTEM"
        dtgLista_mnuPRLObjDetalhesTEM.PossuiPermissao = True
        dtgLista_mnuPRLObjDetalhesTEM.Titulo = "Detalhes Talonário"
        dtgLista_mnuPRLObjDetalhesTEM.TituloBotao = "Detalhes<br>Talonário"
        dtgLista_mnuPRLObjDetalhesTEM.ToolTip = ""
        dtgLista_mnuPRLObjDetalhesTEM.TransacoesAssociadas = ""
        dtgLista_mnuPRLObjDetalhesTEM.Visible = True
        dtgLista_mnuPRLObjDetalhesSIT.AlturaBotao = 36
        dtgLista_mnuPRLObjDetalhesSIT.BeginGroup = False
        dtgLista_mnuPRLObjDetalhesSIT.Checked = False
        dtgLista_mnuPRLObjDetalhesSIT.DefaultDblClick = False
        dtgLista_mnuPRLObjDetalhesSIT.DisponivelEmReadOnly = True
        dtgLista_mnuPRLObjDetalhesSIT.Enabled = True
        dtgLista_mnuPRLObjDetalhesSIT.GerarBotao = True
        dtgLista_mnuPRLObjDetalhesSIT.Icone = Nothing
        dtgLista_mnuPRLObjDetalhesSIT.ItemMenuPai = ""
        dtgLista_mnuPRLObjDetalhesSIT.Name = "mnuPRLObjDetalhesSIT"
        dtgLista_mnuPRLObjDetalhesSIT.Nome = "mnuPRLObjDetalhesSIT"
        dtgLista_mnuPRLObjDetalhesSIT.PossuiPermissao = True
        dtgLista_mnuPRLObjDetalhesSIT.Titulo = "Detalhes AIT"
        dtgLista_mnuPRLObjDetalhesSIT.TituloBotao = "Detalhes<br>AIT"
        dtgLista_mnuPRLObjDetalhesSIT.ToolTip = ""
        dtgLista_mnuPRLObjDetalhesSIT.TransacoesAssociadas = ""
        dtgLista_mnuPRLObjDetalhesSIT.Visible = True
        Me.dtgLista.ColecaoMenusPersonalizados.AddRange(New PRInfraStr.Controls.Listas.ItemMenu() {dtgLista_mnuPRLObjDetalhesTEM, dtgLista_mnuPRLObjDetalhesSIT})
        Me.dtgLista.ColumnHeadersVisible = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "nsuAinfr"
        ColunaED1.HeaderText = "Série"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.MontaCelulaPorEvento = False
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "nsuAinfr"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED1.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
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
        ColunaED2.MontaCelulaPorEvento = False
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "indSituacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "1=Gerado|2=Distribuído|3=Lavrado|4=Incluído|5=Anulado|9=Cancelado"
        ColunaED2.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED2.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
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
        ColunaED3.MontaCelulaPorEvento = False
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthInfracao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Data_hora
        ColunaED3.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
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
        ColunaED4.MontaCelulaPorEvento = False
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nroIntAuto"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED4.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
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
        ColunaED5.MontaCelulaPorEvento = False
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "codOat"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = PRInfraStr.Controls.Listas.BaseColunaED.enTypeTag.Nenhum
        ColunaED5.Type = PRInfraStr.Controls.Listas.BaseColunaED.enTypeColunm.Texto
        ColunaED5.Visible = False
        ColunaED5.Width = 100
        Me.dtgLista.Colunas.AddRange(New PRInfraStr.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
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
        Me.dtgLista.LaguraBotoesLaterais = PRInfraStr.Controls.Listas.enLarguraBotoesLaterais.Largura75
        Me.dtgLista.LinhaColunaBaseZERO = True
        Me.dtgLista.ListaDragImage = Nothing
        Me.dtgLista.Location = New System.Drawing.Point(0, 0)
        Me.dtgLista.MargemLateralExterna = 7
        Me.dtgLista.MargemVerticalExterna = 3
        Me.dtgLista.MultiSelect = True
        Me.dtgLista.Name = "dtgLista"
        Me.dtgLista.NaoSelecionar = False
        Me.dtgLista.NiveisTreeView = ""
        Me.dtgLista.OrientacaoImpressao = PRInfraStr.Util.Relatorios.OrientacaoImpressao.Retrato
        Me.dtgLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirOrdenacaoPorColuna = True
        Me.dtgLista.PodeCopiar = True
        Me.dtgLista.ReadOnly = False
        Me.dtgLista.Size = New System.Drawing.Size(720, 313)
        Me.dtgLista.SmallIcons = Nothing
        Me.dtgLista.StatusBarVisible = True
        Me.dtgLista.TabIndex = 0
        Me.dtgLista.TipoDeVisualizacaoSelecionado = PRInfraStr.Controls.Listas.prDataGrid.OpcoesVisualizacao.Detalhes
        Me.dtgLista.TituloItemTreeView = ""
        Me.dtgLista.ToolTipText = ""
        Me.dtgLista.TotalizacaoAtiva = False
        Me.dtgLista.VisualizacaoListaArvore = False
        '
        'prSituacao
        '
        Me.prSituacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prSituacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prSituacao.ColDelim = "|"
        Me.prSituacao.DisplayMember = ""
        Me.prSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 80
        Me.prSituacao.Location = New System.Drawing.Point(12, 24)
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NomeChaveHistorico = ""
        Me.prSituacao.ReadOnly = False
        Me.prSituacao.Size = New System.Drawing.Size(332, 21)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.Sorted = False
        Me.prSituacao.TabIndex = 1172
        Me.prSituacao.Tipo = PRInfraStr.Controls.TipoDigitacao.Letras_e_Numeros
        Me.prSituacao.ToolTipText = ""
        Me.prSituacao.UsarHistorico = False
        Me.prSituacao.ValueCol = 1
        Me.prSituacao.ValueMember = ""
        '
        'prSerieFim
        '
        Me.prSerieFim.AcceptsReturn = False
        Me.prSerieFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieFim.CaracteresAceitos = ""
        Me.prSerieFim.CaracteresNaoAceitos = ""
        Me.prSerieFim.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prSerieFim.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSerieFim.LabelText = ""
        Me.prSerieFim.LeftControl = 0
        Me.prSerieFim.Location = New System.Drawing.Point(249, 51)
        Me.prSerieFim.Mask = ""
        Me.prSerieFim.MaxLength = 0
        Me.prSerieFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieFim.Multiline = False
        Me.prSerieFim.Name = "prSerieFim"
        Me.prSerieFim.NoBorderReadOnly = False
        Me.prSerieFim.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prSerieFim.ReadOnly = True
        Me.prSerieFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieFim.SelTextNoFoco = False
        Me.prSerieFim.Size = New System.Drawing.Size(95, 20)
        Me.prSerieFim.SomenteMaiusculas = True
        Me.prSerieFim.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.SQL
        Me.prSerieFim.TabIndex = 1115
        Me.prSerieFim.TabStop = False
        Me.prSerieFim.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSerieFim.TextMask = ""
        Me.prSerieFim.Tipo = PRInfraStr.Controls.TipoDigitacao.Letras_e_Numeros
        Me.prSerieFim.ToolTipText = ""
        '
        'prSerieIni
        '
        Me.prSerieIni.AcceptsReturn = False
        Me.prSerieIni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieIni.CaracteresAceitos = ""
        Me.prSerieIni.CaracteresNaoAceitos = ""
        Me.prSerieIni.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prSerieIni.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSerieIni.LabelText = "Série:"
        Me.prSerieIni.LeftControl = 80
        Me.prSerieIni.Location = New System.Drawing.Point(12, 51)
        Me.prSerieIni.Mask = ""
        Me.prSerieIni.MaxLength = 0
        Me.prSerieIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieIni.Multiline = False
        Me.prSerieIni.Name = "prSerieIni"
        Me.prSerieIni.NoBorderReadOnly = False
        Me.prSerieIni.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prSerieIni.ReadOnly = True
        Me.prSerieIni.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieIni.SelTextNoFoco = False
        Me.prSerieIni.Size = New System.Drawing.Size(175, 20)
        Me.prSerieIni.SomenteMaiusculas = True
        Me.prSerieIni.TabelaCaracteres = PRInfraStr.Controls.prBaseText.UsoTabelaCaracteres.SQL
        Me.prSerieIni.TabIndex = 1114
        Me.prSerieIni.TabStop = False
        Me.prSerieIni.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSerieIni.TextMask = ""
        Me.prSerieIni.Tipo = PRInfraStr.Controls.TipoDigitacao.Letras_e_Numeros
        Me.prSerieIni.ToolTipText = ""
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
    Friend WithEvents dtgLista As PRInfraStr.Controls.Listas.prDataGrid
    Friend WithEvents prSerieFim As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prSerieIni As PRInfraStr.Controls.Gerais.prMask
    Friend WithEvents prSituacao As PRInfraStr.Controls.Gerais.prCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region

End Class
