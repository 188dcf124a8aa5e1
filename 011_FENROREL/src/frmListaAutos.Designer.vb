<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaAutos
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim btnIncluirConsistente As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim btnIncluirAnulado As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmListaAutos))
        Me.dtgAutos = New JalsaRia.prLista
        Me.prDthIni = New JalsaRia.prDataHora
        Me.prDthFim = New JalsaRia.prDataHora
        Me.prLocEquipto = New FENROREL.PrLocalizaEquipto
        Me.txtCliente = New JalsaRia.prTextBox
        Me.dtgAutos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgAutos
        '
        Me.dtgAutos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgAutos.AlturaCriterio = 88
        Me.dtgAutos.TemCriterios = True
        Me.dtgAutos.BarraCriteriosInfoMsg = ""
        Me.dtgAutos.BarraCriteriosSSTab = Nothing
        Me.dtgAutos.BotaoDetalhesAlturaBotao = 23
        Me.dtgAutos.BotaoDetalhesGerarBotao = True
        Me.dtgAutos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgAutos.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgAutos.BotaoDetalhesVisible = True
        Me.dtgAutos.BotaoEditarAlturaBotao = 23
        Me.dtgAutos.BotaoEditarGerarBotao = True
        Me.dtgAutos.BotaoEditarTitulo = "Editar..."
        Me.dtgAutos.BotaoEditarTituloBotao = "Editar..."
        Me.dtgAutos.BotaoEditarToolTip = "Editar"
        Me.dtgAutos.BotaoEditarVisible = False
        Me.dtgAutos.BotaoExcluirAlturaBotao = 23
        Me.dtgAutos.BotaoExcluirGerarBotao = True
        Me.dtgAutos.BotaoExcluirTitulo = "Excluir"
        Me.dtgAutos.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgAutos.BotaoExcluirToolTip = "Excluir"
        Me.dtgAutos.BotaoExcluirVisible = False
        Me.dtgAutos.BotaoImprimirEnable = False
        Me.dtgAutos.BotaoImprimirText = "Imprimir"
        Me.dtgAutos.BotaoImprimirVisible = False
        Me.dtgAutos.BotaoLimparVisible = True
        Me.dtgAutos.BotaoLocalizarDefault = True
        Me.dtgAutos.BotaoLocalizarEnable = True
        Me.dtgAutos.BotaoLocalizarText = "Localizar"
        Me.dtgAutos.BotaoLocalizarVisible = True
        Me.dtgAutos.BotaoMovBaixo = True
        Me.dtgAutos.BotaoMovCima = True
        Me.dtgAutos.BotaoNovoAlturaBotao = 23
        Me.dtgAutos.BotaoNovoGerarBotao = True
        Me.dtgAutos.BotaoNovoTitulo = "Novo..."
        Me.dtgAutos.BotaoNovoTituloBotao = "Novo..."
        Me.dtgAutos.BotaoNovoToolTip = "Novo"
        Me.dtgAutos.BotaoNovoVisible = False
        Me.dtgAutos.BotaoOkEnabled = True
        Me.dtgAutos.BotaoOkTitulo = "OK"
        Me.dtgAutos.BotaoRodapeEnable = True
        Me.dtgAutos.BotaoRodapeText = "Mais"
        Me.dtgAutos.BotaoRodapeVisible = True
        Me.dtgAutos.BotoesAlinharAoTopoDoGrid = True
        Me.dtgAutos.BotoesFecharAjuda = True
        Me.dtgAutos.BotoesLaterais = True
        Me.dtgAutos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgAutos.CabecalhoMultiLinha = False
        Me.dtgAutos.CheckBoxes = False
        btnIncluirConsistente.AlturaBotao = 36
        btnIncluirConsistente.BeginGroup = False
        btnIncluirConsistente.Checked = False
        btnIncluirConsistente.DefaultDblClick = False
        btnIncluirConsistente.Enabled = True
        btnIncluirConsistente.GerarBotao = True
        btnIncluirConsistente.Icone = Nothing
        btnIncluirConsistente.ItemMenuPai = ""
        btnIncluirConsistente.Name = "btnIncluirConsistente"
        btnIncluirConsistente.Nome = "btnIncluirConsistente"
        btnIncluirConsistente.TemPermissao = True
        btnIncluirConsistente.Titulo = "Incluir Consistente"
        btnIncluirConsistente.TituloBotao = "Incluir<br>Consistente"
        btnIncluirConsistente.ToolTip = ""
        btnIncluirConsistente.TransacoesAssociadas = ""
        btnIncluirConsistente.Visible = True
        btnIncluirAnulado.AlturaBotao = 36
        btnIncluirAnulado.BeginGroup = False
        btnIncluirAnulado.Checked = False
        btnIncluirAnulado.DefaultDblClick = False
        btnIncluirAnulado.Enabled = True
        btnIncluirAnulado.GerarBotao = True
        btnIncluirAnulado.Icone = Nothing
        btnIncluirAnulado.ItemMenuPai = ""
        btnIncluirAnulado.Name = "btnIncluirAnulado"
        btnIncluirAnulado.Nome = "btnIncluirAnulado"
        btnIncluirAnulado.TemPermissao = True
        btnIncluirAnulado.Titulo = "Incluir Anulado"
        btnIncluirAnulado.TituloBotao = "Incluir<br>Anulado"
        btnIncluirAnulado.ToolTip = ""
        btnIncluirAnulado.TransacoesAssociadas = ""
        btnIncluirAnulado.Visible = True
        Me.dtgAutos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {btnIncluirConsistente, btnIncluirAnulado})
        Me.dtgAutos.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = ""
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "selecionar"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = False
        ColunaED1.ReadOnly = False
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.CheckBox
        ColunaED1.Visible = True
        ColunaED1.Width = 40
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = ""
        ColunaED2.HeaderText = "Nº de Série"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nsuAinfr"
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
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Data da Infração"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "dthInfracao"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        ColunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED4.ColunaFinal = -1
        ColunaED4.ColunaInicial = -1
        ColunaED4.ColunaPai = ""
        ColunaED4.DataPropertyName = ""
        ColunaED4.HeaderText = "Veículo"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "placaVeic"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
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
        ColunaED5.HeaderText = "Infração"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "codInfr"
        ColunaED5.Nivel = 0
        ColunaED5.Ordenavel = True
        ColunaED5.ReadOnly = True
        ColunaED5.Somatorio = False
        ColunaED5.Tabela_Dominio = ""
        ColunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED5.Visible = True
        ColunaED5.Width = 100
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Órgão de Trânsito"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "codOtrMun"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED7.ColunaFinal = -1
        ColunaED7.ColunaInicial = -1
        ColunaED7.ColunaPai = ""
        ColunaED7.DataPropertyName = ""
        ColunaED7.HeaderText = "nroIntAuto"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "nroIntAuto"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = False
        ColunaED7.Width = 100
        Me.dtgAutos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
        Me.dtgAutos.ContadorPlural = "itens listados"
        Me.dtgAutos.ContadorSingular = "item listado"
        Me.dtgAutos.Controls.Add(Me.txtCliente)
        Me.dtgAutos.Controls.Add(Me.prDthIni)
        Me.dtgAutos.Controls.Add(Me.prDthFim)
        Me.dtgAutos.Controls.Add(Me.prLocEquipto)
        Me.dtgAutos.Dialogo = False
        Me.dtgAutos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgAutos.GridLines = False
        Me.dtgAutos.InfoStatus = ""
        Me.dtgAutos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgAutos.LinhaColunaBaseZERO = True
        Me.dtgAutos.ListaDragImage = Nothing
        Me.dtgAutos.Location = New System.Drawing.Point(0, 0)
        Me.dtgAutos.MultiSelect = False
        Me.dtgAutos.Name = "dtgAutos"
        Me.dtgAutos.SelecaoDesabilitada = False
        Me.dtgAutos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dtgAutos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgAutos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgAutos.Size = New System.Drawing.Size(850, 512)
        Me.dtgAutos.BarraStatus = True
        Me.dtgAutos.TabIndex = 0
        Me.dtgAutos.TotalizacaoAtiva = False
        '
        'prDthIni
        '
        Me.prDthIni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthIni.DataMaxima = ""
        Me.prDthIni.DataMinima = ""
        Me.prDthIni.ExibeCalendario = True
        Me.prDthIni.LabelText = "Data da Infração: Início"
        Me.prDthIni.LeftControl = 130
        Me.prDthIni.Location = New System.Drawing.Point(13, 53)
        Me.prDthIni.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthIni.Name = "prDthIni"
        Me.prDthIni.NoBorderReadOnly = False
        Me.prDthIni.ValorObrigatorio = False
        Me.prDthIni.ReadOnly = False
        Me.prDthIni.Size = New System.Drawing.Size(220, 20)
        Me.prDthIni.TabIndex = 2
        Me.prDthIni.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prDthFim
        '
        Me.prDthFim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prDthFim.DataMaxima = ""
        Me.prDthFim.DataMinima = ""
        Me.prDthFim.ExibeCalendario = True
        Me.prDthFim.LabelText = "Fim"
        Me.prDthFim.LeftControl = 30
        Me.prDthFim.Location = New System.Drawing.Point(253, 53)
        Me.prDthFim.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prDthFim.Name = "prDthFim"
        Me.prDthFim.NoBorderReadOnly = False
        Me.prDthFim.ValorObrigatorio = False
        Me.prDthFim.ReadOnly = False
        Me.prDthFim.Size = New System.Drawing.Size(121, 20)
        Me.prDthFim.TabIndex = 3
        Me.prDthFim.Estilo = JalsaRia.prDataHora.TipoEstilo.EstiloDiaMesAno
        '
        'prLocEquipto
        '
        Me.prLocEquipto.Codigo = 0
        Me.prLocEquipto.Descricao = Nothing
        Me.prLocEquipto.LabelText = "Cód. Equipamento:"
        Me.prLocEquipto.LeftControl = 130
        Me.prLocEquipto.Location = New System.Drawing.Point(13, 25)
        Me.prLocEquipto.Name = "prLocEquipto"
        Me.prLocEquipto.Size = New System.Drawing.Size(525, 22)
        Me.prLocEquipto.TabIndex = 1
        '
        'txtCliente
        '
        Me.txtCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.TabelaAceitos = ""
        Me.txtCliente.TabelaNaoAceitos = ""
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 130
        Me.txtCliente.Location = New System.Drawing.Point(13, 3)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.Size = New System.Drawing.Size(220, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.UsarAceitosNaoAceitos = False
        Me.txtCliente.TabIndex = 0
        Me.txtCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfabetico
        '
        'FrmListaAutos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 512)
        Me.Controls.Add(Me.dtgAutos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(773, 418)
        Me.Name = "FrmListaAutos"
        Me.Text = "Autos de Infração"
        Me.dtgAutos.ResumeLayout(False)
        Me.dtgAutos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgAutos As JalsaRia.prLista
    Friend WithEvents prDthFim As JalsaRia.prDataHora
    Friend WithEvents prDthIni As JalsaRia.prDataHora
    Friend WithEvents prLocEquipto As FENROREL.PrLocalizaEquipto
    Protected Friend WithEvents txtCliente As JalsaRia.prTextBox

End Class
