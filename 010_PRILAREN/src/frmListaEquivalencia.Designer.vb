<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaEquivalencia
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
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prLista = New JalsaRia.prLista
        Me.prTipoPena = New JalsaRia.prCombo
        Me.PrCombo1 = New JalsaRia.prCombo
        Me.PrCombo2 = New JalsaRia.prCombo
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 90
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
        Me.prLista.BotaoEditarVisible = True
        Me.prLista.BotaoExcluirAlturaBotao = 23
        Me.prLista.BotaoExcluirGerarBotao = True
        Me.prLista.BotaoExcluirTitulo = "Excluir"
        Me.prLista.BotaoExcluirTituloBotao = "Excluir"
        Me.prLista.BotaoExcluirToolTip = "Excluir"
        Me.prLista.BotaoExcluirVisible = True
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = False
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
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Infração"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Infracao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Infração Equivalente"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "InfracaoEquivalente"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 130
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Ativo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "Ativo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 60
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Data Inclusão"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "DataInclusao"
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
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Última Alteração"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "UltimaAlteracao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 120
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Operador"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "Operador"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED6.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = False
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = CType(75, JalsaRia.enLarguraBotoesLaterais)
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.Size = New System.Drawing.Size(784, 376)
        Me.prLista.TabIndex = 59
        Me.prLista.TemCriterios = True
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'prTipoPena
        '
        Me.prTipoPena.AceitaAcentos = True
        Me.prTipoPena.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prTipoPena.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prTipoPena.ChaveHistorico = ""
        Me.prTipoPena.ColDelim = "|"
        Me.prTipoPena.DisplayMember = ""
        Me.prTipoPena.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prTipoPena.LabelText = "Tipo Processo Penalidade GPN:"
        Me.prTipoPena.LeftControl = 166
        Me.prTipoPena.ListIndex = -1
        Me.prTipoPena.Location = New System.Drawing.Point(30, 27)
        Me.prTipoPena.MaxLength = 0
        Me.prTipoPena.Name = "prTipoPena"
        Me.prTipoPena.ReadOnly = False
        Me.prTipoPena.ReadOnly_ = False
        Me.prTipoPena.SelectedIndex = -1
        Me.prTipoPena.SelectedItem = Nothing
        Me.prTipoPena.SelectionLength = -1
        Me.prTipoPena.SelectionStart = -1
        Me.prTipoPena.Size = New System.Drawing.Size(415, 21)
        Me.prTipoPena.Sorted = False
        Me.prTipoPena.TabIndex = 60
        Me.prTipoPena.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.prTipoPena.UsarHistorico = False
        Me.prTipoPena.Value = Nothing
        Me.prTipoPena.ValueCol = 0
        Me.prTipoPena.ValueMember = ""
        '
        'PrCombo1
        '
        Me.PrCombo1.AceitaAcentos = True
        Me.PrCombo1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrCombo1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrCombo1.ChaveHistorico = ""
        Me.PrCombo1.ColDelim = "|"
        Me.PrCombo1.DisplayMember = ""
        Me.PrCombo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrCombo1.LabelText = "Infração Origem:"
        Me.PrCombo1.LeftControl = 166
        Me.PrCombo1.ListIndex = -1
        Me.PrCombo1.Location = New System.Drawing.Point(30, 54)
        Me.PrCombo1.MaxLength = 0
        Me.PrCombo1.Name = "PrCombo1"
        Me.PrCombo1.ReadOnly = False
        Me.PrCombo1.ReadOnly_ = False
        Me.PrCombo1.SelectedIndex = -1
        Me.PrCombo1.SelectedItem = Nothing
        Me.PrCombo1.SelectionLength = -1
        Me.PrCombo1.SelectionStart = -1
        Me.PrCombo1.Size = New System.Drawing.Size(415, 21)
        Me.PrCombo1.Sorted = False
        Me.PrCombo1.TabIndex = 61
        Me.PrCombo1.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.PrCombo1.UsarHistorico = False
        Me.PrCombo1.Value = Nothing
        Me.PrCombo1.ValueCol = 0
        Me.PrCombo1.ValueMember = ""
        '
        'PrCombo2
        '
        Me.PrCombo2.AceitaAcentos = True
        Me.PrCombo2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.PrCombo2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.PrCombo2.ChaveHistorico = ""
        Me.PrCombo2.ColDelim = "|"
        Me.PrCombo2.DisplayMember = ""
        Me.PrCombo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrCombo2.LabelText = "Infração Equivalente:"
        Me.PrCombo2.LeftControl = 166
        Me.PrCombo2.ListIndex = -1
        Me.PrCombo2.Location = New System.Drawing.Point(30, 81)
        Me.PrCombo2.MaxLength = 0
        Me.PrCombo2.Name = "PrCombo2"
        Me.PrCombo2.ReadOnly = False
        Me.PrCombo2.ReadOnly_ = False
        Me.PrCombo2.SelectedIndex = -1
        Me.PrCombo2.SelectedItem = Nothing
        Me.PrCombo2.SelectionLength = -1
        Me.PrCombo2.SelectionStart = -1
        Me.PrCombo2.Size = New System.Drawing.Size(415, 21)
        Me.PrCombo2.Sorted = False
        Me.PrCombo2.TabIndex = 62
        Me.PrCombo2.Tipo = CType(0, JalsaRia.CFunGen.enTipo)
        Me.PrCombo2.UsarHistorico = False
        Me.PrCombo2.Value = Nothing
        Me.PrCombo2.ValueCol = 0
        Me.PrCombo2.ValueMember = ""
        '
        'frmListaEquivalencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 376)
        Me.Controls.Add(Me.PrCombo2)
        Me.Controls.Add(Me.PrCombo1)
        Me.Controls.Add(Me.prTipoPena)
        Me.Controls.Add(Me.prLista)
        Me.MinimumSize = New System.Drawing.Size(800, 411)
        Me.Name = "frmListaEquivalencia"
        Me.Text = "Equivalência Infração"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
    Friend WithEvents prTipoPena As JalsaRia.prCombo
    Friend WithEvents PrCombo1 As JalsaRia.prCombo
    Friend WithEvents PrCombo2 As JalsaRia.prCombo
End Class
