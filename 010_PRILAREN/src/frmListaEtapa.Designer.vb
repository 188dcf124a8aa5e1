<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaEtapa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaEtapa))
        Me.prLista = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 88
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
        Me.prLista.BotaoExcluirVisible = False
        Me.prLista.BotaoImprimirEnable = False
        Me.prLista.BotaoImprimirText = "Imprimir"
        Me.prLista.BotaoImprimirVisible = True
        Me.prLista.BotaoLimparVisible = False
        Me.prLista.BotaoLocalizarDefault = False
        Me.prLista.BotaoLocalizarEnable = True
        Me.prLista.BotaoLocalizarText = "Localizar"
        Me.prLista.BotaoLocalizarVisible = False
        Me.prLista.BotaoMovBaixo = True
        Me.prLista.BotaoMovCima = True
        Me.prLista.BotaoNovoAlturaBotao = 23
        Me.prLista.BotaoNovoGerarBotao = True
        Me.prLista.BotaoNovoTitulo = "Nova..."
        Me.prLista.BotaoNovoTituloBotao = "Nova..."
        Me.prLista.BotaoNovoToolTip = "Nova"
        Me.prLista.BotaoNovoVisible = True
        Me.prLista.BotaoOkEnabled = True
        Me.prLista.BotaoOkTitulo = "OK"
        Me.prLista.BotaoRodapeEnable = True
        Me.prLista.BotaoRodapeText = "Mais"
        Me.prLista.BotaoRodapeVisible = True
        Me.prLista.BotoesAlinharAoTopoDoGrid = True
        Me.prLista.BotoesFecharAjuda = True
        Me.prLista.BotoesLaterais = True
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.MostrarNaDireita
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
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
        Me.prLista.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {CItemMenu1})
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "'codEtapa' - 'descricao'"
        ColunaED1.HeaderText = "Etapa"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "Etapa"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = True
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED1.Visible = True
        ColunaED1.Width = 200
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "indAtivo"
        ColunaED2.HeaderText = "Situação"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "indAtivo"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = "S=Ativa|N=Inativa"
        ColunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED2.Visible = True
        ColunaED2.Width = 60
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "controlePropriedades.ctrDthAtu"
        ColunaED3.HeaderText = "Última Alteração"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "UltimaAlteracao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 120
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        ColunaED4.HeaderText = "Operador"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "Operador"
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
        ColunaED5.DataPropertyName = "codEtapa"
        ColunaED5.HeaderText = "codEtapa"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "codEtapa"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.ReadOnly_ = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = False
        ColunaED5.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.prLista.ContadorPlural = "itens listados"
        Me.prLista.ContadorSingular = "item listado"
        Me.prLista.Dialogo = False
        Me.prLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prLista.ExecutaEventoMenuClick = True
        Me.prLista.GridLines = True
        Me.prLista.InfoStatus = ""
        Me.prLista.ItemEDSelecionado = Nothing
        Me.prLista.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prLista.LinhaColunaBaseZERO = True
        Me.prLista.Location = New System.Drawing.Point(0, 0)
        Me.prLista.MultiSelect = True
        Me.prLista.Name = "prLista"
        Me.prLista.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.prLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.prLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.prLista.Size = New System.Drawing.Size(688, 338)
        Me.prLista.TabIndex = 0
        Me.prLista.TemCriterios = False
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'frmListaEtapa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 338)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(704, 373)
        Me.Name = "frmListaEtapa"
        Me.Text = "Etapa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
End Class
