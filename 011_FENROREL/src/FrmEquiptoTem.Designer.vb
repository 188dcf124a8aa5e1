<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEquiptoTem
    Inherits PRInfraStr.Util.Forms.SCA.FrmEquipto

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.tabTipoTalao = New System.Windows.Forms.TabPage
        Me.dtgTipoTalao = New JalsaRia.prLista
        Me.tabControlEquipto.SuspendLayout()
        Me.tabTipoTalao.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabControlEquipto
        '
        Me.tabControlEquipto.Controls.Add(Me.tabTipoTalao)
        Me.tabControlEquipto.Size = New System.Drawing.Size(593, 198)
        Me.tabControlEquipto.Controls.SetChildIndex(Me.tabTipoTalao, 0)
        '
        'txtIMEI
        '
        Me.txtIMEI.Size = New System.Drawing.Size(329, 20)
        '
        'txtModelo
        '
        Me.txtModelo.Size = New System.Drawing.Size(329, 20)
        '
        'txtDescricao
        '
        Me.txtDescricao.Size = New System.Drawing.Size(536, 20)
        '
        'txtCliente
        '
        Me.txtCliente.Size = New System.Drawing.Size(418, 20)
        '
        'cmbTipo
        '
        Me.cmbTipo.Size = New System.Drawing.Size(329, 21)
        '
        'tabTipoTalao
        '
        Me.tabTipoTalao.Controls.Add(Me.dtgTipoTalao)
        Me.tabTipoTalao.Location = New System.Drawing.Point(4, 22)
        Me.tabTipoTalao.Name = "tabTipoTalao"
        Me.tabTipoTalao.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTipoTalao.Size = New System.Drawing.Size(585, 172)
        Me.tabTipoTalao.TabIndex = 1
        Me.tabTipoTalao.Text = "Tipo de Talão"
        Me.tabTipoTalao.UseVisualStyleBackColor = True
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
        Me.dtgTipoTalao.BotaoLimparVisible = True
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
        Me.dtgTipoTalao.BotoesFecharAjuda = False
        Me.dtgTipoTalao.BotoesLaterais = True
        Me.dtgTipoTalao.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgTipoTalao.CabecalhoMultiLinha = False
        Me.dtgTipoTalao.CheckBoxes = False
        Me.dtgTipoTalao.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "prefixo"
        ColunaED1.HeaderText = "Prefixo"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "prefixo"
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
        ColunaED2.DataPropertyName = "descricao"
        ColunaED2.HeaderText = "Descrição"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "descricao"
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
        ColunaED3.DataPropertyName = "qtdAit"
        ColunaED3.HeaderText = "Qtd AIT"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "qtdAit"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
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
        ColunaED4.DataPropertyName = "samdIni"
        ColunaED4.HeaderText = "Data Início"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "samdIni"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.Somatorio = False
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        ColunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED5.ColunaFinal = -1
        ColunaED5.ColunaInicial = -1
        ColunaED5.ColunaPai = ""
        ColunaED5.DataPropertyName = "samdFim"
        ColunaED5.HeaderText = "Data Fim"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "samdFim"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        Me.dtgTipoTalao.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5})
        Me.dtgTipoTalao.ContadorPlural = "itens listados"
        Me.dtgTipoTalao.ContadorSingular = "item listado"
        Me.dtgTipoTalao.Dialogo = False
        Me.dtgTipoTalao.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgTipoTalao.GridLines = False
        Me.dtgTipoTalao.InfoStatus = ""
        Me.dtgTipoTalao.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.dtgTipoTalao.LinhaColunaBaseZERO = True
        Me.dtgTipoTalao.ListaDragImage = Nothing
        Me.dtgTipoTalao.Location = New System.Drawing.Point(3, 3)
        Me.dtgTipoTalao.MultiSelect = True
        Me.dtgTipoTalao.Name = "dtgTipoTalao"
        Me.dtgTipoTalao.SelecaoDesabilitada = False
        Me.dtgTipoTalao.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgTipoTalao.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgTipoTalao.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgTipoTalao.Size = New System.Drawing.Size(579, 166)
        Me.dtgTipoTalao.BarraStatus = True
        Me.dtgTipoTalao.TabIndex = 0
        Me.dtgTipoTalao.TotalizacaoAtiva = False
        '
        'FrmEquiptoTem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(593, 303)
        Me.MinimumSize = New System.Drawing.Size(609, 339)
        Me.Name = "FrmEquiptoTem"
        Me.tabControlEquipto.ResumeLayout(False)
        Me.tabTipoTalao.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabTipoTalao As System.Windows.Forms.TabPage
    Friend WithEvents dtgTipoTalao As JalsaRia.prLista
End Class
