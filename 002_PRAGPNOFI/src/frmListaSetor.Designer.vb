<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListaSetor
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.PrLista = New JalsaRia.prLista()
        Me.chkInativos = New System.Windows.Forms.CheckBox()
        Me.PrLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrLista
        '
        Me.PrLista.AccessibleRole = Nothing
        Me.PrLista.AlturaCriterio = 88
        Me.PrLista.AutoScrollMargin = Nothing
        Me.PrLista.AutoScrollMinSize = Nothing
        Me.PrLista.AutoSize = True
        Me.PrLista.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista.BackgroundImage = Nothing
        Me.PrLista.BackgroundImageLayout = Nothing
        Me.PrLista.BarraCriteriosInfoMsg = Nothing
        Me.PrLista.BarraCriteriosSSTab = Nothing
        Me.PrLista.BarraStatus = True
        Me.PrLista.BorderStyle = Nothing
        Me.PrLista.BotaoDetalhesAlturaBotao = 23
        Me.PrLista.BotaoDetalhesGerarBotao = True
        Me.PrLista.BotaoDetalhesTitulo = "Detalhes..."
        Me.PrLista.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.PrLista.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista.BotaoDetalhesVisible = True
        Me.PrLista.BotaoEditarAlturaBotao = 23
        Me.PrLista.BotaoEditarGerarBotao = True
        Me.PrLista.BotaoEditarTitulo = "Editar..."
        Me.PrLista.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista.BotaoEditarToolTip = "Editar"
        Me.PrLista.BotaoEditarVisible = True
        Me.PrLista.BotaoExcluirAlturaBotao = 23
        Me.PrLista.BotaoExcluirGerarBotao = False
        Me.PrLista.BotaoExcluirTitulo = "Excluir"
        Me.PrLista.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista.BotaoExcluirToolTip = "Excluir"
        Me.PrLista.BotaoExcluirVisible = False
        Me.PrLista.BotaoImprimirEnable = False
        Me.PrLista.BotaoImprimirText = "Imprimir"
        Me.PrLista.BotaoImprimirVisible = True
        Me.PrLista.BotaoLimparVisible = True
        Me.PrLista.BotaoLocalizarDefault = False
        Me.PrLista.BotaoLocalizarEnable = True
        Me.PrLista.BotaoLocalizarText = "Localizar"
        Me.PrLista.BotaoLocalizarVisible = True
        Me.PrLista.BotaoMovBaixo = True
        Me.PrLista.BotaoMovCima = True
        Me.PrLista.BotaoNovoAlturaBotao = 23
        Me.PrLista.BotaoNovoGerarBotao = True
        Me.PrLista.BotaoNovoTitulo = "Nova..."
        Me.PrLista.BotaoNovoTituloBotao = "Nova..."
        Me.PrLista.BotaoNovoToolTip = "Nova"
        Me.PrLista.BotaoNovoVisible = True
        Me.PrLista.BotaoOkEnabled = True
        Me.PrLista.BotaoOkTitulo = "OK"
        Me.PrLista.BotaoRodapeEnable = True
        Me.PrLista.BotaoRodapeText = "Mais"
        Me.PrLista.BotaoRodapeVisible = True
        Me.PrLista.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista.BotoesFecharAjuda = True
        Me.PrLista.BotoesLaterais = True
        Me.PrLista.BotoesMovimentoItens = CType(0, JalsaRia.enBotoesMovimentoItens)
        Me.PrLista.CabecalhoColunasVisivel = True
        Me.PrLista.CabecalhoMultiLinha = False
        Me.PrLista.CabecalhoTituloImpressao = Nothing
        Me.PrLista.CausesValidation = Nothing
        Me.PrLista.CheckBoxes = False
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
        ColunaED1.ReadOnly_ = True
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED1.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED1.Visible = True
        ColunaED1.Width = 100
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "email"
        ColunaED2.HeaderText = "E-mail"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "email"
        ColunaED2.Nivel = 0
        ColunaED2.Ordenavel = True
        ColunaED2.ReadOnly = True
        ColunaED2.ReadOnly_ = True
        ColunaED2.Somatorio = False
        ColunaED2.Tabela_Dominio = ""
        ColunaED2.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED2.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED2.Visible = True
        ColunaED2.Width = 100
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = "indAtivo"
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
        ColunaED3.Tabela_Dominio = "S=Ativo|N=Inativo"
        ColunaED3.Tag = CType(0, JalsaRia.BaseColunaED.enTypeTag)
        ColunaED3.Type = CType(1, JalsaRia.BaseColunaED.enTypeColunm)
        ColunaED3.Visible = True
        ColunaED3.Width = 100
        Me.PrLista.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.PrLista.ContadorPlural = "itens listados"
        Me.PrLista.ContadorSingular = "item listado"
        Me.PrLista.Controls.Add(Me.chkInativos)
        Me.PrLista.Dialogo = False
        Me.PrLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista.ExecutaEventoMenuClick = True
        Me.PrLista.GridLines = True
        Me.PrLista.InfoStatus = ""
        Me.PrLista.ItemEDSelecionado = Nothing
        Me.PrLista.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.PrLista.LinhaColunaBaseZERO = True
        Me.PrLista.ListaDragImage = Nothing
        Me.PrLista.Location = New System.Drawing.Point(0, 0)
        Me.PrLista.MultiSelect = True
        Me.PrLista.Name = "PrLista"
        Me.PrLista.OrientacaoImpressao = CType(0, JalsaRia.enOrientacaoImpressao)
        Me.PrLista.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista.SelecaoDesabilitada = False
        Me.PrLista.Size = New System.Drawing.Size(637, 286)
        Me.PrLista.TabIndex = 4
        Me.PrLista.TemCriterios = False
        Me.PrLista.TotalizacaoAtiva = False
        Me.PrLista.UseWaitCursor = Nothing
        '
        'chkInativos
        '
        Me.chkInativos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkInativos.AutoSize = True
        Me.chkInativos.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkInativos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInativos.Location = New System.Drawing.Point(543, 195)
        Me.chkInativos.Name = "chkInativos"
        Me.chkInativos.Size = New System.Drawing.Size(91, 31)
        Me.chkInativos.TabIndex = 44
        Me.chkInativos.Text = "Listar Inativos"
        Me.chkInativos.UseVisualStyleBackColor = True
        '
        'frmListaSetor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 286)
        Me.Controls.Add(Me.PrLista)
        Me.MinimumSize = New System.Drawing.Size(424, 264)
        Me.Name = "frmListaSetor"
        Me.Text = "Lista Setor"
        Me.PrLista.ResumeLayout(False)
        Me.PrLista.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrLista As JalsaRia.prLista
    Friend WithEvents chkInativos As System.Windows.Forms.CheckBox
End Class
