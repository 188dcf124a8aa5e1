<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaEnderecoAlternativo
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
        Dim btnDesativar As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim prColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim prColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prListaEnderecoAlternativo = New JalsaRia.prLista
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbInativos = New System.Windows.Forms.RadioButton
        Me.rbTodos = New System.Windows.Forms.RadioButton
        Me.rbAtivos = New System.Windows.Forms.RadioButton
        Me.lblStatus = New System.Windows.Forms.Label
        Me.txtCondutor = New JalsaRia.prTextBox
        Me.btnPesqCondutor = New JalsaRia.prButton
        Me.prListaEnderecoAlternativo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaEnderecoAlternativo
        '
        Me.prListaEnderecoAlternativo.AccessibleRole = Nothing
        Me.prListaEnderecoAlternativo.AlturaCriterio = 88
        Me.prListaEnderecoAlternativo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prListaEnderecoAlternativo.AutoScrollMargin = Nothing
        Me.prListaEnderecoAlternativo.AutoScrollMinSize = Nothing
        Me.prListaEnderecoAlternativo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaEnderecoAlternativo.BackgroundImage = Nothing
        Me.prListaEnderecoAlternativo.BackgroundImageLayout = Nothing
        Me.prListaEnderecoAlternativo.BarraCriteriosInfoMsg = Nothing
        Me.prListaEnderecoAlternativo.BarraCriteriosSSTab = Nothing
        Me.prListaEnderecoAlternativo.BarraStatus = True
        Me.prListaEnderecoAlternativo.BorderStyle = Nothing
        Me.prListaEnderecoAlternativo.BotaoDetalhesAlturaBotao = 23
        Me.prListaEnderecoAlternativo.BotaoDetalhesGerarBotao = True
        Me.prListaEnderecoAlternativo.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaEnderecoAlternativo.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaEnderecoAlternativo.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaEnderecoAlternativo.BotaoDetalhesVisible = True
        Me.prListaEnderecoAlternativo.BotaoEditarAlturaBotao = 23
        Me.prListaEnderecoAlternativo.BotaoEditarGerarBotao = True
        Me.prListaEnderecoAlternativo.BotaoEditarTitulo = "Editar..."
        Me.prListaEnderecoAlternativo.BotaoEditarTituloBotao = "Editar..."
        Me.prListaEnderecoAlternativo.BotaoEditarToolTip = "Editar"
        Me.prListaEnderecoAlternativo.BotaoEditarVisible = False
        Me.prListaEnderecoAlternativo.BotaoExcluirAlturaBotao = 23
        Me.prListaEnderecoAlternativo.BotaoExcluirGerarBotao = True
        Me.prListaEnderecoAlternativo.BotaoExcluirTitulo = "Excluir"
        Me.prListaEnderecoAlternativo.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaEnderecoAlternativo.BotaoExcluirToolTip = "Excluir"
        Me.prListaEnderecoAlternativo.BotaoExcluirVisible = False
        Me.prListaEnderecoAlternativo.BotaoImprimirEnable = False
        Me.prListaEnderecoAlternativo.BotaoImprimirText = "Imprimir"
        Me.prListaEnderecoAlternativo.BotaoImprimirVisible = False
        Me.prListaEnderecoAlternativo.BotaoLimparVisible = True
        Me.prListaEnderecoAlternativo.BotaoLocalizarDefault = False
        Me.prListaEnderecoAlternativo.BotaoLocalizarEnable = True
        Me.prListaEnderecoAlternativo.BotaoLocalizarText = "Localizar"
        Me.prListaEnderecoAlternativo.BotaoLocalizarVisible = True
        Me.prListaEnderecoAlternativo.BotaoMovBaixo = True
        Me.prListaEnderecoAlternativo.BotaoMovCima = True
        Me.prListaEnderecoAlternativo.BotaoNovoAlturaBotao = 23
        Me.prListaEnderecoAlternativo.BotaoNovoGerarBotao = True
        Me.prListaEnderecoAlternativo.BotaoNovoTitulo = "Novo..."
        Me.prListaEnderecoAlternativo.BotaoNovoTituloBotao = "Novo..."
        Me.prListaEnderecoAlternativo.BotaoNovoToolTip = "Novo"
        Me.prListaEnderecoAlternativo.BotaoNovoVisible = True
        Me.prListaEnderecoAlternativo.BotaoOkEnabled = True
        Me.prListaEnderecoAlternativo.BotaoOkTitulo = "OK"
        Me.prListaEnderecoAlternativo.BotaoRodapeEnable = False
        Me.prListaEnderecoAlternativo.BotaoRodapeText = "Mais"
        Me.prListaEnderecoAlternativo.BotaoRodapeVisible = False
        Me.prListaEnderecoAlternativo.BotoesAlinharAoTopoDoGrid = True
        Me.prListaEnderecoAlternativo.BotoesFecharAjuda = True
        Me.prListaEnderecoAlternativo.BotoesLaterais = True
        Me.prListaEnderecoAlternativo.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaEnderecoAlternativo.CabecalhoColunasVisivel = True
        Me.prListaEnderecoAlternativo.CabecalhoMultiLinha = False
        Me.prListaEnderecoAlternativo.CabecalhoTituloImpressao = Nothing
        Me.prListaEnderecoAlternativo.CausesValidation = Nothing
        Me.prListaEnderecoAlternativo.CheckBoxes = False
        btnDesativar.AlturaBotao = 23
        btnDesativar.BeginGroup = False
        btnDesativar.Checked = False
        btnDesativar.DefaultDblClick = False
        btnDesativar.Enabled = True
        btnDesativar.GerarBotao = True
        btnDesativar.Icone = Nothing
        btnDesativar.ItemMenuPai = ""
        btnDesativar.Name = "btnDesativar"
        btnDesativar.Nome = "btnDesativar"
        btnDesativar.TemPermissao = True
        btnDesativar.Titulo = "Desativar"
        btnDesativar.TituloBotao = "Desativar"
        btnDesativar.ToolTip = "Desativar"
        btnDesativar.TransacoesAssociadas = ""
        btnDesativar.Visible = True
        Me.prListaEnderecoAlternativo.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {btnDesativar})
        prColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prColunaED1.ColunaFinal = -1
        prColunaED1.ColunaInicial = -1
        prColunaED1.ColunaPai = ""
        prColunaED1.DataPropertyName = "nome"
        prColunaED1.HeaderText = "Nome"
        prColunaED1.Historico_PRCombos = ""
        prColunaED1.Mascara = ""
        prColunaED1.Mostrar_Codigo_Dominio = False
        prColunaED1.Name = "nome"
        prColunaED1.Nivel = 0
        prColunaED1.Ordenavel = True
        prColunaED1.ReadOnly = True
        prColunaED1.ReadOnly_ = True
        prColunaED1.Somatorio = False
        prColunaED1.Tabela_Dominio = ""
        prColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED1.Visible = True
        prColunaED1.Width = 60
        prColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prColunaED2.ColunaFinal = -1
        prColunaED2.ColunaInicial = -1
        prColunaED2.ColunaPai = ""
        prColunaED2.DataPropertyName = "endereco"
        prColunaED2.HeaderText = "Endereço"
        prColunaED2.Historico_PRCombos = ""
        prColunaED2.Mascara = ""
        prColunaED2.Mostrar_Codigo_Dominio = False
        prColunaED2.Name = "endereco"
        prColunaED2.Nivel = 0
        prColunaED2.Ordenavel = True
        prColunaED2.ReadOnly = True
        prColunaED2.ReadOnly_ = True
        prColunaED2.Somatorio = False
        prColunaED2.Tabela_Dominio = ""
        prColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED2.Visible = True
        prColunaED2.Width = 78
        prColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prColunaED3.ColunaFinal = -1
        prColunaED3.ColunaInicial = -1
        prColunaED3.ColunaPai = ""
        prColunaED3.DataPropertyName = "municipio"
        prColunaED3.HeaderText = "Município"
        prColunaED3.Historico_PRCombos = ""
        prColunaED3.Mascara = ""
        prColunaED3.Mostrar_Codigo_Dominio = False
        prColunaED3.Name = "municipio"
        prColunaED3.Nivel = 0
        prColunaED3.Ordenavel = True
        prColunaED3.ReadOnly = True
        prColunaED3.ReadOnly_ = True
        prColunaED3.Somatorio = False
        prColunaED3.Tabela_Dominio = ""
        prColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED3.Visible = True
        prColunaED3.Width = 79
        prColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        prColunaED4.ColunaFinal = -1
        prColunaED4.ColunaInicial = -1
        prColunaED4.ColunaPai = ""
        prColunaED4.DataPropertyName = "uf"
        prColunaED4.HeaderText = "UF"
        prColunaED4.Historico_PRCombos = ""
        prColunaED4.Mascara = ""
        prColunaED4.Mostrar_Codigo_Dominio = False
        prColunaED4.Name = "uf"
        prColunaED4.Nivel = 0
        prColunaED4.Ordenavel = True
        prColunaED4.ReadOnly = True
        prColunaED4.ReadOnly_ = True
        prColunaED4.Somatorio = False
        prColunaED4.Tabela_Dominio = ""
        prColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED4.Visible = True
        prColunaED4.Width = 46
        prColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        prColunaED5.ColunaFinal = -1
        prColunaED5.ColunaInicial = -1
        prColunaED5.ColunaPai = ""
        prColunaED5.DataPropertyName = "cep"
        prColunaED5.HeaderText = "CEP"
        prColunaED5.Historico_PRCombos = ""
        prColunaED5.Mascara = ""
        prColunaED5.Mostrar_Codigo_Dominio = False
        prColunaED5.Name = "cep"
        prColunaED5.Nivel = 0
        prColunaED5.Ordenavel = True
        prColunaED5.ReadOnly = True
        prColunaED5.ReadOnly_ = True
        prColunaED5.Somatorio = False
        prColunaED5.Tabela_Dominio = ""
        prColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED5.Visible = True
        prColunaED5.Width = 53
        prColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        prColunaED6.ColunaFinal = -1
        prColunaED6.ColunaInicial = -1
        prColunaED6.ColunaPai = ""
        prColunaED6.DataPropertyName = "indAtivo"
        prColunaED6.HeaderText = "Ativo"
        prColunaED6.Historico_PRCombos = ""
        prColunaED6.Mascara = ""
        prColunaED6.Mostrar_Codigo_Dominio = False
        prColunaED6.Name = "indAtivo"
        prColunaED6.Nivel = 0
        prColunaED6.Ordenavel = True
        prColunaED6.ReadOnly = True
        prColunaED6.ReadOnly_ = True
        prColunaED6.Somatorio = False
        prColunaED6.Tabela_Dominio = ""
        prColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        prColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        prColunaED6.Visible = True
        prColunaED6.Width = 56
        Me.prListaEnderecoAlternativo.Colunas.AddRange(New JalsaRia.ColunaED() {prColunaED1, prColunaED2, prColunaED3, prColunaED4, prColunaED5, prColunaED6})
        Me.prListaEnderecoAlternativo.ContadorPlural = "itens listados"
        Me.prListaEnderecoAlternativo.ContadorSingular = "item listado"
        Me.prListaEnderecoAlternativo.Controls.Add(Me.Panel1)
        Me.prListaEnderecoAlternativo.Controls.Add(Me.lblStatus)
        Me.prListaEnderecoAlternativo.Controls.Add(Me.txtCondutor)
        Me.prListaEnderecoAlternativo.Controls.Add(Me.btnPesqCondutor)
        Me.prListaEnderecoAlternativo.Dialogo = False
        Me.prListaEnderecoAlternativo.ExecutaEventoMenuClick = True
        Me.prListaEnderecoAlternativo.GridLines = False
        Me.prListaEnderecoAlternativo.InfoStatus = ""
        Me.prListaEnderecoAlternativo.ItemEDSelecionado = Nothing
        Me.prListaEnderecoAlternativo.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaEnderecoAlternativo.LinhaColunaBaseZERO = True
        Me.prListaEnderecoAlternativo.ListaDragImage = Nothing
        Me.prListaEnderecoAlternativo.Location = New System.Drawing.Point(0, 0)
        Me.prListaEnderecoAlternativo.MultiSelect = True
        Me.prListaEnderecoAlternativo.Name = "prListaEnderecoAlternativo"
        Me.prListaEnderecoAlternativo.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaEnderecoAlternativo.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaEnderecoAlternativo.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaEnderecoAlternativo.SelecaoDesabilitada = False
        Me.prListaEnderecoAlternativo.Size = New System.Drawing.Size(824, 526)
        Me.prListaEnderecoAlternativo.TabIndex = 0
        Me.prListaEnderecoAlternativo.TemCriterios = True
        Me.prListaEnderecoAlternativo.TotalizacaoAtiva = False
        Me.prListaEnderecoAlternativo.UseWaitCursor = Nothing
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbInativos)
        Me.Panel1.Controls.Add(Me.rbTodos)
        Me.Panel1.Controls.Add(Me.rbAtivos)
        Me.Panel1.Location = New System.Drawing.Point(91, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 26)
        Me.Panel1.TabIndex = 49
        '
        'rbInativos
        '
        Me.rbInativos.AutoSize = True
        Me.rbInativos.Location = New System.Drawing.Point(163, 3)
        Me.rbInativos.Name = "rbInativos"
        Me.rbInativos.Size = New System.Drawing.Size(101, 17)
        Me.rbInativos.TabIndex = 49
        Me.rbInativos.TabStop = True
        Me.rbInativos.Text = "Apenas Inativos"
        Me.rbInativos.UseVisualStyleBackColor = True
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Location = New System.Drawing.Point(3, 3)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 46
        Me.rbTodos.TabStop = True
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbAtivos
        '
        Me.rbAtivos.AutoSize = True
        Me.rbAtivos.Location = New System.Drawing.Point(64, 3)
        Me.rbAtivos.Name = "rbAtivos"
        Me.rbAtivos.Size = New System.Drawing.Size(93, 17)
        Me.rbAtivos.TabIndex = 48
        Me.rbAtivos.TabStop = True
        Me.rbAtivos.Text = "Apenas Ativos"
        Me.rbAtivos.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(12, 44)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(40, 13)
        Me.lblStatus.TabIndex = 47
        Me.lblStatus.Text = "Status:"
        '
        'txtCondutor
        '
        Me.txtCondutor.AccessibleRole = Nothing
        Me.txtCondutor.AceitaAcentos = False
        Me.txtCondutor.AutoCompleteMask = False
        Me.txtCondutor.AutoScrollMargin = Nothing
        Me.txtCondutor.AutoScrollMinSize = Nothing
        Me.txtCondutor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCondutor.BackColor = System.Drawing.Color.Transparent
        Me.txtCondutor.BackgroundImage = Nothing
        Me.txtCondutor.BackgroundImageLayout = Nothing
        Me.txtCondutor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCondutor.BorderStyle = Nothing
        Me.txtCondutor.CausesValidation = Nothing
        Me.txtCondutor.ComMascara = False
        Me.txtCondutor.LabelText = "Condutor:"
        Me.txtCondutor.LeftControl = 80
        Me.txtCondutor.LimpaQuandoZero = True
        Me.txtCondutor.Location = New System.Drawing.Point(12, 12)
        Me.txtCondutor.Mask = ""
        Me.txtCondutor.MaxLenght = 70
        Me.txtCondutor.MaxLength = 70
        Me.txtCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCondutor.Multiline = False
        Me.txtCondutor.Name = "txtCondutor"
        Me.txtCondutor.NoBorderReadOnly = False
        Me.txtCondutor.ReadOnly = True
        Me.txtCondutor.ReadOnly_ = True
        Me.txtCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCondutor.SelectedText = ""
        Me.txtCondutor.SelectionLength = 0
        Me.txtCondutor.SelectionStart = 0
        Me.txtCondutor.Size = New System.Drawing.Size(522, 20)
        Me.txtCondutor.SomenteMaiusculas = True
        Me.txtCondutor.TabelaAceitos = ""
        Me.txtCondutor.TabelaNaoAceitos = ""
        Me.txtCondutor.TabIndex = 44
        Me.txtCondutor.TextValor = CType(0, Double)
        Me.txtCondutor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.txtCondutor.UsarAceitosNaoAceitos = False
        Me.txtCondutor.UseWaitCursor = Nothing
        Me.txtCondutor.VlrMaxDecimais = CType(0, Short)
        Me.txtCondutor.VlrMaxTamanho = CType(0, Short)
        '
        'btnPesqCondutor
        '
        Me.btnPesqCondutor.Location = New System.Drawing.Point(540, 12)
        Me.btnPesqCondutor.Name = "btnPesqCondutor"
        Me.btnPesqCondutor.Size = New System.Drawing.Size(28, 20)
        Me.btnPesqCondutor.TabIndex = 45
        Me.btnPesqCondutor.Text = "..."
        Me.btnPesqCondutor.UseVisualStyleBackColor = True
        '
        'frmListaEnderecoAlternativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 529)
        Me.Controls.Add(Me.prListaEnderecoAlternativo)
        Me.MinimumSize = New System.Drawing.Size(636, 336)
        Me.Name = "frmListaEnderecoAlternativo"
        Me.Text = "Endereços Alternativos"
        Me.prListaEnderecoAlternativo.ResumeLayout(False)
        Me.prListaEnderecoAlternativo.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaEnderecoAlternativo As JalsaRia.prLista
    Friend WithEvents txtCondutor As JalsaRia.prTextBox
    Friend WithEvents btnPesqCondutor As JalsaRia.prButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbInativos As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtivos As System.Windows.Forms.RadioButton
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
