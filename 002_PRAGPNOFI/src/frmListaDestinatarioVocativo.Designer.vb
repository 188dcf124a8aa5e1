<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaDestinatarioVocativo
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
        Me.prListaDestVocativo = New JalsaRia.prLista
        Me.chkInativos = New System.Windows.Forms.CheckBox
        Me.prListaDestVocativo.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaDestVocativo
        '
        Me.prListaDestVocativo.AccessibleRole = Nothing
        Me.prListaDestVocativo.AlturaCriterio = 88
        Me.prListaDestVocativo.AutoScrollMargin = Nothing
        Me.prListaDestVocativo.AutoScrollMinSize = Nothing
        Me.prListaDestVocativo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaDestVocativo.BackgroundImage = Nothing
        Me.prListaDestVocativo.BackgroundImageLayout = Nothing
        Me.prListaDestVocativo.BarraCriteriosInfoMsg = Nothing
        Me.prListaDestVocativo.BarraCriteriosSSTab = Nothing
        Me.prListaDestVocativo.BarraStatus = True
        Me.prListaDestVocativo.BorderStyle = Nothing
        Me.prListaDestVocativo.BotaoDetalhesAlturaBotao = 23
        Me.prListaDestVocativo.BotaoDetalhesGerarBotao = True
        Me.prListaDestVocativo.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaDestVocativo.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaDestVocativo.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaDestVocativo.BotaoDetalhesVisible = True
        Me.prListaDestVocativo.BotaoEditarAlturaBotao = 23
        Me.prListaDestVocativo.BotaoEditarGerarBotao = True
        Me.prListaDestVocativo.BotaoEditarTitulo = "Editar..."
        Me.prListaDestVocativo.BotaoEditarTituloBotao = "Editar..."
        Me.prListaDestVocativo.BotaoEditarToolTip = "Editar"
        Me.prListaDestVocativo.BotaoEditarVisible = True
        Me.prListaDestVocativo.BotaoExcluirAlturaBotao = 23
        Me.prListaDestVocativo.BotaoExcluirGerarBotao = True
        Me.prListaDestVocativo.BotaoExcluirTitulo = "Excluir"
        Me.prListaDestVocativo.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaDestVocativo.BotaoExcluirToolTip = "Excluir"
        Me.prListaDestVocativo.BotaoExcluirVisible = True
        Me.prListaDestVocativo.BotaoImprimirEnable = False
        Me.prListaDestVocativo.BotaoImprimirText = "Imprimir"
        Me.prListaDestVocativo.BotaoImprimirVisible = True
        Me.prListaDestVocativo.BotaoLimparVisible = True
        Me.prListaDestVocativo.BotaoLocalizarDefault = False
        Me.prListaDestVocativo.BotaoLocalizarEnable = True
        Me.prListaDestVocativo.BotaoLocalizarText = "Localizar"
        Me.prListaDestVocativo.BotaoLocalizarVisible = True
        Me.prListaDestVocativo.BotaoMovBaixo = True
        Me.prListaDestVocativo.BotaoMovCima = True
        Me.prListaDestVocativo.BotaoNovoAlturaBotao = 23
        Me.prListaDestVocativo.BotaoNovoGerarBotao = True
        Me.prListaDestVocativo.BotaoNovoTitulo = "Novo..."
        Me.prListaDestVocativo.BotaoNovoTituloBotao = "Novo..."
        Me.prListaDestVocativo.BotaoNovoToolTip = "Novo"
        Me.prListaDestVocativo.BotaoNovoVisible = True
        Me.prListaDestVocativo.BotaoOkEnabled = True
        Me.prListaDestVocativo.BotaoOkTitulo = "OK"
        Me.prListaDestVocativo.BotaoRodapeEnable = False
        Me.prListaDestVocativo.BotaoRodapeText = "Mais"
        Me.prListaDestVocativo.BotaoRodapeVisible = True
        Me.prListaDestVocativo.BotoesAlinharAoTopoDoGrid = True
        Me.prListaDestVocativo.BotoesFecharAjuda = True
        Me.prListaDestVocativo.BotoesLaterais = True
        Me.prListaDestVocativo.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaDestVocativo.CabecalhoColunasVisivel = True
        Me.prListaDestVocativo.CabecalhoMultiLinha = False
        Me.prListaDestVocativo.CabecalhoTituloImpressao = Nothing
        Me.prListaDestVocativo.CausesValidation = Nothing
        Me.prListaDestVocativo.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "vocativo"
        ColunaED1.HeaderText = "Vocativo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "vocativo"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "destinatario"
        ColunaED2.HeaderText = "Destinatário"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "destinatario"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "indAtivo"
        ColunaED3.HeaderText = "Ativo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "ativo"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = "S=Sim|N=Não"
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.prListaDestVocativo.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.prListaDestVocativo.ContadorPlural = "itens listados"
        Me.prListaDestVocativo.ContadorSingular = "item listado"
        Me.prListaDestVocativo.Controls.Add(Me.chkInativos)
        Me.prListaDestVocativo.Dialogo = False
        Me.prListaDestVocativo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaDestVocativo.ExecutaEventoMenuClick = True
        Me.prListaDestVocativo.GridLines = False
        Me.prListaDestVocativo.InfoStatus = ""
        Me.prListaDestVocativo.ItemEDSelecionado = Nothing
        Me.prListaDestVocativo.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.prListaDestVocativo.LinhaColunaBaseZERO = True
        Me.prListaDestVocativo.ListaDragImage = Nothing
        Me.prListaDestVocativo.Location = New System.Drawing.Point(0, 0)
        Me.prListaDestVocativo.MultiSelect = True
        Me.prListaDestVocativo.Name = "prListaDestVocativo"
        Me.prListaDestVocativo.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaDestVocativo.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaDestVocativo.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaDestVocativo.SelecaoDesabilitada = False
        Me.prListaDestVocativo.Size = New System.Drawing.Size(637, 264)
        Me.prListaDestVocativo.TabIndex = 0
        Me.prListaDestVocativo.TemCriterios = False
        Me.prListaDestVocativo.TotalizacaoAtiva = False
        Me.prListaDestVocativo.UseWaitCursor = Nothing
        '
        'chkInativos
        '
        Me.chkInativos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInativos.AutoSize = True
        Me.chkInativos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInativos.Location = New System.Drawing.Point(528, 196)
        Me.chkInativos.Name = "chkInativos"
        Me.chkInativos.Size = New System.Drawing.Size(106, 17)
        Me.chkInativos.TabIndex = 45
        Me.chkInativos.Text = "Listar Inativos"
        Me.chkInativos.UseVisualStyleBackColor = True
        '
        'frmListaDestinatarioVocativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 264)
        Me.Controls.Add(Me.prListaDestVocativo)
        Me.MinimumSize = New System.Drawing.Size(455, 264)
        Me.Name = "frmListaDestinatarioVocativo"
        Me.Text = "Lista Destinatário Vocativo"
        Me.prListaDestVocativo.ResumeLayout(False)
        Me.prListaDestVocativo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaDestVocativo As JalsaRia.prLista
    Friend WithEvents chkInativos As System.Windows.Forms.CheckBox
End Class
