<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesquisaTotalIndividuo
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prDocumento = New JalsaRia.prCombo
        Me.btnSelecionaDev = New JalsaRia.prButton
        Me.PrLista1 = New JalsaRia.prLista
        Me.txtNome = New JalsaRia.prTextBox
        Me.cboDoc = New JalsaRia.prCombo
        Me.PrLista1.SuspendLayout()
        Me.SuspendLayout()
        '
        'prDocumento
        '
        Me.prDocumento.AceitaAcentos = True
        Me.prDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prDocumento.ChaveHistorico = ""
        Me.prDocumento.ColDelim = "|"
        Me.prDocumento.DisplayMember = ""
        Me.prDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prDocumento.LabelText = "Documento: "
        Me.prDocumento.LeftControl = 70
        Me.prDocumento.ListIndex = -1
        Me.prDocumento.Location = New System.Drawing.Point(12, 22)
        Me.prDocumento.MaxLength = 0
        Me.prDocumento.Name = "prDocumento"
        Me.prDocumento.ReadOnly = False
        Me.prDocumento.ReadOnly_ = False
        Me.prDocumento.SelectedIndex = -1
        Me.prDocumento.SelectedItem = Nothing
        Me.prDocumento.SelectionLength = -1
        Me.prDocumento.SelectionStart = -1
        Me.prDocumento.Size = New System.Drawing.Size(201, 21)
        Me.prDocumento.SomenteMaiusculas = False
        Me.prDocumento.Sorted = False
        Me.prDocumento.TabIndex = 2
        Me.prDocumento.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.prDocumento.UsarHistorico = False
        Me.prDocumento.Value = Nothing
        Me.prDocumento.ValueCol = 1
        Me.prDocumento.ValueMember = ""
        '
        'btnSelecionaDev
        '
        Me.btnSelecionaDev.Location = New System.Drawing.Point(219, 55)
        Me.btnSelecionaDev.Name = "btnSelecionaDev"
        Me.btnSelecionaDev.Size = New System.Drawing.Size(27, 21)
        Me.btnSelecionaDev.TabIndex = 3
        Me.btnSelecionaDev.Text = "..."
        Me.btnSelecionaDev.UseVisualStyleBackColor = True
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 105
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
        Me.PrLista1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista1.BackgroundImage = Nothing
        Me.PrLista1.BackgroundImageLayout = Nothing
        Me.PrLista1.BarraCriteriosInfoMsg = Nothing
        Me.PrLista1.BarraCriteriosSSTab = Nothing
        Me.PrLista1.BarraStatus = True
        Me.PrLista1.BorderStyle = Nothing
        Me.PrLista1.BotaoDetalhesAlturaBotao = 23
        Me.PrLista1.BotaoDetalhesGerarBotao = True
        Me.PrLista1.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista1.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = True
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = True
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = False
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = True
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
        Me.PrLista1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista1.BotaoExcluirToolTip = "Excluir"
        Me.PrLista1.BotaoExcluirVisible = False
        Me.PrLista1.BotaoImprimirEnable = False
        Me.PrLista1.BotaoImprimirText = "Imprimir"
        Me.PrLista1.BotaoImprimirVisible = True
        Me.PrLista1.BotaoLimparVisible = True
        Me.PrLista1.BotaoLocalizarDefault = False
        Me.PrLista1.BotaoLocalizarEnable = True
        Me.PrLista1.BotaoLocalizarText = "Localizar"
        Me.PrLista1.BotaoLocalizarVisible = True
        Me.PrLista1.BotaoMovBaixo = True
        Me.PrLista1.BotaoMovCima = True
        Me.PrLista1.BotaoNovoAlturaBotao = 23
        Me.PrLista1.BotaoNovoGerarBotao = True
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = False
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = False
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = True
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = True
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.PrLista1.CabecalhoColunasVisivel = True
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        Me.PrLista1.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "tpDebito"
        ColunaED1.HeaderText = "Tipo de débito"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = True
        ColunaED1.Name = "tpDebito"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = False
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = "TIPO_DEBITO"
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "cobravel"
        ColunaED2.HeaderText = "Cobrável"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "cobravel"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = True
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(14, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "naoCobravel"
        ColunaED3.HeaderText = "Não Cobrável"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "naoCobravel"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = True
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = CType(14, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Controls.Add(Me.txtNome)
        Me.PrLista1.Controls.Add(Me.cboDoc)
        Me.PrLista1.Controls.Add(Me.btnSelecionaDev)
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = False
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = CType(75, JalsaRia.enLarguraBotoesLaterais)
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.ListaDragImage = Nothing
        Me.PrLista1.Location = New System.Drawing.Point(0, 0)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.SelecaoDesabilitada = False
        Me.PrLista1.Size = New System.Drawing.Size(725, 393)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = True
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'txtNome
        '
        Me.txtNome.AccessibleRole = Nothing
        Me.txtNome.AceitaAcentos = False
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
        Me.txtNome.LeftControl = 70
        Me.txtNome.LimpaQuandoZero = True
        Me.txtNome.Location = New System.Drawing.Point(12, 87)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLenght = 0
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = True
        Me.txtNome.ReadOnly = True
        Me.txtNome.ReadOnly_ = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelectedText = ""
        Me.txtNome.SelectionLength = 0
        Me.txtNome.SelectionStart = 0
        Me.txtNome.Size = New System.Drawing.Size(566, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaAceitos = ""
        Me.txtNome.TabelaNaoAceitos = ""
        Me.txtNome.TabIndex = 36
        Me.txtNome.TextValor = CType(0, Double)
        Me.txtNome.Tipo = CType(0, JalsaRia.prTextBase.enTipo)
        Me.txtNome.UsarAceitosNaoAceitos = False
        Me.txtNome.UseWaitCursor = Nothing
        Me.txtNome.VlrMaxDecimais = CType(0, Short)
        Me.txtNome.VlrMaxTamanho = CType(0, Short)
        '
        'cboDoc
        '
        Me.cboDoc.AceitaAcentos = True
        Me.cboDoc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboDoc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboDoc.ChaveHistorico = ""
        Me.cboDoc.ColDelim = "|"
        Me.cboDoc.DisplayMember = ""
        Me.cboDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboDoc.LabelText = "Nº Doc.:"
        Me.cboDoc.LeftControl = 70
        Me.cboDoc.ListIndex = -1
        Me.cboDoc.Location = New System.Drawing.Point(12, 55)
        Me.cboDoc.MaxLength = 0
        Me.cboDoc.Name = "cboDoc"
        Me.cboDoc.ReadOnly = False
        Me.cboDoc.ReadOnly_ = False
        Me.cboDoc.SelectedIndex = -1
        Me.cboDoc.SelectedItem = Nothing
        Me.cboDoc.SelectionLength = -1
        Me.cboDoc.SelectionStart = -1
        Me.cboDoc.Size = New System.Drawing.Size(201, 21)
        Me.cboDoc.SomenteMaiusculas = False
        Me.cboDoc.Sorted = False
        Me.cboDoc.TabIndex = 37
        Me.cboDoc.Tipo = CType(1, JalsaRia.CFunGen.enTipo)
        Me.cboDoc.UsarHistorico = False
        Me.cboDoc.Value = Nothing
        Me.cboDoc.ValueCol = 0
        Me.cboDoc.ValueMember = ""
        '
        'frmPesquisaTotalIndividuo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 393)
        Me.Controls.Add(Me.prDocumento)
        Me.Controls.Add(Me.PrLista1)
        Me.MinimumSize = New System.Drawing.Size(725, 393)
        Me.Name = "frmPesquisaTotalIndividuo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Totais por Devedor"
        Me.PrLista1.ResumeLayout(False)
        Me.PrLista1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prDocumento As JalsaRia.prCombo
    Friend WithEvents btnSelecionaDev As JalsaRia.prButton
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents txtNome As JalsaRia.prTextBox
    Friend WithEvents cboDoc As JalsaRia.prCombo
End Class
