<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAndamentosProcessoLista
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
        Me.prListaAndamentos = New JalsaRia.prLista()
        Me.cmbCodProcPen = New JalsaRia.prCombo()
        Me.prListaAndamentos.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaAndamentos
        '
        Me.prListaAndamentos.AccessibleRole = Nothing
        Me.prListaAndamentos.AlturaCriterio = 80
        Me.prListaAndamentos.AutoScrollMargin = Nothing
        Me.prListaAndamentos.AutoScrollMinSize = Nothing
        Me.prListaAndamentos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaAndamentos.BackgroundImage = Nothing
        Me.prListaAndamentos.BackgroundImageLayout = Nothing
        Me.prListaAndamentos.BarraCriteriosInfoMsg = Nothing
        Me.prListaAndamentos.BarraCriteriosSSTab = Nothing
        Me.prListaAndamentos.BarraStatus = True
        Me.prListaAndamentos.BorderStyle = Nothing
        Me.prListaAndamentos.BotaoDetalhesAlturaBotao = 23
        Me.prListaAndamentos.BotaoDetalhesGerarBotao = True
        Me.prListaAndamentos.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaAndamentos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaAndamentos.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaAndamentos.BotaoDetalhesVisible = False
        Me.prListaAndamentos.BotaoEditarAlturaBotao = 23
        Me.prListaAndamentos.BotaoEditarGerarBotao = True
        Me.prListaAndamentos.BotaoEditarTitulo = "Editar..."
        Me.prListaAndamentos.BotaoEditarTituloBotao = "Editar..."
        Me.prListaAndamentos.BotaoEditarToolTip = "Editar"
        Me.prListaAndamentos.BotaoEditarVisible = True
        Me.prListaAndamentos.BotaoExcluirAlturaBotao = 23
        Me.prListaAndamentos.BotaoExcluirGerarBotao = True
        Me.prListaAndamentos.BotaoExcluirTitulo = "Excluir"
        Me.prListaAndamentos.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaAndamentos.BotaoExcluirToolTip = "Excluir"
        Me.prListaAndamentos.BotaoExcluirVisible = True
        Me.prListaAndamentos.BotaoImprimirEnable = False
        Me.prListaAndamentos.BotaoImprimirText = "Imprimir"
        Me.prListaAndamentos.BotaoImprimirVisible = True
        Me.prListaAndamentos.BotaoLimparVisible = True
        Me.prListaAndamentos.BotaoLocalizarDefault = False
        Me.prListaAndamentos.BotaoLocalizarEnable = True
        Me.prListaAndamentos.BotaoLocalizarText = "Localizar"
        Me.prListaAndamentos.BotaoLocalizarVisible = True
        Me.prListaAndamentos.BotaoMovBaixo = True
        Me.prListaAndamentos.BotaoMovCima = True
        Me.prListaAndamentos.BotaoNovoAlturaBotao = 23
        Me.prListaAndamentos.BotaoNovoGerarBotao = True
        Me.prListaAndamentos.BotaoNovoTitulo = "Novo..."
        Me.prListaAndamentos.BotaoNovoTituloBotao = "Novo..."
        Me.prListaAndamentos.BotaoNovoToolTip = "Novo"
        Me.prListaAndamentos.BotaoNovoVisible = True
        Me.prListaAndamentos.BotaoOkEnabled = True
        Me.prListaAndamentos.BotaoOkTitulo = "OK"
        Me.prListaAndamentos.BotaoRodapeEnable = False
        Me.prListaAndamentos.BotaoRodapeText = "Mais"
        Me.prListaAndamentos.BotaoRodapeVisible = True
        Me.prListaAndamentos.BotoesAlinharAoTopoDoGrid = True
        Me.prListaAndamentos.BotoesFecharAjuda = True
        Me.prListaAndamentos.BotoesLaterais = True
        Me.prListaAndamentos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaAndamentos.CabecalhoColunasVisivel = True
        Me.prListaAndamentos.CabecalhoMultiLinha = False
        Me.prListaAndamentos.CabecalhoTituloImpressao = Nothing
        Me.prListaAndamentos.CausesValidation = Nothing
        Me.prListaAndamentos.CheckBoxes = False
        Me.prListaAndamentos.ContadorPlural = "itens listados"
        Me.prListaAndamentos.ContadorSingular = "item listado"
        Me.prListaAndamentos.Controls.Add(Me.cmbCodProcPen)
        Me.prListaAndamentos.Dialogo = False
        Me.prListaAndamentos.ExecutaEventoMenuClick = True
        Me.prListaAndamentos.GridLines = False
        Me.prListaAndamentos.InfoStatus = ""
        Me.prListaAndamentos.ItemEDSelecionado = Nothing
        Me.prListaAndamentos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prListaAndamentos.LinhaColunaBaseZERO = True
        Me.prListaAndamentos.ListaDragImage = Nothing
        Me.prListaAndamentos.Location = New System.Drawing.Point(2, 2)
        Me.prListaAndamentos.MultiSelect = True
        Me.prListaAndamentos.Name = "prListaAndamentos"
        Me.prListaAndamentos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaAndamentos.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaAndamentos.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaAndamentos.SelecaoDesabilitada = False
        Me.prListaAndamentos.Size = New System.Drawing.Size(790, 509)
        Me.prListaAndamentos.TabIndex = 0
        Me.prListaAndamentos.TemCriterios = True
        Me.prListaAndamentos.TotalizacaoAtiva = False
        Me.prListaAndamentos.UseWaitCursor = Nothing
        '
        'cmbCodProcPen
        '
        Me.cmbCodProcPen.AceitaAcentos = True
        Me.cmbCodProcPen.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbCodProcPen.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbCodProcPen.ChaveHistorico = "GPNPesquisaProcesso"
        Me.cmbCodProcPen.ColDelim = "|"
        Me.cmbCodProcPen.DisplayMember = ""
        Me.cmbCodProcPen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cmbCodProcPen.LabelText = "Código Processo Penalidade: "
        Me.cmbCodProcPen.LeftControl = 150
        Me.cmbCodProcPen.ListIndex = -1
        Me.cmbCodProcPen.Location = New System.Drawing.Point(10, 30)
        Me.cmbCodProcPen.MaxLength = 12
        Me.cmbCodProcPen.Name = "cmbCodProcPen"
        Me.cmbCodProcPen.ReadOnly = False
        Me.cmbCodProcPen.ReadOnly_ = False
        Me.cmbCodProcPen.SelectedIndex = -1
        Me.cmbCodProcPen.SelectedItem = Nothing
        Me.cmbCodProcPen.SelectionLength = -1
        Me.cmbCodProcPen.SelectionStart = -1
        Me.cmbCodProcPen.Size = New System.Drawing.Size(273, 21)
        Me.cmbCodProcPen.SomenteMaiusculas = False
        Me.cmbCodProcPen.Sorted = False
        Me.cmbCodProcPen.TabIndex = 43
        Me.cmbCodProcPen.Tipo = JalsaRia.CFunGen.enTipo.Alfanumerico
        Me.cmbCodProcPen.UsarHistorico = True
        Me.cmbCodProcPen.Value = Nothing
        Me.cmbCodProcPen.ValueCol = 1
        Me.cmbCodProcPen.ValueMember = ""
        '
        'frmAndamentosProcessoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 509)
        Me.Controls.Add(Me.prListaAndamentos)
        Me.MinimumSize = New System.Drawing.Size(636, 336)
        Me.Name = "frmAndamentosProcessoLista"
        Me.Text = "Andamentos do Processo"
        Me.prListaAndamentos.ResumeLayout(False)
        Me.prListaAndamentos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaAndamentos As JalsaRia.prLista
    Friend WithEvents cmbCodProcPen As JalsaRia.prCombo

End Class
