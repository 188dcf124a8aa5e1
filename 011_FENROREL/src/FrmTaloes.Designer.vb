<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTaloes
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTaloes))
        Me.dtgLista = New JalsaRia.prLista
        Me.prSituacao = New JalsaRia.prCombo
        Me.prCriterio = New JalsaRia.prCombo
        Me.txtCliente = New JalsaRia.prTextBox
        Me.fraEquipto = New System.Windows.Forms.Panel
        Me.prEquipto = New PrLocalizaEquipto
        Me.fraSerie = New System.Windows.Forms.Panel
        Me.prSerieFim = New JalsaRia.prTextBox
        Me.prSerieIni = New JalsaRia.prTextBox
        Me.dtgLista.SuspendLayout()
        Me.fraEquipto.SuspendLayout()
        Me.fraSerie.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgLista
        '
        Me.dtgLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgLista.AlturaCriterio = 150
        Me.dtgLista.TemCriterios = True
        Me.dtgLista.BarraCriteriosInfoMsg = ""
        Me.dtgLista.BarraCriteriosSSTab = Nothing
        Me.dtgLista.BotaoDetalhesAlturaBotao = 23
        Me.dtgLista.BotaoDetalhesGerarBotao = True
        Me.dtgLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgLista.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgLista.BotaoDetalhesVisible = True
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
        Me.dtgLista.BotaoLocalizarDefault = True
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
        Me.dtgLista.BotaoRodapeVisible = True
        Me.dtgLista.BotoesAlinharAoTopoDoGrid = True
        Me.dtgLista.BotoesFecharAjuda = True
        Me.dtgLista.BotoesLaterais = True
        Me.dtgLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgLista.CabecalhoMultiLinha = False
        Me.dtgLista.CheckBoxes = False
        Me.dtgLista.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "prefixo"
        ColunaED1.HeaderText = "Prefixo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "prefixo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 80
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nroSerieIni"
        ColunaED2.HeaderText = "Série Inicial"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nroSerieIni"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "nroSerieFim"
        ColunaED3.HeaderText = "Série Final"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "nroSerieFim"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "indSituacao"
        ColunaED4.HeaderText = "Situação"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "indSituacao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = "1=Não Utilizado|2=Em Uso|3=Utilizado"
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 120
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "nroIntEquip"
        ColunaED5.HeaderText = "Equipamento"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "nroIntEquip"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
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
        ColunaED6.DataPropertyName = "NroIntTalao"
        ColunaED6.HeaderText = "NroIntTalao"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "NroIntTalao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = False
        ColunaED6.Width = 100
        Me.dtgLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.dtgLista.ContadorPlural = "itens listados"
        Me.dtgLista.ContadorSingular = "item listado"
        Me.dtgLista.Controls.Add(Me.prSituacao)
        Me.dtgLista.Controls.Add(Me.prCriterio)
        Me.dtgLista.Controls.Add(Me.txtCliente)
        Me.dtgLista.Controls.Add(Me.fraEquipto)
        Me.dtgLista.Controls.Add(Me.fraSerie)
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
        Me.dtgLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.dtgLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgLista.Size = New System.Drawing.Size(657, 439)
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
        Me.prSituacao.LeftControl = 110
        Me.prSituacao.Location = New System.Drawing.Point(12, 65)
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.ChaveHistorico = ""
        Me.prSituacao.ReadOnly = False
        Me.prSituacao.Size = New System.Drawing.Size(332, 21)
        Me.prSituacao.SomenteMaiusculas = False
        Me.prSituacao.Sorted = False
        Me.prSituacao.TabIndex = 1170
        Me.prSituacao.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prSituacao.UsarHistorico = False
        Me.prSituacao.ValueCol = 1
        Me.prSituacao.ValueMember = ""
        '
        'prCriterio
        '
        Me.prCriterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCriterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCriterio.ColDelim = "|"
        Me.prCriterio.DisplayMember = ""
        Me.prCriterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCriterio.LabelText = "Critério:"
        Me.prCriterio.LeftControl = 110
        Me.prCriterio.Location = New System.Drawing.Point(12, 38)
        Me.prCriterio.MaxLength = 0
        Me.prCriterio.Name = "prCriterio"
        Me.prCriterio.ChaveHistorico = ""
        Me.prCriterio.ReadOnly = False
        Me.prCriterio.Size = New System.Drawing.Size(332, 21)
        Me.prCriterio.SomenteMaiusculas = False
        Me.prCriterio.Sorted = False
        Me.prCriterio.TabIndex = 1169
        Me.prCriterio.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.prCriterio.UsarHistorico = False
        Me.prCriterio.ValueCol = 1
        Me.prCriterio.ValueMember = ""
        '
        'txtCliente
        '
        Me.txtCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.TabelaAceitos = ""
        Me.txtCliente.TabelaNaoAceitos = ""
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 110
        Me.txtCliente.Location = New System.Drawing.Point(12, 12)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.Size = New System.Drawing.Size(221, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.UsarAceitosNaoAceitos = False
        Me.txtCliente.TabIndex = 1159
        Me.txtCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'fraEquipto
        '
        Me.fraEquipto.Controls.Add(Me.prEquipto)
        Me.fraEquipto.Location = New System.Drawing.Point(12, 92)
        Me.fraEquipto.Name = "fraEquipto"
        Me.fraEquipto.Size = New System.Drawing.Size(493, 59)
        Me.fraEquipto.TabIndex = 1172
        '
        'prEquipto
        '
        Me.prEquipto.Cliente = Nothing
        Me.prEquipto.Codigo = 0
        Me.prEquipto.Descricao = Nothing
        Me.prEquipto.LabelText = "Cód. Equipto:"
        Me.prEquipto.LeftControl = 109
        Me.prEquipto.Location = New System.Drawing.Point(1, 1)
        Me.prEquipto.Name = "prEquipto"
        Me.prEquipto.ReadOnly = False
        Me.prEquipto.Size = New System.Drawing.Size(473, 22)
        Me.prEquipto.TabIndex = 0
        '
        'fraSerie
        '
        Me.fraSerie.Controls.Add(Me.prSerieFim)
        Me.fraSerie.Controls.Add(Me.prSerieIni)
        Me.fraSerie.Location = New System.Drawing.Point(12, 92)
        Me.fraSerie.Name = "fraSerie"
        Me.fraSerie.Size = New System.Drawing.Size(493, 59)
        Me.fraSerie.TabIndex = 1171
        Me.fraSerie.Visible = False
        '
        'prSerieFim
        '
        Me.prSerieFim.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieFim.TabelaAceitos = ""
        Me.prSerieFim.TabelaNaoAceitos = ""
        Me.prSerieFim.LabelText = "Série Final:"
        Me.prSerieFim.LeftControl = 109
        Me.prSerieFim.Location = New System.Drawing.Point(1, 29)
        Me.prSerieFim.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.prSerieFim.Mask = ""
        Me.prSerieFim.MaxLength = 8
        Me.prSerieFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieFim.Multiline = False
        Me.prSerieFim.Name = "prSerieFim"
        Me.prSerieFim.NoBorderReadOnly = False
        Me.prSerieFim.ReadOnly = False
        Me.prSerieFim.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieFim.Size = New System.Drawing.Size(221, 20)
        Me.prSerieFim.SomenteMaiusculas = True
        Me.prSerieFim.UsarAceitosNaoAceitos = False
        Me.prSerieFim.TabIndex = 1161
        Me.prSerieFim.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prSerieIni
        '
        Me.prSerieIni.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSerieIni.TabelaAceitos = ""
        Me.prSerieIni.TabelaNaoAceitos = ""
        Me.prSerieIni.LabelText = "Série Inicial:"
        Me.prSerieIni.LeftControl = 109
        Me.prSerieIni.Location = New System.Drawing.Point(1, 3)
        Me.prSerieIni.Margin = New System.Windows.Forms.Padding(1, 1, 3, 3)
        Me.prSerieIni.Mask = ""
        Me.prSerieIni.MaxLength = 8
        Me.prSerieIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSerieIni.Multiline = False
        Me.prSerieIni.Name = "prSerieIni"
        Me.prSerieIni.NoBorderReadOnly = False
        Me.prSerieIni.ReadOnly = False
        Me.prSerieIni.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSerieIni.Size = New System.Drawing.Size(221, 20)
        Me.prSerieIni.SomenteMaiusculas = True
        Me.prSerieIni.UsarAceitosNaoAceitos = False
        Me.prSerieIni.TabIndex = 1160
        Me.prSerieIni.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'FrmTaloes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 439)
        Me.Controls.Add(Me.dtgLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(633, 339)
        Me.Name = "FrmTaloes"
        Me.Text = "Talões"
        Me.dtgLista.ResumeLayout(False)
        Me.dtgLista.PerformLayout()
        Me.fraEquipto.ResumeLayout(False)
        Me.fraSerie.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgLista As JalsaRia.prLista
    Protected Friend WithEvents txtCliente As JalsaRia.prTextBox
    Friend WithEvents prCriterio As JalsaRia.prCombo
    Friend WithEvents prSituacao As JalsaRia.prCombo
    Friend WithEvents fraSerie As System.Windows.Forms.Panel
    Protected Friend WithEvents prSerieFim As JalsaRia.prTextBox
    Protected Friend WithEvents prSerieIni As JalsaRia.prTextBox
    Friend WithEvents fraEquipto As System.Windows.Forms.Panel
    Friend WithEvents prEquipto As PrLocalizaEquipto
End Class
