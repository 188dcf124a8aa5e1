<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObservacaoCondutorLista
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
        Dim ColunaED11 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED12 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prLstObs = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prLstObs
        '
        Me.prLstObs.AccessibleRole = Nothing
        Me.prLstObs.AlturaCriterio = 88
        Me.prLstObs.AutoScrollMargin = Nothing
        Me.prLstObs.AutoScrollMinSize = Nothing
        Me.prLstObs.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLstObs.BackgroundImage = Nothing
        Me.prLstObs.BackgroundImageLayout = Nothing
        Me.prLstObs.BarraCriteriosInfoMsg = Nothing
        Me.prLstObs.BarraCriteriosSSTab = Nothing
        Me.prLstObs.BarraStatus = True
        Me.prLstObs.BorderStyle = Nothing
        Me.prLstObs.BotaoDetalhesAlturaBotao = 23
        Me.prLstObs.BotaoDetalhesGerarBotao = True
        Me.prLstObs.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLstObs.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLstObs.BotaoDetalhesToolTip = "Detalhes"
        Me.prLstObs.BotaoDetalhesVisible = True
        Me.prLstObs.BotaoEditarAlturaBotao = 23
        Me.prLstObs.BotaoEditarGerarBotao = True
        Me.prLstObs.BotaoEditarTitulo = "Editar..."
        Me.prLstObs.BotaoEditarTituloBotao = "Editar..."
        Me.prLstObs.BotaoEditarToolTip = "Editar"
        Me.prLstObs.BotaoEditarVisible = True
        Me.prLstObs.BotaoExcluirAlturaBotao = 23
        Me.prLstObs.BotaoExcluirGerarBotao = True
        Me.prLstObs.BotaoExcluirTitulo = "Desativar"
        Me.prLstObs.BotaoExcluirTituloBotao = "Desativar"
        Me.prLstObs.BotaoExcluirToolTip = "Desativar"
        Me.prLstObs.BotaoExcluirVisible = True
        Me.prLstObs.BotaoImprimirEnable = False
        Me.prLstObs.BotaoImprimirText = "Imprimir"
        Me.prLstObs.BotaoImprimirVisible = True
        Me.prLstObs.BotaoLimparVisible = True
        Me.prLstObs.BotaoLocalizarDefault = False
        Me.prLstObs.BotaoLocalizarEnable = True
        Me.prLstObs.BotaoLocalizarText = "Localizar"
        Me.prLstObs.BotaoLocalizarVisible = True
        Me.prLstObs.BotaoMovBaixo = True
        Me.prLstObs.BotaoMovCima = True
        Me.prLstObs.BotaoNovoAlturaBotao = 23
        Me.prLstObs.BotaoNovoGerarBotao = True
        Me.prLstObs.BotaoNovoTitulo = "Novo..."
        Me.prLstObs.BotaoNovoTituloBotao = "Novo..."
        Me.prLstObs.BotaoNovoToolTip = "Novo"
        Me.prLstObs.BotaoNovoVisible = True
        Me.prLstObs.BotaoOkEnabled = True
        Me.prLstObs.BotaoOkTitulo = "OK"
        Me.prLstObs.BotaoRodapeEnable = False
        Me.prLstObs.BotaoRodapeText = "Mais"
        Me.prLstObs.BotaoRodapeVisible = True
        Me.prLstObs.BotoesAlinharAoTopoDoGrid = True
        Me.prLstObs.BotoesFecharAjuda = True
        Me.prLstObs.BotoesLaterais = True
        Me.prLstObs.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.prLstObs.CabecalhoColunasVisivel = True
        Me.prLstObs.CabecalhoMultiLinha = False
        Me.prLstObs.CabecalhoTituloImpressao = Nothing
        Me.prLstObs.CausesValidation = Nothing
        Me.prLstObs.CheckBoxes = False
        ColunaED11.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED11.ColunaFinal = -1
        ColunaED11.ColunaInicial = -1
        ColunaED11.ColunaPai = ""
        ColunaED11.DataPropertyName = "dthInicioVigencia"
        ColunaED11.HeaderText = "Início Vigência"
        ColunaED11.Historico_PRCombos = ""
        ColunaED11.Mascara = ""
        ColunaED11.Mostrar_Codigo_Dominio = False
        ColunaED11.Name = "dthVigenciaIni"
        ColunaED11.Nivel = 0
        ColunaED11.Ordenavel = True
        ColunaED11.ReadOnly = True
        ColunaED11.ReadOnly_ = True
        ColunaED11.Somatorio = False
        ColunaED11.Tabela_Dominio = ""
        ColunaED11.Tag = CType(1, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED11.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED11.Visible = True
        ColunaED11.Width = 95
        ColunaED12.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED12.ColunaFinal = -1
        ColunaED12.ColunaInicial = -1
        ColunaED12.ColunaPai = ""
        ColunaED12.DataPropertyName = "dthFimVigencia"
        ColunaED12.HeaderText = "Fim Vigência"
        ColunaED12.Historico_PRCombos = ""
        ColunaED12.Mascara = ""
        ColunaED12.Mostrar_Codigo_Dominio = False
        ColunaED12.Name = "dthVigenciaFim"
        ColunaED12.Nivel = 0
        ColunaED12.Ordenavel = True
        ColunaED12.ReadOnly = True
        ColunaED12.ReadOnly_ = True
        ColunaED12.Somatorio = False
        ColunaED12.Tabela_Dominio = ""
        ColunaED12.Tag = CType(1, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED12.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED12.Visible = True
        ColunaED12.Width = 85
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "indAtivo"
        ColunaED1.HeaderText = "Ativo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "situacao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 56
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "observacao"
        ColunaED2.HeaderText = "Observação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "observacao"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 90
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "controlePropriedades.ctrDthInc"
        ColunaED3.HeaderText = "Data Inclusão"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthInclusao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 90
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "controlePropriedades.ctrUsuInc"
        ColunaED4.HeaderText = "Operador Inclusão"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "operInclusao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED4.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED4.Visible = True
        ColunaED4.Width = 109
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ColunaED5.HeaderText = "Data Última Alteração"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "dthAlteracao"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED5.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED5.Visible = True
        ColunaED5.Width = 124
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = "controlePropriedades.ctrUsuAtu"
        ColunaED6.HeaderText = "Operador Última Alteração"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "opeAlteracao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED6.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED6.Visible = True
        ColunaED6.Width = 142
        Me.prLstObs.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED11, ColunaED12, ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.prLstObs.ContadorPlural = "itens listados"
        Me.prLstObs.ContadorSingular = "item listado"
        Me.prLstObs.Dialogo = False
        Me.prLstObs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLstObs.ExecutaEventoMenuClick = True
        Me.prLstObs.GridLines = False
        Me.prLstObs.InfoStatus = ""
        Me.prLstObs.ItemEDSelecionado = Nothing
        Me.prLstObs.LaguraBotoesLaterais = CType(75, JalsaRia.enLarguraBotoesLaterais)
        Me.prLstObs.LinhaColunaBaseZERO = True
        Me.prLstObs.ListaDragImage = Nothing
        Me.prLstObs.Location = New System.Drawing.Point(0, 0)
        Me.prLstObs.MultiSelect = True
        Me.prLstObs.Name = "prLstObs"
        Me.prLstObs.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.prLstObs.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLstObs.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLstObs.SelecaoDesabilitada = False
        Me.prLstObs.Size = New System.Drawing.Size(670, 339)
        Me.prLstObs.TabIndex = 0
        Me.prLstObs.TemCriterios = False
        Me.prLstObs.TotalizacaoAtiva = False
        Me.prLstObs.UseWaitCursor = Nothing
        '
        'frmObservacaoCondutorLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 339)
        Me.Controls.Add(Me.prLstObs)
        Me.MinimumSize = New System.Drawing.Size(591, 264)
        Me.Name = "frmObservacaoCondutorLista"
        Me.Text = "Lista Observação Condutor"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents prLstObs As JalsaRia.prLista
End Class
