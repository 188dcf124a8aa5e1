<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaAlegacao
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
        Dim Colunaed1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim Colunaed5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListaAlegacao))
        Me.prLista = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prLista
        '
        Me.prLista.AccessibleRole = Nothing
        Me.prLista.AlturaCriterio = 90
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
        Me.prLista.BotaoExcluirVisible = True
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
        Me.prLista.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prLista.CabecalhoMultiLinha = False
        Me.prLista.CabecalhoTituloImpressao = Nothing
        Me.prLista.CausesValidation = Nothing
        Colunaed1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed1.ColunaFinal = -1
        Colunaed1.ColunaInicial = -1
        Colunaed1.ColunaPai = ""
        Colunaed1.DataPropertyName = "alegacao"
        Colunaed1.HeaderText = "Alegação"
        Colunaed1.Historico_PRCombos = ""
        Colunaed1.Mascara = ""
        Colunaed1.Mostrar_Codigo_Dominio = False
        Colunaed1.Name = "Alegacao"
        Colunaed1.Nivel = 0
        Colunaed1.Ordenavel = True
        Colunaed1.ReadOnly = True
        Colunaed1.ReadOnly_ = True
        Colunaed1.Somatorio = False
        Colunaed1.Tabela_Dominio = ""
        Colunaed1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed1.Visible = True
        Colunaed1.Width = 250
        Colunaed2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed2.ColunaFinal = -1
        Colunaed2.ColunaInicial = -1
        Colunaed2.ColunaPai = ""
        Colunaed2.DataPropertyName = "resumo"
        Colunaed2.HeaderText = "Resumo"
        Colunaed2.Historico_PRCombos = ""
        Colunaed2.Mascara = ""
        Colunaed2.Mostrar_Codigo_Dominio = False
        Colunaed2.Name = "Resumo"
        Colunaed2.Nivel = 0
        Colunaed2.Ordenavel = True
        Colunaed2.ReadOnly = True
        Colunaed2.ReadOnly_ = True
        Colunaed2.Somatorio = False
        Colunaed2.Tabela_Dominio = ""
        Colunaed2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed2.Visible = True
        Colunaed2.Width = 250
        Colunaed3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed3.ColunaFinal = -1
        Colunaed3.ColunaInicial = -1
        Colunaed3.ColunaPai = ""
        Colunaed3.DataPropertyName = "parecer"
        Colunaed3.HeaderText = "Parecer"
        Colunaed3.Historico_PRCombos = ""
        Colunaed3.Mascara = ""
        Colunaed3.Mostrar_Codigo_Dominio = False
        Colunaed3.Name = "Parecer"
        Colunaed3.Nivel = 0
        Colunaed3.Ordenavel = True
        Colunaed3.ReadOnly = True
        Colunaed3.ReadOnly_ = True
        Colunaed3.Somatorio = False
        Colunaed3.Tabela_Dominio = ""
        Colunaed3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed3.Visible = True
        Colunaed3.Width = 250
        Colunaed6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed6.ColunaFinal = -1
        Colunaed6.ColunaInicial = -1
        Colunaed6.ColunaPai = ""
        Colunaed6.DataPropertyName = "indAtivo"
        Colunaed6.HeaderText = "Situação"
        Colunaed6.Historico_PRCombos = ""
        Colunaed6.Mascara = ""
        Colunaed6.Mostrar_Codigo_Dominio = False
        Colunaed6.Name = "situacao"
        Colunaed6.Nivel = 0
        Colunaed6.Ordenavel = True
        Colunaed6.ReadOnly = True
        Colunaed6.ReadOnly_ = True
        Colunaed6.Somatorio = False
        Colunaed6.Tabela_Dominio = "S=Ativo|N=Inativo"
        Colunaed6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed6.Visible = True
        Colunaed6.Width = 60
        Colunaed4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed4.ColunaFinal = -1
        Colunaed4.ColunaInicial = -1
        Colunaed4.ColunaPai = ""
        Colunaed4.DataPropertyName = "controlePropriedades.ctrDthAtu"
        Colunaed4.HeaderText = "Última Alteração"
        Colunaed4.Historico_PRCombos = ""
        Colunaed4.Mascara = ""
        Colunaed4.Mostrar_Codigo_Dominio = False
        Colunaed4.Name = "UltimaAlteracao"
        Colunaed4.Nivel = 0
        Colunaed4.Ordenavel = True
        Colunaed4.ReadOnly = True
        Colunaed4.ReadOnly_ = True
        Colunaed4.Somatorio = False
        Colunaed4.Tabela_Dominio = ""
        Colunaed4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed4.Visible = True
        Colunaed4.Width = 120
        Colunaed5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Colunaed5.ColunaFinal = -1
        Colunaed5.ColunaInicial = -1
        Colunaed5.ColunaPai = ""
        Colunaed5.DataPropertyName = "'controlePropriedades.ctrOrgAtu'/'controlePropriedades.ctrUsuAtu'"
        Colunaed5.HeaderText = "Operador"
        Colunaed5.Historico_PRCombos = ""
        Colunaed5.Mascara = ""
        Colunaed5.Mostrar_Codigo_Dominio = False
        Colunaed5.Name = "Operador"
        Colunaed5.Nivel = 0
        Colunaed5.Ordenavel = True
        Colunaed5.ReadOnly = True
        Colunaed5.ReadOnly_ = True
        Colunaed5.Somatorio = False
        Colunaed5.Tabela_Dominio = ""
        Colunaed5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        Colunaed5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        Colunaed5.Visible = True
        Colunaed5.Width = 100
        Me.prLista.Colunas.AddRange(New JalsaRia.ColunaED() {Colunaed1, Colunaed2, Colunaed3, Colunaed6, Colunaed4, Colunaed5})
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
        Me.prLista.Size = New System.Drawing.Size(799, 339)
        Me.prLista.TabIndex = 60
        Me.prLista.TemCriterios = False
        Me.prLista.TotalizacaoAtiva = False
        Me.prLista.UseWaitCursor = Nothing
        '
        'frmListaAlegacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 339)
        Me.Controls.Add(Me.prLista)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(704, 373)
        Me.Name = "frmListaAlegacao"
        Me.Text = "Alegação"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prLista As JalsaRia.prLista
End Class
