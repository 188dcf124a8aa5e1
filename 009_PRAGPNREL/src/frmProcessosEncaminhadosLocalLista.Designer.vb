<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessosEncaminhadosLocalLista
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
        Me.components = New System.ComponentModel.Container()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.dgProcessos = New JalsaRia.prLista()
        Me.prCmbAgrupadores = New JalsaRia.prCombo()
        Me.prValidacao = New PRInfraStr.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dgProcessos.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgProcessos
        '
        Me.dgProcessos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgProcessos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgProcessos.AlturaCriterio = 88
        Me.dgProcessos.TemCriterios = True
        Me.dgProcessos.BarraCriteriosInfoMsg = ""
        Me.dgProcessos.BarraCriteriosSSTab = Nothing
        Me.dgProcessos.BotaoDetalhesAlturaBotao = 23
        Me.dgProcessos.BotaoDetalhesGerarBotao = True
        Me.dgProcessos.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgProcessos.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgProcessos.BotaoDetalhesToolTip = "Detalhes"
        Me.dgProcessos.BotaoDetalhesVisible = False
        Me.dgProcessos.BotaoEditarAlturaBotao = 23
        Me.dgProcessos.BotaoEditarGerarBotao = True
        Me.dgProcessos.BotaoEditarTitulo = "Editar..."
        Me.dgProcessos.BotaoEditarTituloBotao = "Editar..."
        Me.dgProcessos.BotaoEditarToolTip = "Editar"
        Me.dgProcessos.BotaoEditarVisible = False
        Me.dgProcessos.BotaoExcluirAlturaBotao = 23
        Me.dgProcessos.BotaoExcluirGerarBotao = True
        Me.dgProcessos.BotaoExcluirTitulo = "Excluir"
        Me.dgProcessos.BotaoExcluirTituloBotao = "Excluir"
        Me.dgProcessos.BotaoExcluirToolTip = "Excluir"
        Me.dgProcessos.BotaoExcluirVisible = False
        Me.dgProcessos.BotaoImprimirEnable = False
        Me.dgProcessos.BotaoImprimirText = "Imprimir"
        Me.dgProcessos.BotaoImprimirVisible = True
        Me.dgProcessos.BotaoLimparVisible = True
        Me.dgProcessos.BotaoLocalizarDefault = True
        Me.dgProcessos.BotaoLocalizarEnable = True
        Me.dgProcessos.BotaoLocalizarText = "Localizar"
        Me.dgProcessos.BotaoLocalizarVisible = True
        Me.dgProcessos.BotaoMovBaixo = True
        Me.dgProcessos.BotaoMovCima = True
        Me.dgProcessos.BotaoNovoAlturaBotao = 23
        Me.dgProcessos.BotaoNovoGerarBotao = True
        Me.dgProcessos.BotaoNovoTitulo = "Novo..."
        Me.dgProcessos.BotaoNovoTituloBotao = "Novo..."
        Me.dgProcessos.BotaoNovoToolTip = "Novo"
        Me.dgProcessos.BotaoNovoVisible = False
        Me.dgProcessos.BotaoOkEnabled = True
        Me.dgProcessos.BotaoOkTitulo = "OK"
        Me.dgProcessos.BotaoRodapeEnable = True
        Me.dgProcessos.BotaoRodapeText = "Mais"
        Me.dgProcessos.BotaoRodapeVisible = False
        Me.dgProcessos.BotoesAlinharAoTopoDoGrid = True
        Me.dgProcessos.BotoesFecharAjuda = True
        Me.dgProcessos.BotoesLaterais = True
        Me.dgProcessos.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.MostrarNaDireita
        Me.dgProcessos.CabecalhoMultiLinha = False
        Me.dgProcessos.CheckBoxes = False
        Me.dgProcessos.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "descLocal"
        ColunaED1.HeaderText = "Local"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "descLocal"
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
        ColunaED2.DataPropertyName = "nomeCondutor"
        ColunaED2.HeaderText = "Nome Condutor"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "nomeCondutor"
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
        ColunaED3.DataPropertyName = "codProcessoPenalidade"
        ColunaED3.HeaderText = "Cod. Processo"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "codProcessoPenalidade"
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
        ColunaED4.DataPropertyName = "nroRequerimento"
        ColunaED4.HeaderText = "Requerimento"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nroRequerimento"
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
        ColunaED5.DataPropertyName = "descStatus"
        ColunaED5.HeaderText = "Status"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "descStatus"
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
        ColunaED6.DataPropertyName = "descSituacao"
        ColunaED6.HeaderText = "Situação"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "descSituacao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = ""
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        Me.dgProcessos.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.dgProcessos.ContadorPlural = "itens listados"
        Me.dgProcessos.ContadorSingular = "item listado"
        Me.dgProcessos.Controls.Add(Me.prCmbAgrupadores)
        Me.dgProcessos.Dialogo = False
        Me.dgProcessos.GridLines = False
        Me.dgProcessos.InfoStatus = ""
        Me.dgProcessos.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dgProcessos.LinhaColunaBaseZERO = True
        Me.dgProcessos.ListaDragImage = Nothing
        Me.dgProcessos.Location = New System.Drawing.Point(0, 0)
        Me.dgProcessos.MultiSelect = True
        Me.dgProcessos.Name = "dgProcessos"
        Me.dgProcessos.SelecaoDesabilitada = False
        Me.dgProcessos.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Retrato
        Me.dgProcessos.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgProcessos.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgProcessos.Size = New System.Drawing.Size(854, 565)
        Me.dgProcessos.BarraStatus = True
        Me.dgProcessos.TabIndex = 0
        Me.dgProcessos.TotalizacaoAtiva = False
        '
        'prCmbAgrupadores
        '
        Me.prCmbAgrupadores.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.prCmbAgrupadores.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.prCmbAgrupadores.ColDelim = ";"
        Me.prCmbAgrupadores.DisplayMember = ""
        Me.prCmbAgrupadores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.prCmbAgrupadores.LabelText = "Agrupador:"
        Me.prCmbAgrupadores.LeftControl = 64
        Me.prCmbAgrupadores.Location = New System.Drawing.Point(12, 12)
        Me.prCmbAgrupadores.MaxLength = 0
        Me.prCmbAgrupadores.Name = "prCmbAgrupadores"
        Me.prCmbAgrupadores.ChaveHistorico = ""
        Me.prCmbAgrupadores.ReadOnly = False
        Me.prCmbAgrupadores.Size = New System.Drawing.Size(433, 21)
        Me.prCmbAgrupadores.SomenteMaiusculas = False
        Me.prCmbAgrupadores.Sorted = False
        Me.prCmbAgrupadores.TabIndex = 1106
        Me.prCmbAgrupadores.Tipo = JalsaRia.CFunGen.enTipo.Numerico
        Me.prCmbAgrupadores.UsarHistorico = False
        Me.prCmbAgrupadores.ValueCol = 0
        Me.prCmbAgrupadores.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'frmProcessosEncaminhadosLocalLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 564)
        Me.Controls.Add(Me.dgProcessos)
        Me.MinimumSize = New System.Drawing.Size(634, 336)
        Me.Name = "frmProcessosEncaminhadosLocalLista"
        Me.Text = "Processos Encaminhados Para Local"
        Me.dgProcessos.ResumeLayout(False)
        Me.dgProcessos.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgProcessos As JalsaRia.prLista
    Friend WithEvents prCmbAgrupadores As JalsaRia.prCombo
    Friend WithEvents prValidacao As PRInfraStr.Controls.Wizards.PRErrorProvider
End Class
