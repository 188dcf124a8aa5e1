<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCondutoresSuspensosLista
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
        Me.components = New System.ComponentModel.Container()
        Dim BotaoColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim cnh As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtValidadeCnh As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim uf As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim nome As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim dtImpedimento As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim processos As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.dgCondutoresSuspensos = New JalsaRia.prLista()
        Me.chkCassacao = New System.Windows.Forms.CheckBox()
        Me.lblMotivo = New System.Windows.Forms.Label()
        Me.chkSuspensao = New System.Windows.Forms.CheckBox()
        Me.prMunicipio = New JalsaRia.prCombo()
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dgCondutoresSuspensos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCondutoresSuspensos
        '
        Me.dgCondutoresSuspensos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCondutoresSuspensos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgCondutoresSuspensos.AlturaCriterio = 88
        Me.dgCondutoresSuspensos.TemCriterios = True
        Me.dgCondutoresSuspensos.BarraCriteriosInfoMsg = ""
        Me.dgCondutoresSuspensos.BarraCriteriosSSTab = Nothing
        Me.dgCondutoresSuspensos.BotaoDetalhesAlturaBotao = 23
        Me.dgCondutoresSuspensos.BotaoDetalhesGerarBotao = True
        Me.dgCondutoresSuspensos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgCondutoresSuspensos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgCondutoresSuspensos.BotaoDetalhesToolTip = "Detalhes"
        Me.dgCondutoresSuspensos.BotaoDetalhesVisible = False
        Me.dgCondutoresSuspensos.BotaoEditarAlturaBotao = 23
        Me.dgCondutoresSuspensos.BotaoEditarGerarBotao = True
        Me.dgCondutoresSuspensos.BotaoEditarTitulo = "Editar..."
        Me.dgCondutoresSuspensos.BotaoEditarTituloBotao = "Editar..."
        Me.dgCondutoresSuspensos.BotaoEditarToolTip = "Editar"
        Me.dgCondutoresSuspensos.BotaoEditarVisible = False
        Me.dgCondutoresSuspensos.BotaoExcluirAlturaBotao = 23
        Me.dgCondutoresSuspensos.BotaoExcluirGerarBotao = True
        Me.dgCondutoresSuspensos.BotaoExcluirTitulo = "Excluir"
        Me.dgCondutoresSuspensos.BotaoExcluirTituloBotao = "Excluir"
        Me.dgCondutoresSuspensos.BotaoExcluirToolTip = "Excluir"
        Me.dgCondutoresSuspensos.BotaoExcluirVisible = False
        Me.dgCondutoresSuspensos.BotaoImprimirEnable = False
        Me.dgCondutoresSuspensos.BotaoImprimirText = "Imprimir"
        Me.dgCondutoresSuspensos.BotaoImprimirVisible = True
        Me.dgCondutoresSuspensos.BotaoLimparVisible = True
        Me.dgCondutoresSuspensos.BotaoLocalizarDefault = True
        Me.dgCondutoresSuspensos.BotaoLocalizarEnable = True
        Me.dgCondutoresSuspensos.BotaoLocalizarText = "Localizar"
        Me.dgCondutoresSuspensos.BotaoLocalizarVisible = True
        Me.dgCondutoresSuspensos.BotaoMovBaixo = True
        Me.dgCondutoresSuspensos.BotaoMovCima = True
        Me.dgCondutoresSuspensos.BotaoNovoAlturaBotao = 23
        Me.dgCondutoresSuspensos.BotaoNovoGerarBotao = True
        Me.dgCondutoresSuspensos.BotaoNovoTitulo = "Novo..."
        Me.dgCondutoresSuspensos.BotaoNovoTituloBotao = "Novo..."
        Me.dgCondutoresSuspensos.BotaoNovoToolTip = "Novo"
        Me.dgCondutoresSuspensos.BotaoNovoVisible = False
        Me.dgCondutoresSuspensos.BotaoOkEnabled = True
        Me.dgCondutoresSuspensos.BotaoOkTitulo = "OK"
        Me.dgCondutoresSuspensos.BotaoRodapeEnable = True
        Me.dgCondutoresSuspensos.BotaoRodapeText = "Mais"
        Me.dgCondutoresSuspensos.BotaoRodapeVisible = False
        Me.dgCondutoresSuspensos.BotoesAlinharAoTopoDoGrid = True
        Me.dgCondutoresSuspensos.BotoesFecharAjuda = True
        Me.dgCondutoresSuspensos.BotoesLaterais = True
        Me.dgCondutoresSuspensos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgCondutoresSuspensos.CabecalhoMultiLinha = False
        Me.dgCondutoresSuspensos.CheckBoxes = False
        Dim ItemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        Dim ItemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu()
        ItemMenu1.AlturaBotao = 46
        ItemMenu1.BeginGroup = False
        ItemMenu1.Checked = False
        ItemMenu1.DefaultDblClick = False
        ItemMenu1.Enabled = True
        ItemMenu1.GerarBotao = True
        ItemMenu1.Icone = Nothing
        ItemMenu1.ItemMenuPai = ""
        ItemMenu1.Name = "btnCopiarExcell"
        ItemMenu1.Nome = "btnCopiarExcell"
        ItemMenu1.TemPermissao = True
        ItemMenu1.Titulo = "Copiar para Excell"
        ItemMenu1.TituloBotao = "Copiar<br>para Excell"
        ItemMenu1.ToolTip = ""
        ItemMenu1.TransacoesAssociadas = ""
        ItemMenu1.Visible = True
        ItemMenu2.AlturaBotao = 23
        ItemMenu2.BeginGroup = False
        ItemMenu2.Checked = False
        ItemMenu2.DefaultDblClick = False
        ItemMenu2.Enabled = True
        ItemMenu2.GerarBotao = True
        ItemMenu2.Icone = Nothing
        ItemMenu2.ItemMenuPai = ""
        ItemMenu2.Name = "btnCondutor"
        ItemMenu2.Nome = "btnCondutor"
        ItemMenu2.TemPermissao = True
        ItemMenu2.Titulo = "Condutor"
        ItemMenu2.TituloBotao = "Condutor"
        ItemMenu2.ToolTip = ""
        ItemMenu2.TransacoesAssociadas = ""
        ItemMenu2.Visible = True
        Me.dgCondutoresSuspensos.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {ItemMenu1, ItemMenu2})
        Me.dgCondutoresSuspensos.CabecalhoColunasVisivel = True
        BotaoColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        BotaoColunaED1.ColunaFinal = -1
        BotaoColunaED1.ColunaInicial = -1
        BotaoColunaED1.ColunaPai = ""
        BotaoColunaED1.DataPropertyName = "municipio"
        BotaoColunaED1.HeaderText = "Município"
        BotaoColunaED1.Historico_PRCombos = ""
        BotaoColunaED1.Mascara = ""
        BotaoColunaED1.Mostrar_Codigo_Dominio = False
        BotaoColunaED1.Name = "municipio"
        BotaoColunaED1.Nivel = 0
        BotaoColunaED1.Ordenavel = True
        BotaoColunaED1.ReadOnly = True
        BotaoColunaED1.Somatorio = False
        BotaoColunaED1.Tabela_Dominio = ""
        BotaoColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        BotaoColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        BotaoColunaED1.Visible = True
        BotaoColunaED1.Width = 100
        cnh.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        cnh.ColunaFinal = -1
        cnh.ColunaInicial = -1
        cnh.ColunaPai = ""
        cnh.DataPropertyName = "cnh"
        cnh.HeaderText = "CNH"
        cnh.Historico_PRCombos = ""
        cnh.Mascara = ""
        cnh.Mostrar_Codigo_Dominio = False
        cnh.Name = "cnh"
        cnh.Nivel = 0
        cnh.Ordenavel = True
        cnh.ReadOnly = True
        cnh.Somatorio = False
        cnh.Tabela_Dominio = ""
        cnh.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        cnh.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        cnh.Visible = True
        cnh.Width = 100
        dtValidadeCnh.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dtValidadeCnh.ColunaFinal = -1
        dtValidadeCnh.ColunaInicial = -1
        dtValidadeCnh.ColunaPai = ""
        dtValidadeCnh.DataPropertyName = "dtValidadeCnh"
        dtValidadeCnh.HeaderText = "Data Validade CNH"
        dtValidadeCnh.Historico_PRCombos = ""
        dtValidadeCnh.Mascara = ""
        dtValidadeCnh.Mostrar_Codigo_Dominio = False
        dtValidadeCnh.Name = "dtValidadeCnh"
        dtValidadeCnh.Nivel = 0
        dtValidadeCnh.Ordenavel = True
        dtValidadeCnh.ReadOnly = True
        dtValidadeCnh.Somatorio = False
        dtValidadeCnh.Tabela_Dominio = ""
        dtValidadeCnh.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        dtValidadeCnh.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtValidadeCnh.Visible = True
        dtValidadeCnh.Width = 100
        uf.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        uf.ColunaFinal = -1
        uf.ColunaInicial = -1
        uf.ColunaPai = ""
        uf.DataPropertyName = "uf"
        uf.HeaderText = "UF CNH"
        uf.Historico_PRCombos = ""
        uf.Mascara = ""
        uf.Mostrar_Codigo_Dominio = False
        uf.Name = "uf"
        uf.Nivel = 0
        uf.Ordenavel = True
        uf.ReadOnly = True
        uf.Somatorio = False
        uf.Tabela_Dominio = ""
        uf.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        uf.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        uf.Visible = True
        uf.Width = 100
        nome.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        nome.ColunaFinal = -1
        nome.ColunaInicial = -1
        nome.ColunaPai = ""
        nome.DataPropertyName = "nome"
        nome.HeaderText = "Nome Condutor"
        nome.Historico_PRCombos = ""
        nome.Mascara = ""
        nome.Mostrar_Codigo_Dominio = False
        nome.Name = "nome"
        nome.Nivel = 0
        nome.Ordenavel = True
        nome.ReadOnly = True
        nome.Somatorio = False
        nome.Tabela_Dominio = ""
        nome.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        nome.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        nome.Visible = True
        nome.Width = 100
        dtImpedimento.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dtImpedimento.ColunaFinal = -1
        dtImpedimento.ColunaInicial = -1
        dtImpedimento.ColunaPai = ""
        dtImpedimento.DataPropertyName = "dtImpedimento"
        dtImpedimento.HeaderText = "Data Impedimento"
        dtImpedimento.Historico_PRCombos = ""
        dtImpedimento.Mascara = ""
        dtImpedimento.Mostrar_Codigo_Dominio = False
        dtImpedimento.Name = "dtImpedimento"
        dtImpedimento.Nivel = 0
        dtImpedimento.Ordenavel = True
        dtImpedimento.ReadOnly = True
        dtImpedimento.Somatorio = False
        dtImpedimento.Tabela_Dominio = ""
        dtImpedimento.Tag = JalsaRia.BaseColunaED.enTypeTag.data
        dtImpedimento.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        dtImpedimento.Visible = True
        dtImpedimento.Width = 100
        processos.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        processos.ColunaFinal = -1
        processos.ColunaInicial = -1
        processos.ColunaPai = ""
        processos.DataPropertyName = "processos"
        processos.HeaderText = "Processos"
        processos.Historico_PRCombos = ""
        processos.Mascara = ""
        processos.Mostrar_Codigo_Dominio = False
        processos.Name = "processos"
        processos.Nivel = 0
        processos.Ordenavel = True
        processos.ReadOnly = True
        processos.Somatorio = False
        processos.Tabela_Dominio = ""
        processos.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        processos.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        processos.Visible = True
        processos.Width = 100
        Me.dgCondutoresSuspensos.Colunas.AddRange(New JalsaRia.ColunaED() {BotaoColunaED1, cnh, dtValidadeCnh, uf, nome, dtImpedimento, processos})
        Me.dgCondutoresSuspensos.ContadorPlural = "itens listados"
        Me.dgCondutoresSuspensos.ContadorSingular = "item listado"
        Me.dgCondutoresSuspensos.Controls.Add(Me.chkCassacao)
        Me.dgCondutoresSuspensos.Controls.Add(Me.lblMotivo)
        Me.dgCondutoresSuspensos.Controls.Add(Me.chkSuspensao)
        Me.dgCondutoresSuspensos.Controls.Add(Me.prMunicipio)
        Me.dgCondutoresSuspensos.Dialogo = False
        Me.dgCondutoresSuspensos.GridLines = False
        Me.dgCondutoresSuspensos.InfoStatus = ""
        Me.dgCondutoresSuspensos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgCondutoresSuspensos.LinhaColunaBaseZERO = True
        Me.dgCondutoresSuspensos.ListaDragImage = Nothing
        Me.dgCondutoresSuspensos.Location = New System.Drawing.Point(0, 0)
        Me.dgCondutoresSuspensos.MultiSelect = True
        Me.dgCondutoresSuspensos.Name = "dgCondutoresSuspensos"
        Me.dgCondutoresSuspensos.SelecaoDesabilitada = False
        Me.dgCondutoresSuspensos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgCondutoresSuspensos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgCondutoresSuspensos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgCondutoresSuspensos.Size = New System.Drawing.Size(791, 460)
        Me.dgCondutoresSuspensos.BarraStatus = True
        Me.dgCondutoresSuspensos.TabIndex = 0
        Me.dgCondutoresSuspensos.TotalizacaoAtiva = False
        '
        'chkCassacao
        '
        Me.chkCassacao.AutoSize = True
        Me.chkCassacao.Location = New System.Drawing.Point(209, 39)
        Me.chkCassacao.Name = "chkCassacao"
        Me.chkCassacao.Size = New System.Drawing.Size(73, 17)
        Me.chkCassacao.TabIndex = 1109
        Me.chkCassacao.Text = "Cassação"
        Me.chkCassacao.UseVisualStyleBackColor = True
        '
        'lblMotivo
        '
        Me.lblMotivo.AutoSize = True
        Me.lblMotivo.Location = New System.Drawing.Point(13, 39)
        Me.lblMotivo.Name = "lblMotivo"
        Me.lblMotivo.Size = New System.Drawing.Size(105, 13)
        Me.lblMotivo.TabIndex = 1108
        Me.lblMotivo.Text = "Motivo Impedimento:"
        '
        'chkSuspensao
        '
        Me.chkSuspensao.AutoSize = True
        Me.chkSuspensao.Location = New System.Drawing.Point(124, 39)
        Me.chkSuspensao.Name = "chkSuspensao"
        Me.chkSuspensao.Size = New System.Drawing.Size(79, 17)
        Me.chkSuspensao.TabIndex = 1107
        Me.chkSuspensao.Text = "Suspensão"
        Me.chkSuspensao.UseVisualStyleBackColor = True
        '
        'prMunicipio
        '
        Me.prMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prMunicipio.ColDelim = ";"
        Me.prMunicipio.DisplayMember = ""
        Me.prMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prMunicipio.LabelText = "Município:"
        Me.prMunicipio.LeftControl = 80
        Me.prMunicipio.Location = New System.Drawing.Point(12, 12)
        Me.prMunicipio.MaxLength = 0
        Me.prMunicipio.Name = "prMunicipio"
        Me.prMunicipio.ChaveHistorico = ""
        Me.prMunicipio.ReadOnly = False
        Me.prMunicipio.Size = New System.Drawing.Size(435, 21)
        Me.prMunicipio.SomenteMaiusculas = False
        Me.prMunicipio.Sorted = False
        Me.prMunicipio.TabIndex = 1106
        Me.prMunicipio.Tipo = JalsaRia.CFunGen.enTipo.Alfabetico
        Me.prMunicipio.UsarHistorico = False
        Me.prMunicipio.ValueCol = 0
        Me.prMunicipio.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmCondutoresSuspensosLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 460)
        Me.Controls.Add(Me.dgCondutoresSuspensos)
        Me.MinimumSize = New System.Drawing.Size(639, 336)
        Me.Name = "frmCondutoresSuspensosLista"
        Me.Text = "Lista de Condutores Suspensos"
        Me.dgCondutoresSuspensos.ResumeLayout(False)
        Me.dgCondutoresSuspensos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgCondutoresSuspensos As JalsaRia.prLista
    Friend WithEvents prMunicipio As JalsaRia.prCombo
    Friend WithEvents chkCassacao As System.Windows.Forms.CheckBox
    Friend WithEvents lblMotivo As System.Windows.Forms.Label
    Friend WithEvents chkSuspensao As System.Windows.Forms.CheckBox
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
End Class
