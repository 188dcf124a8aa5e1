<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaTipoOrgaoOficial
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
        Me.prListaTipoOrgao = New JalsaRia.prLista
        Me.chkInativos = New System.Windows.Forms.CheckBox
        Me.prListaTipoOrgao.SuspendLayout()
        Me.SuspendLayout()
        '
        'prListaTipoOrgao
        '
        Me.prListaTipoOrgao.AccessibleRole = Nothing
        Me.prListaTipoOrgao.AlturaCriterio = 88
        Me.prListaTipoOrgao.AutoScrollMargin = Nothing
        Me.prListaTipoOrgao.AutoScrollMinSize = Nothing
        Me.prListaTipoOrgao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prListaTipoOrgao.BackgroundImage = Nothing
        Me.prListaTipoOrgao.BackgroundImageLayout = Nothing
        Me.prListaTipoOrgao.BarraCriteriosInfoMsg = Nothing
        Me.prListaTipoOrgao.BarraCriteriosSSTab = Nothing
        Me.prListaTipoOrgao.BarraStatus = True
        Me.prListaTipoOrgao.BorderStyle = Nothing
        Me.prListaTipoOrgao.BotaoDetalhesAlturaBotao = 23
        Me.prListaTipoOrgao.BotaoDetalhesGerarBotao = True
        Me.prListaTipoOrgao.BotaoDetalhesTitulo = "Detalhes..."
        Me.prListaTipoOrgao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prListaTipoOrgao.BotaoDetalhesToolTip = "Detalhes"
        Me.prListaTipoOrgao.BotaoDetalhesVisible = True
        Me.prListaTipoOrgao.BotaoEditarAlturaBotao = 23
        Me.prListaTipoOrgao.BotaoEditarGerarBotao = True
        Me.prListaTipoOrgao.BotaoEditarTitulo = "Editar..."
        Me.prListaTipoOrgao.BotaoEditarTituloBotao = "Editar..."
        Me.prListaTipoOrgao.BotaoEditarToolTip = "Editar"
        Me.prListaTipoOrgao.BotaoEditarVisible = True
        Me.prListaTipoOrgao.BotaoExcluirAlturaBotao = 23
        Me.prListaTipoOrgao.BotaoExcluirGerarBotao = True
        Me.prListaTipoOrgao.BotaoExcluirTitulo = "Excluir"
        Me.prListaTipoOrgao.BotaoExcluirTituloBotao = "Excluir"
        Me.prListaTipoOrgao.BotaoExcluirToolTip = "Excluir"
        Me.prListaTipoOrgao.BotaoExcluirVisible = True
        Me.prListaTipoOrgao.BotaoImprimirEnable = False
        Me.prListaTipoOrgao.BotaoImprimirText = "Imprimir"
        Me.prListaTipoOrgao.BotaoImprimirVisible = True
        Me.prListaTipoOrgao.BotaoLimparVisible = True
        Me.prListaTipoOrgao.BotaoLocalizarDefault = False
        Me.prListaTipoOrgao.BotaoLocalizarEnable = True
        Me.prListaTipoOrgao.BotaoLocalizarText = "Localizar"
        Me.prListaTipoOrgao.BotaoLocalizarVisible = True
        Me.prListaTipoOrgao.BotaoMovBaixo = True
        Me.prListaTipoOrgao.BotaoMovCima = True
        Me.prListaTipoOrgao.BotaoNovoAlturaBotao = 23
        Me.prListaTipoOrgao.BotaoNovoGerarBotao = True
        Me.prListaTipoOrgao.BotaoNovoTitulo = "Novo..."
        Me.prListaTipoOrgao.BotaoNovoTituloBotao = "Novo..."
        Me.prListaTipoOrgao.BotaoNovoToolTip = "Novo"
        Me.prListaTipoOrgao.BotaoNovoVisible = True
        Me.prListaTipoOrgao.BotaoOkEnabled = True
        Me.prListaTipoOrgao.BotaoOkTitulo = "OK"
        Me.prListaTipoOrgao.BotaoRodapeEnable = False
        Me.prListaTipoOrgao.BotaoRodapeText = "Mais"
        Me.prListaTipoOrgao.BotaoRodapeVisible = True
        Me.prListaTipoOrgao.BotoesAlinharAoTopoDoGrid = True
        Me.prListaTipoOrgao.BotoesFecharAjuda = True
        Me.prListaTipoOrgao.BotoesLaterais = True
        Me.prListaTipoOrgao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prListaTipoOrgao.CabecalhoColunasVisivel = True
        Me.prListaTipoOrgao.CabecalhoMultiLinha = False
        Me.prListaTipoOrgao.CabecalhoTituloImpressao = Nothing
        Me.prListaTipoOrgao.CausesValidation = Nothing
        Me.prListaTipoOrgao.CheckBoxes = False
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "sigla"
        ColunaED1.HeaderText = "Sigla"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "sigla"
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
        ColunaED2.DataPropertyName = "descricao"
        ColunaED2.HeaderText = "Descrição"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "descricao"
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
        Me.prListaTipoOrgao.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.prListaTipoOrgao.ContadorPlural = "itens listados"
        Me.prListaTipoOrgao.ContadorSingular = "item listado"
        Me.prListaTipoOrgao.Controls.Add(Me.chkInativos)
        Me.prListaTipoOrgao.Dialogo = False
        Me.prListaTipoOrgao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prListaTipoOrgao.ExecutaEventoMenuClick = True
        Me.prListaTipoOrgao.GridLines = False
        Me.prListaTipoOrgao.InfoStatus = ""
        Me.prListaTipoOrgao.ItemEDSelecionado = Nothing
        Me.prListaTipoOrgao.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.prListaTipoOrgao.LinhaColunaBaseZERO = True
        Me.prListaTipoOrgao.ListaDragImage = Nothing
        Me.prListaTipoOrgao.Location = New System.Drawing.Point(0, 0)
        Me.prListaTipoOrgao.MultiSelect = True
        Me.prListaTipoOrgao.Name = "prListaTipoOrgao"
        Me.prListaTipoOrgao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prListaTipoOrgao.PermitirExclusaoLinhasPeloUsuario = False
        Me.prListaTipoOrgao.PermitirInclusaoLinhasPeloUsuario = False
        Me.prListaTipoOrgao.SelecaoDesabilitada = False
        Me.prListaTipoOrgao.Size = New System.Drawing.Size(648, 300)
        Me.prListaTipoOrgao.TabIndex = 0
        Me.prListaTipoOrgao.TemCriterios = False
        Me.prListaTipoOrgao.TotalizacaoAtiva = False
        Me.prListaTipoOrgao.UseWaitCursor = Nothing
        '
        'chkInativos
        '
        Me.chkInativos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInativos.AutoSize = True
        Me.chkInativos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInativos.Location = New System.Drawing.Point(539, 200)
        Me.chkInativos.Name = "chkInativos"
        Me.chkInativos.Size = New System.Drawing.Size(106, 17)
        Me.chkInativos.TabIndex = 43
        Me.chkInativos.Text = "Listar Inativos"
        Me.chkInativos.UseVisualStyleBackColor = True
        '
        'frmListaTipoOrgaoOficial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 300)
        Me.Controls.Add(Me.prListaTipoOrgao)
        Me.MinimumSize = New System.Drawing.Size(633, 336)
        Me.Name = "frmListaTipoOrgaoOficial"
        Me.Text = "Lista Tipo Órgão Oficial"
        Me.prListaTipoOrgao.ResumeLayout(False)
        Me.prListaTipoOrgao.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prListaTipoOrgao As JalsaRia.prLista
    Friend WithEvents chkInativos As System.Windows.Forms.CheckBox
End Class
