<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucListaCumprimentoPena
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim prControleED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim prControleED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim prControleED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim prControleED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim prControleED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.prUFCNH = New JalsaRia.prUF()
        Me.prTxtCNH = New JalsaRia.prTextBox()
        Me.prTxtNome = New JalsaRia.prTextBox()
        Me.prListaCumprimento = New JalsaRia.prLista()
        Me.SuspendLayout()
        '
        'prUFCNH
        '
        Me.prUFCNH.BackColor = System.Drawing.Color.Transparent
        Me.prUFCNH.Enabled = False
        Me.prUFCNH.LabelText = "UF:"
        Me.prUFCNH.LeftControl = 25
        Me.prUFCNH.Location = New System.Drawing.Point(286, 52)
        Me.prUFCNH.MaximumSize = New System.Drawing.Size(0, 21)
        Me.prUFCNH.MinimumSize = New System.Drawing.Size(80, 21)
        Me.prUFCNH.MostrarUfEstrangeira = False
        Me.prUFCNH.MostrarUFsRENAINF = False
        Me.prUFCNH.Name = "prUFCNH"
        Me.prUFCNH.ReadOnly = True
        Me.prUFCNH.ReadOnly_ = True
        Me.prUFCNH.Size = New System.Drawing.Size(80, 21)
        Me.prUFCNH.TabIndex = 7
        Me.prUFCNH.Value = ""
        '
        'prTxtCNH
        '
        Me.prTxtCNH.AccessibleRole = Nothing
        Me.prTxtCNH.AceitaAcentos = False
        Me.prTxtCNH.AutoScrollMargin = Nothing
        Me.prTxtCNH.AutoScrollMinSize = Nothing
        Me.prTxtCNH.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtCNH.BackColor = System.Drawing.Color.Transparent
        Me.prTxtCNH.BackgroundImage = Nothing
        Me.prTxtCNH.BackgroundImageLayout = Nothing
        Me.prTxtCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtCNH.BorderStyle = Nothing
        Me.prTxtCNH.CausesValidation = Nothing
        Me.prTxtCNH.ComMascara = False
        Me.prTxtCNH.LabelText = "CNH:"
        Me.prTxtCNH.LeftControl = 50
        Me.prTxtCNH.Location = New System.Drawing.Point(22, 53)
        Me.prTxtCNH.Mask = ""
        Me.prTxtCNH.MaxLenght = 0
        Me.prTxtCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtCNH.Multiline = False
        Me.prTxtCNH.Name = "prTxtCNH"
        Me.prTxtCNH.NoBorderReadOnly = True
        Me.prTxtCNH.ReadOnly = True
        Me.prTxtCNH.ReadOnly_ = True
        Me.prTxtCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtCNH.SelectedText = ""
        Me.prTxtCNH.SelectionLength = 0
        Me.prTxtCNH.SelectionStart = 0
        Me.prTxtCNH.Size = New System.Drawing.Size(218, 20)
        Me.prTxtCNH.SomenteMaiusculas = False
        Me.prTxtCNH.TabelaAceitos = ""
        Me.prTxtCNH.TabelaNaoAceitos = ""
        Me.prTxtCNH.TabIndex = 6
        Me.prTxtCNH.TextValor = 0.0R
        Me.prTxtCNH.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtCNH.UsarAceitosNaoAceitos = False
        Me.prTxtCNH.UseWaitCursor = Nothing
        Me.prTxtCNH.VlrMaxDecimais = CType(0, Short)
        Me.prTxtCNH.VlrMaxTamanho = CType(0, Short)
        '
        'prTxtNome
        '
        Me.prTxtNome.AccessibleRole = Nothing
        Me.prTxtNome.AceitaAcentos = False
        Me.prTxtNome.AutoScrollMargin = Nothing
        Me.prTxtNome.AutoScrollMinSize = Nothing
        Me.prTxtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prTxtNome.BackColor = System.Drawing.Color.Transparent
        Me.prTxtNome.BackgroundImage = Nothing
        Me.prTxtNome.BackgroundImageLayout = Nothing
        Me.prTxtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTxtNome.BorderStyle = Nothing
        Me.prTxtNome.CausesValidation = Nothing
        Me.prTxtNome.ComMascara = False
        Me.prTxtNome.LabelText = "Nome:"
        Me.prTxtNome.LeftControl = 50
        Me.prTxtNome.Location = New System.Drawing.Point(22, 27)
        Me.prTxtNome.Mask = ""
        Me.prTxtNome.MaxLenght = 0
        Me.prTxtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTxtNome.Multiline = False
        Me.prTxtNome.Name = "prTxtNome"
        Me.prTxtNome.NoBorderReadOnly = True
        Me.prTxtNome.ReadOnly = True
        Me.prTxtNome.ReadOnly_ = True
        Me.prTxtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTxtNome.SelectedText = ""
        Me.prTxtNome.SelectionLength = 0
        Me.prTxtNome.SelectionStart = 0
        Me.prTxtNome.Size = New System.Drawing.Size(344, 20)
        Me.prTxtNome.SomenteMaiusculas = False
        Me.prTxtNome.TabelaAceitos = ""
        Me.prTxtNome.TabelaNaoAceitos = ""
        Me.prTxtNome.TabIndex = 5
        Me.prTxtNome.TextValor = 0.0R
        Me.prTxtNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prTxtNome.UsarAceitosNaoAceitos = False
        Me.prTxtNome.UseWaitCursor = Nothing
        Me.prTxtNome.VlrMaxDecimais = CType(0, Short)
        Me.prTxtNome.VlrMaxTamanho = CType(0, Short)
        '
        'prListaCumprimento
        '
        Me.prListaCumprimento.AccessibleRole = Nothing
        Me.prListaCumprimento.AlturaCriterio = 88
        Me.prListaCumprimento.AutoScrollMargin = Nothing
        Me.prListaCumprimento.AutoScrollMinSize = Nothing
        Me.prListaCumprimento.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaCumprimento.BackgroundImage = Nothing
        Me.prListaCumprimento.BackgroundImageLayout = Nothing
        Me.prListaCumprimento.BarraCriteriosInfoMsg = Nothing
        Me.prListaCumprimento.BarraCriteriosSSTab = Nothing
        Me.prListaCumprimento.BarraStatus = True
        Me.prListaCumprimento.BorderStyle = Nothing
        Me.prListaCumprimento.BotaoDetalhesAlturaBotao = 23
        Me.prListaCumprimento.BotaoDetalhesGerarBotao = True
        Me.prListaCumprimento.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaCumprimento.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaCumprimento.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaCumprimento.BotaoDetalhesVisible = True
        Me.prListaCumprimento.BotaoEditarAlturaBotao = 23
        Me.prListaCumprimento.BotaoEditarGerarBotao = True
        Me.prListaCumprimento.BotaoEditarTitulo = "Editar..."
        Me.prListaCumprimento.BotaoEditarTituloBotao = "Editar..."
        Me.prListaCumprimento.BotaoEditarToolTip = "Editar"
        Me.prListaCumprimento.BotaoEditarVisible = False
        Me.prListaCumprimento.BotaoExcluirAlturaBotao = 23
        Me.prListaCumprimento.BotaoExcluirGerarBotao = True
        Me.prListaCumprimento.BotaoExcluirTitulo = "Excluir"
        Me.prListaCumprimento.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaCumprimento.BotaoExcluirToolTip = "Excluir"
        Me.prListaCumprimento.BotaoExcluirVisible = False
        Me.prListaCumprimento.BotaoImprimirEnable = False
        Me.prListaCumprimento.BotaoImprimirText = "Imprimir"
        Me.prListaCumprimento.BotaoImprimirVisible = True
        Me.prListaCumprimento.BotaoLimparVisible = False
        Me.prListaCumprimento.BotaoLocalizarDefault = False
        Me.prListaCumprimento.BotaoLocalizarEnable = True
        Me.prListaCumprimento.BotaoLocalizarText = "Localizar"
        Me.prListaCumprimento.BotaoLocalizarVisible = False
        Me.prListaCumprimento.BotaoMovBaixo = True
        Me.prListaCumprimento.BotaoMovCima = True
        Me.prListaCumprimento.BotaoNovoAlturaBotao = 23
        Me.prListaCumprimento.BotaoNovoGerarBotao = True
        Me.prListaCumprimento.BotaoNovoTitulo = "Novo..."
        Me.prListaCumprimento.BotaoNovoTituloBotao = "Novo..."
        Me.prListaCumprimento.BotaoNovoToolTip = "Novo"
        Me.prListaCumprimento.BotaoNovoVisible = False
        Me.prListaCumprimento.BotaoOkEnabled = True
        Me.prListaCumprimento.BotaoOkTitulo = "OK"
        Me.prListaCumprimento.BotaoRodapeEnable = False
        Me.prListaCumprimento.BotaoRodapeText = "Mais"
        Me.prListaCumprimento.BotaoRodapeVisible = True
        Me.prListaCumprimento.BotoesAlinharAoTopoDoGrid = True
        Me.prListaCumprimento.BotoesFecharAjuda = True
        Me.prListaCumprimento.BotoesLaterais = True
        Me.prListaCumprimento.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaCumprimento.CabecalhoMultiLinha = False
        Me.prListaCumprimento.CabecalhoTituloImpressao = Nothing
        Me.prListaCumprimento.CausesValidation = Nothing
        prControleED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prControleED1.ColunaFinal = -1
        prControleED1.ColunaInicial = -1
        prControleED1.ColunaPai = ""
        prControleED1.DataPropertyName = "'controlePropriedades.ctrDthInc'"
        prControleED1.HeaderText = "Abertura"
        prControleED1.Historico_PRCombos = ""
        prControleED1.Mascara = ""
        prControleED1.Mostrar_Codigo_Dominio = False
        prControleED1.Name = "abertura"
        prControleED1.Nivel = 0
        prControleED1.Ordenavel = True
        prControleED1.ReadOnly = True
        prControleED1.ReadOnly_ = True
        prControleED1.Somatorio = False
        prControleED1.Tabela_Dominio = ""
        prControleED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prControleED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prControleED1.Visible = True
        prControleED1.Width = 100
        prControleED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prControleED2.ColunaFinal = -1
        prControleED2.ColunaInicial = -1
        prControleED2.ColunaPai = ""
        prControleED2.DataPropertyName = "tpSituacaoDescricao"
        prControleED2.HeaderText = "Situação"
        prControleED2.Historico_PRCombos = ""
        prControleED2.Mascara = ""
        prControleED2.Mostrar_Codigo_Dominio = False
        prControleED2.Name = "situacao"
        prControleED2.Nivel = 0
        prControleED2.Ordenavel = True
        prControleED2.ReadOnly = True
        prControleED2.ReadOnly_ = True
        prControleED2.Somatorio = False
        prControleED2.Tabela_Dominio = ""
        prControleED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prControleED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prControleED2.Visible = True
        prControleED2.Width = 100
        prControleED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prControleED3.ColunaFinal = -1
        prControleED3.ColunaInicial = -1
        prControleED3.ColunaPai = ""
        prControleED3.DataPropertyName = "dataRecolhimento"
        prControleED3.HeaderText = "Recolhimento"
        prControleED3.Historico_PRCombos = ""
        prControleED3.Mascara = ""
        prControleED3.Mostrar_Codigo_Dominio = False
        prControleED3.Name = "recolhimento"
        prControleED3.Nivel = 0
        prControleED3.Ordenavel = True
        prControleED3.ReadOnly = True
        prControleED3.ReadOnly_ = True
        prControleED3.Somatorio = False
        prControleED3.Tabela_Dominio = ""
        prControleED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prControleED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prControleED3.Visible = True
        prControleED3.Width = 100
        prControleED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prControleED4.ColunaFinal = -1
        prControleED4.ColunaInicial = -1
        prControleED4.ColunaPai = ""
        prControleED4.DataPropertyName = "dthLiberacao"
        prControleED4.HeaderText = "Liberação"
        prControleED4.Historico_PRCombos = ""
        prControleED4.Mascara = ""
        prControleED4.Mostrar_Codigo_Dominio = False
        prControleED4.Name = "liberacao"
        prControleED4.Nivel = 0
        prControleED4.Ordenavel = True
        prControleED4.ReadOnly = True
        prControleED4.ReadOnly_ = True
        prControleED4.Somatorio = False
        prControleED4.Tabela_Dominio = ""
        prControleED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prControleED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prControleED4.Visible = True
        prControleED4.Width = 100
        prControleED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prControleED5.ColunaFinal = -1
        prControleED5.ColunaInicial = -1
        prControleED5.ColunaPai = ""
        prControleED5.DataPropertyName = "formRenachKgid161"
        prControleED5.HeaderText = "Renach"
        prControleED5.Historico_PRCombos = ""
        prControleED5.Mascara = ""
        prControleED5.Mostrar_Codigo_Dominio = False
        prControleED5.Name = "renach"
        prControleED5.Nivel = 0
        prControleED5.Ordenavel = True
        prControleED5.ReadOnly = True
        prControleED5.ReadOnly_ = True
        prControleED5.Somatorio = False
        prControleED5.Tabela_Dominio = ""
        prControleED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prControleED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prControleED5.Visible = True
        prControleED5.Width = 100
        Me.prListaCumprimento.Colunas.AddRange(New JalsaRia.ColunaED() {prControleED1, prControleED2, prControleED3, prControleED4, prControleED5})
        Me.prListaCumprimento.ContadorPlural = "itens listados"
        Me.prListaCumprimento.ContadorSingular = "item listado"
        Me.prListaCumprimento.Dialogo = False
        Me.prListaCumprimento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaCumprimento.ExecutaEventoMenuClick = True
        Me.prListaCumprimento.GridLines = True
        Me.prListaCumprimento.InfoStatus = ""
        Me.prListaCumprimento.ItemEDSelecionado = Nothing
        Me.prListaCumprimento.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaCumprimento.LinhaColunaBaseZERO = True
        Me.prListaCumprimento.Location = New System.Drawing.Point(0, 0)
        Me.prListaCumprimento.MultiSelect = False
        Me.prListaCumprimento.Name = "prListaCumprimento"
        Me.prListaCumprimento.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaCumprimento.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaCumprimento.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaCumprimento.Size = New System.Drawing.Size(633, 373)
        Me.prListaCumprimento.TabIndex = 4
        Me.prListaCumprimento.TemCriterios = True
        Me.prListaCumprimento.TotalizacaoAtiva = False
        Me.prListaCumprimento.UseWaitCursor = Nothing
        '
        'ucListaCumprimentoPena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prUFCNH)
        Me.Controls.Add(Me.prTxtCNH)
        Me.Controls.Add(Me.prTxtNome)
        Me.Controls.Add(Me.prListaCumprimento)
        Me.Name = "ucListaCumprimentoPena"
        Me.Size = New System.Drawing.Size(633, 373)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prUFCNH As JalsaRia.prUF
    Friend WithEvents prTxtCNH As JalsaRia.prTextBox
    Friend WithEvents prTxtNome As JalsaRia.prTextBox
    Friend WithEvents prListaCumprimento As JalsaRia.prLista

End Class
