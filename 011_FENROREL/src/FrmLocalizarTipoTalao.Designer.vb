<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalizarTipoTalao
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
        Dim Coluna1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Coluna2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Coluna3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Coluna4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLocalizarTipoTalao))
        Me.dtgTipoTalao = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'dtgTipoTalao
        '
        Me.dtgTipoTalao.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgTipoTalao.AlturaCriterio = 88
        Me.dtgTipoTalao.TemCriterios = False
        Me.dtgTipoTalao.BarraCriteriosInfoMsg = ""
        Me.dtgTipoTalao.BarraCriteriosSSTab = Nothing
        Me.dtgTipoTalao.BotaoDetalhesAlturaBotao = 23
        Me.dtgTipoTalao.BotaoDetalhesGerarBotao = True
        Me.dtgTipoTalao.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgTipoTalao.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgTipoTalao.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgTipoTalao.BotaoDetalhesVisible = True
        Me.dtgTipoTalao.BotaoEditarAlturaBotao = 23
        Me.dtgTipoTalao.BotaoEditarGerarBotao = True
        Me.dtgTipoTalao.BotaoEditarTitulo = "Editar..."
        Me.dtgTipoTalao.BotaoEditarTituloBotao = "Editar..."
        Me.dtgTipoTalao.BotaoEditarToolTip = "Editar"
        Me.dtgTipoTalao.BotaoEditarVisible = True
        Me.dtgTipoTalao.BotaoExcluirAlturaBotao = 23
        Me.dtgTipoTalao.BotaoExcluirGerarBotao = True
        Me.dtgTipoTalao.BotaoExcluirTitulo = "Excluir"
        Me.dtgTipoTalao.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgTipoTalao.BotaoExcluirToolTip = "Excluir"
        Me.dtgTipoTalao.BotaoExcluirVisible = True
        Me.dtgTipoTalao.BotaoImprimirEnable = False
        Me.dtgTipoTalao.BotaoImprimirText = "Imprimir"
        Me.dtgTipoTalao.BotaoImprimirVisible = False
        Me.dtgTipoTalao.BotaoLimparVisible = False
        Me.dtgTipoTalao.BotaoLocalizarDefault = True
        Me.dtgTipoTalao.BotaoLocalizarEnable = True
        Me.dtgTipoTalao.BotaoLocalizarText = "Localizar"
        Me.dtgTipoTalao.BotaoLocalizarVisible = True
        Me.dtgTipoTalao.BotaoMovBaixo = True
        Me.dtgTipoTalao.BotaoMovCima = True
        Me.dtgTipoTalao.BotaoNovoAlturaBotao = 23
        Me.dtgTipoTalao.BotaoNovoGerarBotao = True
        Me.dtgTipoTalao.BotaoNovoTitulo = "Novo..."
        Me.dtgTipoTalao.BotaoNovoTituloBotao = "Novo..."
        Me.dtgTipoTalao.BotaoNovoToolTip = "Novo"
        Me.dtgTipoTalao.BotaoNovoVisible = True
        Me.dtgTipoTalao.BotaoOkEnabled = True
        Me.dtgTipoTalao.BotaoOkTitulo = "OK"
        Me.dtgTipoTalao.BotaoRodapeEnable = False
        Me.dtgTipoTalao.BotaoRodapeText = "Mais"
        Me.dtgTipoTalao.BotaoRodapeVisible = True
        Me.dtgTipoTalao.BotoesAlinharAoTopoDoGrid = True
        Me.dtgTipoTalao.BotoesFecharAjuda = True
        Me.dtgTipoTalao.BotoesLaterais = True
        Me.dtgTipoTalao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgTipoTalao.CabecalhoMultiLinha = False
        Me.dtgTipoTalao.CheckBoxes = False
        Me.dtgTipoTalao.CabecalhoColunasVisivel = True
        Coluna1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna1.ColunaFinal = -1
        Coluna1.ColunaInicial = -1
        Coluna1.ColunaPai = ""
        Coluna1.DataPropertyName = ""
        Coluna1.HeaderText = ""
        Coluna1.Historico_PRCombos = ""
        Coluna1.Mascara = ""
        Coluna1.Mostrar_Codigo_Dominio = False
        Coluna1.Name = "selecionar"
        Coluna1.Nivel = 0
        Coluna1.Ordenavel = True
        Coluna1.ReadOnly = False
        Coluna1.Somatorio = False
        Coluna1.Tabela_Dominio = ""
        Coluna1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Coluna1.Type = JalsaRia.BaseColunaED.enTypeColunm.CheckBox
        Coluna1.Visible = True
        Coluna1.Width = 40
        Coluna2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna2.ColunaFinal = -1
        Coluna2.ColunaInicial = -1
        Coluna2.ColunaPai = ""
        Coluna2.DataPropertyName = "prefixo"
        Coluna2.HeaderText = "Prefixo"
        Coluna2.Historico_PRCombos = ""
        Coluna2.Mascara = ""
        Coluna2.Mostrar_Codigo_Dominio = False
        Coluna2.Name = "prefixo"
        Coluna2.Nivel = 0
        Coluna2.Ordenavel = True
        Coluna2.ReadOnly = True
        Coluna2.Somatorio = False
        Coluna2.Tabela_Dominio = ""
        Coluna2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Coluna2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Coluna2.Visible = True
        Coluna2.Width = 100
        Coluna3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna3.ColunaFinal = -1
        Coluna3.ColunaInicial = -1
        Coluna3.ColunaPai = ""
        Coluna3.DataPropertyName = "descricao"
        Coluna3.HeaderText = "Descricao"
        Coluna3.Historico_PRCombos = ""
        Coluna3.Mascara = ""
        Coluna3.Mostrar_Codigo_Dominio = False
        Coluna3.Name = "descricao"
        Coluna3.Nivel = 0
        Coluna3.Ordenavel = True
        Coluna3.ReadOnly = True
        Coluna3.Somatorio = False
        Coluna3.Tabela_Dominio = ""
        Coluna3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Coluna3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Coluna3.Visible = True
        Coluna3.Width = 100
        Coluna4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Coluna4.ColunaFinal = -1
        Coluna4.ColunaInicial = -1
        Coluna4.ColunaPai = ""
        Coluna4.DataPropertyName = "qtdAit"
        Coluna4.HeaderText = "Qtd AIT"
        Coluna4.Historico_PRCombos = ""
        Coluna4.Mascara = ""
        Coluna4.Mostrar_Codigo_Dominio = False
        Coluna4.Name = "qtdAit"
        Coluna4.Nivel = 0
        Coluna4.Ordenavel = True
        Coluna4.ReadOnly = True
        Coluna4.Somatorio = False
        Coluna4.Tabela_Dominio = ""
        Coluna4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Coluna4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Coluna4.Visible = True
        Coluna4.Width = 100
        Me.dtgTipoTalao.Colunas.AddRange(New JalsaRia.ColunaED() {Coluna1, Coluna2, Coluna3, Coluna4})
        Me.dtgTipoTalao.ContadorPlural = "itens listados"
        Me.dtgTipoTalao.ContadorSingular = "item listado"
        Me.dtgTipoTalao.Dialogo = False
        Me.dtgTipoTalao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgTipoTalao.GridLines = False
        Me.dtgTipoTalao.InfoStatus = ""
        Me.dtgTipoTalao.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgTipoTalao.LinhaColunaBaseZERO = True
        Me.dtgTipoTalao.ListaDragImage = Nothing
        Me.dtgTipoTalao.Location = New System.Drawing.Point(0, 0)
        Me.dtgTipoTalao.MultiSelect = True
        Me.dtgTipoTalao.Name = "dtgTipoTalao"
        Me.dtgTipoTalao.SelecaoDesabilitada = False
        Me.dtgTipoTalao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgTipoTalao.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgTipoTalao.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgTipoTalao.Size = New System.Drawing.Size(549, 339)
        Me.dtgTipoTalao.BarraStatus = True
        Me.dtgTipoTalao.TabIndex = 0
        Me.dtgTipoTalao.TotalizacaoAtiva = False
        '
        'FrmLocalizarTipoTalao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(549, 339)
        Me.Controls.Add(Me.dtgTipoTalao)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(284, 264)
        Me.Name = "FrmLocalizarTipoTalao"
        Me.Text = "Tipos de Talão"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgTipoTalao As JalsaRia.prLista
End Class
