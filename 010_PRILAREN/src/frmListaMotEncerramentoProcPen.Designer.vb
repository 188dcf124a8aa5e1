<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaMotEncerramentoProcPen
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
        Dim CItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaMotEncerramentoProcPen))
        Me.PrLista1 = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 88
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
        Me.PrLista1.BotaoEditarVisible = True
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
        Me.PrLista1.BotaoNovoVisible = True
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = False
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = True
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = True
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        CItemMenu1.AlturaBotao = 23
        CItemMenu1.BeginGroup = False
        CItemMenu1.Checked = False
        CItemMenu1.DefaultDblClick = False
        CItemMenu1.Enabled = True
        CItemMenu1.GerarBotao = True
        CItemMenu1.Icone = Nothing
        CItemMenu1.ItemMenuPai = ""
        CItemMenu1.Name = "btnDesativar"
        CItemMenu1.Nome = "btnDesativar"
        CItemMenu1.TemPermissao = True
        CItemMenu1.Titulo = "Desativar"
        CItemMenu1.TituloBotao = "Desativar"
        CItemMenu1.ToolTip = ""
        CItemMenu1.TransacoesAssociadas = ""
        CItemMenu1.Visible = True
        Me.PrLista1.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Descrição"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "descricao"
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
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Tipo Encerramento"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "tipoEncerramento"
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
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Situação"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "situacao"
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
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Última Alteração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "ultimaAlteracao"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = ""
        ColunaED5.HeaderText = "Operador"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "operador"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.GridLines = True
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.Location = New System.Drawing.Point(0, 0)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.Size = New System.Drawing.Size(691, 353)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = False
        Me.PrLista1.TotalizacaoAtiva = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'frmListaMotEncerramentoProcPen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 353)
        Me.Controls.Add(Me.PrLista1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(691, 353)
        Me.Name = "frmListaMotEncerramentoProcPen"
        Me.Text = "Motivo Encerramento Processo Penalidade"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
End Class
