<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutosSemInstLista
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
        Me.prLstAutoInfr = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prLstAutoInfr
        '
        Me.prLstAutoInfr.AccessibleRole = Nothing
        Me.prLstAutoInfr.AlturaCriterio = 88
        Me.prLstAutoInfr.AutoScrollMargin = Nothing
        Me.prLstAutoInfr.AutoScrollMinSize = Nothing
        Me.prLstAutoInfr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prLstAutoInfr.BackgroundImage = Nothing
        Me.prLstAutoInfr.BackgroundImageLayout = Nothing
        Me.prLstAutoInfr.BarraCriteriosInfoMsg = Nothing
        Me.prLstAutoInfr.BarraCriteriosSSTab = Nothing
        Me.prLstAutoInfr.BarraStatus = True
        Me.prLstAutoInfr.BorderStyle = Nothing
        Me.prLstAutoInfr.BotaoDetalhesAlturaBotao = 23
        Me.prLstAutoInfr.BotaoDetalhesGerarBotao = True
        Me.prLstAutoInfr.BotaoDetalhesTitulo = "Detalhes..."
        Me.prLstAutoInfr.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prLstAutoInfr.BotaoDetalhesToolTip = "Detalhes"
        Me.prLstAutoInfr.BotaoDetalhesVisible = True
        Me.prLstAutoInfr.BotaoEditarAlturaBotao = 23
        Me.prLstAutoInfr.BotaoEditarGerarBotao = True
        Me.prLstAutoInfr.BotaoEditarTitulo = "Editar..."
        Me.prLstAutoInfr.BotaoEditarTituloBotao = "Editar..."
        Me.prLstAutoInfr.BotaoEditarToolTip = "Editar"
        Me.prLstAutoInfr.BotaoEditarVisible = True
        Me.prLstAutoInfr.BotaoExcluirAlturaBotao = 23
        Me.prLstAutoInfr.BotaoExcluirGerarBotao = True
        Me.prLstAutoInfr.BotaoExcluirTitulo = "Excluir"
        Me.prLstAutoInfr.BotaoExcluirTituloBotao = "Excluir"
        Me.prLstAutoInfr.BotaoExcluirToolTip = "Excluir"
        Me.prLstAutoInfr.BotaoExcluirVisible = False
        Me.prLstAutoInfr.BotaoImprimirEnable = False
        Me.prLstAutoInfr.BotaoImprimirText = "Imprimir"
        Me.prLstAutoInfr.BotaoImprimirVisible = True
        Me.prLstAutoInfr.BotaoLimparVisible = True
        Me.prLstAutoInfr.BotaoLocalizarDefault = False
        Me.prLstAutoInfr.BotaoLocalizarEnable = True
        Me.prLstAutoInfr.BotaoLocalizarText = "Localizar"
        Me.prLstAutoInfr.BotaoLocalizarVisible = True
        Me.prLstAutoInfr.BotaoMovBaixo = True
        Me.prLstAutoInfr.BotaoMovCima = True
        Me.prLstAutoInfr.BotaoNovoAlturaBotao = 23
        Me.prLstAutoInfr.BotaoNovoGerarBotao = True
        Me.prLstAutoInfr.BotaoNovoTitulo = "Novo..."
        Me.prLstAutoInfr.BotaoNovoTituloBotao = "Novo..."
        Me.prLstAutoInfr.BotaoNovoToolTip = "Novo"
        Me.prLstAutoInfr.BotaoNovoVisible = True
        Me.prLstAutoInfr.BotaoOkEnabled = True
        Me.prLstAutoInfr.BotaoOkTitulo = "OK"
        Me.prLstAutoInfr.BotaoRodapeEnable = False
        Me.prLstAutoInfr.BotaoRodapeText = "Mais"
        Me.prLstAutoInfr.BotaoRodapeVisible = True
        Me.prLstAutoInfr.BotoesAlinharAoTopoDoGrid = True
        Me.prLstAutoInfr.BotoesFecharAjuda = True
        Me.prLstAutoInfr.BotoesLaterais = True
        Me.prLstAutoInfr.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLstAutoInfr.CabecalhoColunasVisivel = True
        Me.prLstAutoInfr.CabecalhoMultiLinha = False
        Me.prLstAutoInfr.CabecalhoTituloImpressao = Nothing
        Me.prLstAutoInfr.CausesValidation = Nothing
        Me.prLstAutoInfr.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "codOatKsit521"
        ColunaED1.HeaderText = "Órgão Autuador"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "orgaoAutuador"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 98
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "nsuAinfrKsit521"
        ColunaED2.HeaderText = "Série Auto"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "serieAuto"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 75
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "dthInicio"
        ColunaED3.HeaderText = "Data Início Vigência"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthInicio"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 118
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "dthFim"
        ColunaED4.HeaderText = "Data Fim Vigência"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "dthFim"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 108
        Me.prLstAutoInfr.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.prLstAutoInfr.ContadorPlural = "itens listados"
        Me.prLstAutoInfr.ContadorSingular = "item listado"
        Me.prLstAutoInfr.Dialogo = False
        Me.prLstAutoInfr.ExecutaEventoMenuClick = True
        Me.prLstAutoInfr.GridLines = False
        Me.prLstAutoInfr.InfoStatus = ""
        Me.prLstAutoInfr.ItemEDSelecionado = Nothing
        Me.prLstAutoInfr.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLstAutoInfr.LinhaColunaBaseZERO = True
        Me.prLstAutoInfr.ListaDragImage = Nothing
        Me.prLstAutoInfr.Location = New System.Drawing.Point(0, 0)
        Me.prLstAutoInfr.MultiSelect = True
        Me.prLstAutoInfr.Name = "prLstAutoInfr"
        Me.prLstAutoInfr.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLstAutoInfr.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLstAutoInfr.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLstAutoInfr.SelecaoDesabilitada = False
        Me.prLstAutoInfr.Size = New System.Drawing.Size(706, 333)
        Me.prLstAutoInfr.TabIndex = 0
        Me.prLstAutoInfr.TemCriterios = False
        Me.prLstAutoInfr.TotalizacaoAtiva = False
        Me.prLstAutoInfr.UseWaitCursor = Nothing
        '
        'frmAutosSemInstLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 333)
        Me.Controls.Add(Me.prLstAutoInfr)
        Me.MinimumSize = New System.Drawing.Size(722, 264)
        Me.Name = "frmAutosSemInstLista"
        Me.Text = "Lista Autos de Infração Sem Instauração"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLstAutoInfr As JalsaRia.prLista
End Class
