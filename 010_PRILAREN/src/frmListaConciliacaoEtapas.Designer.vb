<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaConciliacaoEtapas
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.prConciliacaoEtapas = New JalsaRia.prLista()
        Me.prUF = New JalsaRia.prUF()
        Me.prCodBcaUF = New JalsaRia.prTextBox()
        Me.prCodBcaRS = New JalsaRia.prTextBox()
        Me.prConciliacaoEtapas.SuspendLayout()
        Me.SuspendLayout()
        '
        'prConciliacaoEtapas
        '
        Me.prConciliacaoEtapas.AccessibleRole = Nothing
        Me.prConciliacaoEtapas.AlturaCriterio = 88
        Me.prConciliacaoEtapas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.prConciliacaoEtapas.AutoScrollMargin = Nothing
        Me.prConciliacaoEtapas.AutoScrollMinSize = Nothing
        Me.prConciliacaoEtapas.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prConciliacaoEtapas.BackgroundImage = Nothing
        Me.prConciliacaoEtapas.BackgroundImageLayout = Nothing
        Me.prConciliacaoEtapas.BarraCriteriosInfoMsg = Nothing
        Me.prConciliacaoEtapas.BarraCriteriosSSTab = Nothing
        Me.prConciliacaoEtapas.BarraStatus = True
        Me.prConciliacaoEtapas.BorderStyle = Nothing
        Me.prConciliacaoEtapas.BotaoDetalhesAlturaBotao = 23
        Me.prConciliacaoEtapas.BotaoDetalhesGerarBotao = True
        Me.prConciliacaoEtapas.BotaoDetalhesTitulo = "Detalhes..."
        Me.prConciliacaoEtapas.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prConciliacaoEtapas.BotaoDetalhesToolTip = "Detalhes"
        Me.prConciliacaoEtapas.BotaoDetalhesVisible = False
        Me.prConciliacaoEtapas.BotaoEditarAlturaBotao = 23
        Me.prConciliacaoEtapas.BotaoEditarGerarBotao = True
        Me.prConciliacaoEtapas.BotaoEditarTitulo = "Editar..."
        Me.prConciliacaoEtapas.BotaoEditarTituloBotao = "Editar..."
        Me.prConciliacaoEtapas.BotaoEditarToolTip = "Editar"
        Me.prConciliacaoEtapas.BotaoEditarVisible = False
        Me.prConciliacaoEtapas.BotaoExcluirAlturaBotao = 23
        Me.prConciliacaoEtapas.BotaoExcluirGerarBotao = True
        Me.prConciliacaoEtapas.BotaoExcluirTitulo = "Excluir"
        Me.prConciliacaoEtapas.BotaoExcluirTituloBotao = "Excluir"
        Me.prConciliacaoEtapas.BotaoExcluirToolTip = "Excluir"
        Me.prConciliacaoEtapas.BotaoExcluirVisible = True
        Me.prConciliacaoEtapas.BotaoImprimirEnable = False
        Me.prConciliacaoEtapas.BotaoImprimirText = "Imprimir"
        Me.prConciliacaoEtapas.BotaoImprimirVisible = False
        Me.prConciliacaoEtapas.BotaoLimparVisible = True
        Me.prConciliacaoEtapas.BotaoLocalizarDefault = False
        Me.prConciliacaoEtapas.BotaoLocalizarEnable = True
        Me.prConciliacaoEtapas.BotaoLocalizarText = "Localizar"
        Me.prConciliacaoEtapas.BotaoLocalizarVisible = True
        Me.prConciliacaoEtapas.BotaoMovBaixo = True
        Me.prConciliacaoEtapas.BotaoMovCima = True
        Me.prConciliacaoEtapas.BotaoNovoAlturaBotao = 23
        Me.prConciliacaoEtapas.BotaoNovoGerarBotao = True
        Me.prConciliacaoEtapas.BotaoNovoTitulo = "Novo..."
        Me.prConciliacaoEtapas.BotaoNovoTituloBotao = "Novo..."
        Me.prConciliacaoEtapas.BotaoNovoToolTip = "Novo"
        Me.prConciliacaoEtapas.BotaoNovoVisible = True
        Me.prConciliacaoEtapas.BotaoOkEnabled = True
        Me.prConciliacaoEtapas.BotaoOkTitulo = "OK"
        Me.prConciliacaoEtapas.BotaoRodapeEnable = False
        Me.prConciliacaoEtapas.BotaoRodapeText = "Mais"
        Me.prConciliacaoEtapas.BotaoRodapeVisible = False
        Me.prConciliacaoEtapas.BotoesAlinharAoTopoDoGrid = True
        Me.prConciliacaoEtapas.BotoesFecharAjuda = True
        Me.prConciliacaoEtapas.BotoesLaterais = True
        Me.prConciliacaoEtapas.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prConciliacaoEtapas.CabecalhoColunasVisivel = True
        Me.prConciliacaoEtapas.CabecalhoMultiLinha = False
        Me.prConciliacaoEtapas.CabecalhoTituloImpressao = Nothing
        Me.prConciliacaoEtapas.CausesValidation = Nothing
        Me.prConciliacaoEtapas.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "uf"
        ColunaED1.HeaderText = "UF"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "UF"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 46
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "codEtapaBcaRS"
        ColunaED2.HeaderText = "Cod. Etapa BCA / RS"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "codEtapaBcaRS"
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
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "codEtapaBcaUF"
        ColunaED3.HeaderText = "Cód. Etapa BCA / UF"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "codEtapaBcaUF"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.prConciliacaoEtapas.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.prConciliacaoEtapas.ContadorPlural = "itens listados"
        Me.prConciliacaoEtapas.ContadorSingular = "item listado"
        Me.prConciliacaoEtapas.Controls.Add(Me.prUF)
        Me.prConciliacaoEtapas.Controls.Add(Me.prCodBcaUF)
        Me.prConciliacaoEtapas.Controls.Add(Me.prCodBcaRS)
        Me.prConciliacaoEtapas.Dialogo = False
        Me.prConciliacaoEtapas.ExecutaEventoMenuClick = True
        Me.prConciliacaoEtapas.GridLines = False
        Me.prConciliacaoEtapas.InfoStatus = ""
        Me.prConciliacaoEtapas.ItemEDSelecionado = Nothing
        Me.prConciliacaoEtapas.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prConciliacaoEtapas.LinhaColunaBaseZERO = True
        Me.prConciliacaoEtapas.ListaDragImage = Nothing
        Me.prConciliacaoEtapas.Location = New System.Drawing.Point(1, 1)
        Me.prConciliacaoEtapas.MultiSelect = True
        Me.prConciliacaoEtapas.Name = "prConciliacaoEtapas"
        Me.prConciliacaoEtapas.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prConciliacaoEtapas.PermitirExclusaoLinhasPeloUsuario = False
        Me.prConciliacaoEtapas.PermitirInclusaoLinhasPeloUsuario = False
        Me.prConciliacaoEtapas.SelecaoDesabilitada = False
        Me.prConciliacaoEtapas.Size = New System.Drawing.Size(767, 524)
        Me.prConciliacaoEtapas.TabIndex = 0
        Me.prConciliacaoEtapas.TemCriterios = True
        Me.prConciliacaoEtapas.TotalizacaoAtiva = False
        Me.prConciliacaoEtapas.UseWaitCursor = Nothing
        '
        'prUF
        '
        Me.prUF.BackColor = System.Drawing.Color.Transparent
        Me.prUF.LabelText = "UF:"
        Me.prUF.LeftControl = 110
        Me.prUF.Location = New System.Drawing.Point(11, 10)
        Me.prUF.MaximumSize = New System.Drawing.Size(0, 21)
        Me.prUF.MinimumSize = New System.Drawing.Size(80, 21)
        Me.prUF.MostrarUfEstrangeira = False
        Me.prUF.MostrarUFsRENAINF = False
        Me.prUF.Name = "prUF"
        Me.prUF.ReadOnly = False
        Me.prUF.ReadOnly_ = False
        Me.prUF.Size = New System.Drawing.Size(165, 21)
        Me.prUF.TabIndex = 0
        Me.prUF.Value = ""
        '
        'prCodBcaUF
        '
        Me.prCodBcaUF.AccessibleRole = Nothing
        Me.prCodBcaUF.AceitaAcentos = True
        Me.prCodBcaUF.AutoCompleteMask = False
        Me.prCodBcaUF.AutoScrollMargin = Nothing
        Me.prCodBcaUF.AutoScrollMinSize = Nothing
        Me.prCodBcaUF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodBcaUF.BackColor = System.Drawing.Color.Transparent
        Me.prCodBcaUF.BackgroundImage = Nothing
        Me.prCodBcaUF.BackgroundImageLayout = Nothing
        Me.prCodBcaUF.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodBcaUF.BorderStyle = Nothing
        Me.prCodBcaUF.CausesValidation = Nothing
        Me.prCodBcaUF.ComMascara = False
        Me.prCodBcaUF.LabelText = "Cód. Etapa BCA UF:"
        Me.prCodBcaUF.LeftControl = 110
        Me.prCodBcaUF.LimpaQuandoZero = True
        Me.prCodBcaUF.Location = New System.Drawing.Point(11, 63)
        Me.prCodBcaUF.Mask = ""
        Me.prCodBcaUF.MaxLenght = 6
        Me.prCodBcaUF.MaxLength = 6
        Me.prCodBcaUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodBcaUF.Multiline = False
        Me.prCodBcaUF.Name = "prCodBcaUF"
        Me.prCodBcaUF.NoBorderReadOnly = False
        Me.prCodBcaUF.ReadOnly = False
        Me.prCodBcaUF.ReadOnly_ = False
        Me.prCodBcaUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodBcaUF.SelectedText = ""
        Me.prCodBcaUF.SelectionLength = 0
        Me.prCodBcaUF.SelectionStart = 0
        Me.prCodBcaUF.Size = New System.Drawing.Size(190, 20)
        Me.prCodBcaUF.SomenteMaiusculas = True
        Me.prCodBcaUF.TabelaAceitos = ""
        Me.prCodBcaUF.TabelaNaoAceitos = ""
        Me.prCodBcaUF.TabIndex = 2
        Me.prCodBcaUF.TextValor = 0
        Me.prCodBcaUF.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodBcaUF.UsarAceitosNaoAceitos = False
        Me.prCodBcaUF.UseWaitCursor = Nothing
        Me.prCodBcaUF.VlrMaxDecimais = CType(0, Short)
        Me.prCodBcaUF.VlrMaxTamanho = CType(0, Short)
        '
        'prCodBcaRS
        '
        Me.prCodBcaRS.AccessibleRole = Nothing
        Me.prCodBcaRS.AceitaAcentos = True
        Me.prCodBcaRS.AutoCompleteMask = False
        Me.prCodBcaRS.AutoScrollMargin = Nothing
        Me.prCodBcaRS.AutoScrollMinSize = Nothing
        Me.prCodBcaRS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prCodBcaRS.BackColor = System.Drawing.Color.Transparent
        Me.prCodBcaRS.BackgroundImage = Nothing
        Me.prCodBcaRS.BackgroundImageLayout = Nothing
        Me.prCodBcaRS.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prCodBcaRS.BorderStyle = Nothing
        Me.prCodBcaRS.CausesValidation = Nothing
        Me.prCodBcaRS.ComMascara = False
        Me.prCodBcaRS.LabelText = "Cód. Etapa BCA RS:"
        Me.prCodBcaRS.LeftControl = 110
        Me.prCodBcaRS.LimpaQuandoZero = True
        Me.prCodBcaRS.Location = New System.Drawing.Point(11, 37)
        Me.prCodBcaRS.Mask = ""
        Me.prCodBcaRS.MaxLenght = 6
        Me.prCodBcaRS.MaxLength = 6
        Me.prCodBcaRS.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prCodBcaRS.Multiline = False
        Me.prCodBcaRS.Name = "prCodBcaRS"
        Me.prCodBcaRS.NoBorderReadOnly = False
        Me.prCodBcaRS.ReadOnly = False
        Me.prCodBcaRS.ReadOnly_ = False
        Me.prCodBcaRS.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prCodBcaRS.SelectedText = ""
        Me.prCodBcaRS.SelectionLength = 0
        Me.prCodBcaRS.SelectionStart = 0
        Me.prCodBcaRS.Size = New System.Drawing.Size(190, 20)
        Me.prCodBcaRS.SomenteMaiusculas = True
        Me.prCodBcaRS.TabelaAceitos = ""
        Me.prCodBcaRS.TabelaNaoAceitos = ""
        Me.prCodBcaRS.TabIndex = 1
        Me.prCodBcaRS.TextValor = 0
        Me.prCodBcaRS.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        Me.prCodBcaRS.UsarAceitosNaoAceitos = False
        Me.prCodBcaRS.UseWaitCursor = Nothing
        Me.prCodBcaRS.VlrMaxDecimais = CType(0, Short)
        Me.prCodBcaRS.VlrMaxTamanho = CType(0, Short)
        '
        'frmListaConciliacaoEtapas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 527)
        Me.Controls.Add(Me.prConciliacaoEtapas)
        Me.MinimumSize = New System.Drawing.Size(633, 340)
        Me.Name = "frmListaConciliacaoEtapas"
        Me.Text = "Conciliação de Etapas da BCA"
        Me.prConciliacaoEtapas.ResumeLayout(False)
        Me.prConciliacaoEtapas.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prConciliacaoEtapas As JalsaRia.prLista
    Friend WithEvents prCodBcaUF As JalsaRia.prTextBox
    Friend WithEvents prCodBcaRS As JalsaRia.prTextBox
    Friend WithEvents prUF As JalsaRia.prUF
End Class
