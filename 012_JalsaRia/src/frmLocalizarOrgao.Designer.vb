<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocalizarOrgao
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
        Dim codigo1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim nome1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim uf1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocalizarOrgao))
        Me.sstDados = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtCodigo = New JalsaRia.prTextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cboUF = New JalsaRia.prUF
        Me.txtNome = New JalsaRia.prTextBox
        Me.prLista = New JalsaRia.prLista
        Me.sstDados.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'sstDados
        '
        Me.sstDados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sstDados.Controls.Add(Me.TabPage1)
        Me.sstDados.Controls.Add(Me.TabPage2)
        Me.sstDados.Location = New System.Drawing.Point(12, 12)
        Me.sstDados.Name = "sstDados"
        Me.sstDados.SelectedIndex = 0
        Me.sstDados.Size = New System.Drawing.Size(290, 83)
        Me.sstDados.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtCodigo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(282, 57)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Código"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtCodigo
        '
        Me.txtCodigo.AccessibleRole = Nothing
        Me.txtCodigo.AceitaAcentos = False
        Me.txtCodigo.AutoCompleteMask = False
        Me.txtCodigo.AutoScrollMargin = Nothing
        Me.txtCodigo.AutoScrollMinSize = Nothing
        Me.txtCodigo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCodigo.BackColor = System.Drawing.Color.Transparent
        Me.txtCodigo.BackgroundImage = Nothing
        Me.txtCodigo.BackgroundImageLayout = Nothing
        Me.txtCodigo.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.BorderStyle = Nothing
        Me.txtCodigo.CausesValidation = Nothing
        Me.txtCodigo.ComMascara = False
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 50
        Me.txtCodigo.LimpaQuandoZero = True
        Me.txtCodigo.Location = New System.Drawing.Point(6, 20)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLenght = 60
        Me.txtCodigo.MaxLength = 60
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = False
        Me.txtCodigo.ReadOnly = False
        Me.txtCodigo.ReadOnly_ = False
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelectedText = ""
        Me.txtCodigo.SelectionLength = 0
        Me.txtCodigo.SelectionStart = 0
        Me.txtCodigo.Size = New System.Drawing.Size(135, 20)
        Me.txtCodigo.SomenteMaiusculas = False
        Me.txtCodigo.TabelaAceitos = ""
        Me.txtCodigo.TabelaNaoAceitos = ""
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextValor = 0
        Me.txtCodigo.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.txtCodigo.UsarAceitosNaoAceitos = False
        Me.txtCodigo.UseWaitCursor = Nothing
        Me.txtCodigo.VlrMaxDecimais = 0
        Me.txtCodigo.VlrMaxTamanho = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cboUF)
        Me.TabPage2.Controls.Add(Me.txtNome)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(282, 57)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Nome"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cboUF
        '
        Me.cboUF.BackColor = System.Drawing.Color.Transparent
        Me.cboUF.LabelText = "UF:"
        Me.cboUF.LeftControl = 40
        Me.cboUF.Location = New System.Drawing.Point(6, 32)
        Me.cboUF.MaximumSize = New System.Drawing.Size(0, 21)
        Me.cboUF.MinimumSize = New System.Drawing.Size(80, 21)
        Me.cboUF.MostrarUfEstrangeira = False
        Me.cboUF.MostrarUFsRENAINF = False
        Me.cboUF.Name = "cboUF"
        Me.cboUF.ReadOnly = False
        Me.cboUF.ReadOnly_ = False
        Me.cboUF.Size = New System.Drawing.Size(95, 21)
        Me.cboUF.TabIndex = 1
        Me.cboUF.Value = ""
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = False
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.AutoCompleteMask = False
        Me.txtNome.AutoScrollMargin = Nothing
        Me.txtNome.AutoScrollMinSize = Nothing
        Me.txtNome.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BackgroundImage = Nothing
        Me.txtNome.BackgroundImageLayout = Nothing
        Me.txtNome.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.BorderStyle = Nothing
        Me.txtNome.CausesValidation = Nothing
        Me.txtNome.ComMascara = False
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 40
        Me.txtNome.LimpaQuandoZero = True
        Me.txtNome.Location = New System.Drawing.Point(6, 6)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 0
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.ReadOnly = False
        Me.txtNome.ReadOnly_ = False
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(270, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.TabIndex = 0
        Me.txtNome.TextValor = 0
        Me.txtNome.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.UseWaitCursor = Nothing
        Me.txtNome.VlrMaxDecimais = 0
        Me.txtNome.VlrMaxTamanho = 0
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
        Me.prLista.BotaoDetalhesVisible = False
        Me.prLista.BotaoEditarAlturaBotao = 23
        Me.prLista.BotaoEditarGerarBotao = True
        Me.prLista.BotaoEditarTitulo = "Editar..."
        Me.prLista.BotaoEditarTituloBotao = "Editar..."
        Me.prLista.BotaoEditarToolTip = "Editar"
        Me.prLista.BotaoEditarVisible = False
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = True
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = True
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Novo..."
        Me.prLista.BotaoNovoTituloBotao = "Novo..."
        Me.prLista.BotaoNovoToolTip = "Novo"
        Me.prLista.BotaoNovoVisible = False
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = False
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.BotoesInvisiveis
        Me.prLista.CabecalhoColunasVisivel = True
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Me.prLista.CheckBoxes = False
        codigo1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        codigo1.ColunaFinal = -1
        codigo1.ColunaInicial = -1
        codigo1.ColunaPai = ""
        codigo1.DataPropertyName = ""
        codigo1.HeaderText = "Código"
        codigo1.Historico_PRCombos = ""
        codigo1.Mascara = "000000"
        codigo1.Mostrar_Codigo_Dominio = False
        codigo1.Name = "codigo"
        codigo1.Nivel = 0
        codigo1.Ordenavel = True
        codigo1.ReadOnly = True
        codigo1.ReadOnly_ = True
        codigo1.Somatorio = False
        codigo1.Tabela_Dominio = ""
        codigo1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        codigo1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        codigo1.Visible = True
        codigo1.Width = 65
        nome1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nome1.ColunaFinal = -1
        nome1.ColunaInicial = -1
        nome1.ColunaPai = ""
        nome1.DataPropertyName = ""
        nome1.HeaderText = "Nome"
        nome1.Historico_PRCombos = ""
        nome1.Mascara = ""
        nome1.Mostrar_Codigo_Dominio = False
        nome1.Name = "nome"
        nome1.Nivel = 0
        nome1.Ordenavel = True
        nome1.ReadOnly = True
        nome1.ReadOnly_ = True
        nome1.Somatorio = False
        nome1.Tabela_Dominio = ""
        nome1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        nome1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        nome1.Visible = True
        nome1.Width = 60
        uf1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        uf1.ColunaFinal = -1
        uf1.ColunaInicial = -1
        uf1.ColunaPai = ""
        uf1.DataPropertyName = ""
        uf1.HeaderText = "UF"
        uf1.Historico_PRCombos = ""
        uf1.Mascara = ""
        uf1.Mostrar_Codigo_Dominio = False
        uf1.Name = "uf"
        uf1.Nivel = 0
        uf1.Ordenavel = True
        uf1.ReadOnly = True
        uf1.ReadOnly_ = True
        uf1.Somatorio = False
        uf1.Tabela_Dominio = ""
        uf1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        uf1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        uf1.Visible = True
        uf1.Width = 46
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {codigo1, nome1, uf1})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = True
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = False
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = False
        Me.prLista.ListaDragImage = Nothing
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = False
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.SelecaoDesabilitada = False
        Me.prLista.Size = New System.Drawing.Size(460, 351)
        Me.prLista.TabIndex = 0
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'frmLocalizarOrgao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 351)
        Me.Controls.Add(Me.sstDados)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(476, 386)
        Me.Name = "frmLocalizarOrgao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Localizar Órgão"
        Me.sstDados.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As prLista
    Friend WithEvents sstDados As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtCodigo As prTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cboUF As prUF
    Friend WithEvents txtNome As prTextBox
End Class
