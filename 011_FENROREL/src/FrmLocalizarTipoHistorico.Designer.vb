<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLocalizarTipoHistorico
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
        Me.dtgTipoHist = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'dtgTipoHist
        '
        Me.dtgTipoHist.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgTipoHist.AlturaCriterio = 88
        Me.dtgTipoHist.TemCriterios = False
        Me.dtgTipoHist.BarraCriteriosInfoMsg = ""
        Me.dtgTipoHist.BarraCriteriosSSTab = Nothing
        Me.dtgTipoHist.BotaoDetalhesAlturaBotao = 23
        Me.dtgTipoHist.BotaoDetalhesGerarBotao = True
        Me.dtgTipoHist.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgTipoHist.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgTipoHist.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgTipoHist.BotaoDetalhesVisible = True
        Me.dtgTipoHist.BotaoEditarAlturaBotao = 23
        Me.dtgTipoHist.BotaoEditarGerarBotao = True
        Me.dtgTipoHist.BotaoEditarTitulo = "Editar..."
        Me.dtgTipoHist.BotaoEditarTituloBotao = "Editar..."
        Me.dtgTipoHist.BotaoEditarToolTip = "Editar"
        Me.dtgTipoHist.BotaoEditarVisible = True
        Me.dtgTipoHist.BotaoExcluirAlturaBotao = 23
        Me.dtgTipoHist.BotaoExcluirGerarBotao = True
        Me.dtgTipoHist.BotaoExcluirTitulo = "Excluir"
        Me.dtgTipoHist.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgTipoHist.BotaoExcluirToolTip = "Excluir"
        Me.dtgTipoHist.BotaoExcluirVisible = True
        Me.dtgTipoHist.BotaoImprimirEnable = False
        Me.dtgTipoHist.BotaoImprimirText = "Imprimir"
        Me.dtgTipoHist.BotaoImprimirVisible = False
        Me.dtgTipoHist.BotaoLimparVisible = False
        Me.dtgTipoHist.BotaoLocalizarDefault = True
        Me.dtgTipoHist.BotaoLocalizarEnable = True
        Me.dtgTipoHist.BotaoLocalizarText = "Localizar"
        Me.dtgTipoHist.BotaoLocalizarVisible = True
        Me.dtgTipoHist.BotaoMovBaixo = True
        Me.dtgTipoHist.BotaoMovCima = True
        Me.dtgTipoHist.BotaoNovoAlturaBotao = 23
        Me.dtgTipoHist.BotaoNovoGerarBotao = True
        Me.dtgTipoHist.BotaoNovoTitulo = "Novo..."
        Me.dtgTipoHist.BotaoNovoTituloBotao = "Novo..."
        Me.dtgTipoHist.BotaoNovoToolTip = "Novo"
        Me.dtgTipoHist.BotaoNovoVisible = True
        Me.dtgTipoHist.BotaoOkEnabled = True
        Me.dtgTipoHist.BotaoOkTitulo = "OK"
        Me.dtgTipoHist.BotaoRodapeEnable = False
        Me.dtgTipoHist.BotaoRodapeText = "Mais"
        Me.dtgTipoHist.BotaoRodapeVisible = True
        Me.dtgTipoHist.BotoesAlinharAoTopoDoGrid = True
        Me.dtgTipoHist.BotoesFecharAjuda = True
        Me.dtgTipoHist.BotoesLaterais = True
        Me.dtgTipoHist.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgTipoHist.CabecalhoMultiLinha = False
        Me.dtgTipoHist.CheckBoxes = False
        Me.dtgTipoHist.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "descricao"
        ColunaED1.HeaderText = "Descrição"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "descricao"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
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
        ColunaED2.DataPropertyName = "indUso"
        ColunaED2.HeaderText = "Ind Uso"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "indUso"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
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
        ColunaED3.DataPropertyName = "chInterna"
        ColunaED3.HeaderText = "Chave Interna"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "chInterna"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.dtgTipoHist.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.dtgTipoHist.ContadorPlural = "itens listados"
        Me.dtgTipoHist.ContadorSingular = "item listado"
        Me.dtgTipoHist.Dialogo = False
        Me.dtgTipoHist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgTipoHist.GridLines = False
        Me.dtgTipoHist.InfoStatus = ""
        Me.dtgTipoHist.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.dtgTipoHist.LinhaColunaBaseZERO = True
        Me.dtgTipoHist.ListaDragImage = Nothing
        Me.dtgTipoHist.Location = New System.Drawing.Point(0, 0)
        Me.dtgTipoHist.MultiSelect = True
        Me.dtgTipoHist.Name = "dtgTipoHist"
        Me.dtgTipoHist.SelecaoDesabilitada = False
        Me.dtgTipoHist.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgTipoHist.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgTipoHist.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgTipoHist.Size = New System.Drawing.Size(718, 312)
        Me.dtgTipoHist.BarraStatus = True
        Me.dtgTipoHist.TabIndex = 1
        Me.dtgTipoHist.TotalizacaoAtiva = False
        '
        'FrmLocalizarTipoHistorico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 312)
        Me.Controls.Add(Me.dtgTipoHist)
        Me.MinimumSize = New System.Drawing.Size(718, 312)
        Me.Name = "FrmLocalizarTipoHistorico"
        Me.Text = "Tipos de Histórico"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgTipoHist As JalsaRia.prLista
End Class
