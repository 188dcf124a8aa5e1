<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelecionaDevedor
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
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED()
        Me.PrLista1 = New JalsaRia.prLista()
        Me.prOK = New JalsaRia.prOkCancelarAjuda()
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
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = False
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = True
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = False
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = True
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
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
        Me.PrLista1.BotaoNovoAlturaBotao = 23
        Me.PrLista1.BotaoNovoGerarBotao = True
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = False
        Me.PrLista1.BotaoRodapeEnable = False
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = True
        Me.PrLista1.BotoesFecharAjuda = False
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        ColunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED3.ColunaFinal = -1
        ColunaED3.ColunaInicial = -1
        ColunaED3.ColunaPai = ""
        ColunaED3.DataPropertyName = ""
        ColunaED3.HeaderText = "Documento (CPF/CNPJ)"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "documento"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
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
        ColunaED4.HeaderText = "Nome do Devedor"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "nome"
        ColunaED4.Nivel = 0
        ColunaED4.Ordenavel = True
        ColunaED4.ReadOnly = True
        ColunaED4.ReadOnly_ = True
        ColunaED4.Tabela_Dominio = ""
        ColunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED4.Visible = True
        ColunaED4.Width = 100
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED3, ColunaED4})
        Me.PrLista1.ContadorPlural = "itens listados"
        Me.PrLista1.ContadorSingular = "item listado"
        Me.PrLista1.Dialogo = False
        Me.PrLista1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrLista1.ExecutaEventoMenuClick = True
        Me.PrLista1.InfoStatus = ""
        Me.PrLista1.ItemEDSelecionado = Nothing
        Me.PrLista1.LinhaColunaBaseZERO = True
        Me.PrLista1.Location = New System.Drawing.Point(0, 0)
        Me.PrLista1.MultiSelect = True
        Me.PrLista1.Name = "PrLista1"
        Me.PrLista1.Size = New System.Drawing.Size(712, 452)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'prOK
        '
        Me.prOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOK.BackColor = System.Drawing.Color.Transparent
        Me.prOK.CancelarEnabled = True
        Me.prOK.CancelarText = "Cancelar"
        Me.prOK.Location = New System.Drawing.Point(633, 7)
        Me.prOK.Name = "prOK"
        Me.prOK.OKEnabled = True
        Me.prOK.OKText = "OK"
        Me.prOK.ReadOnly = False
        Me.prOK.Size = New System.Drawing.Size(75, 81)
        Me.prOK.TabIndex = 1
        '
        'frmSelecionaDevedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 452)
        Me.Controls.Add(Me.prOK)
        Me.Controls.Add(Me.PrLista1)
        Me.MinimumSize = New System.Drawing.Size(563, 264)
        Me.Name = "frmSelecionaDevedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleciona Devedor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents prOK As JalsaRia.prOkCancelarAjuda
End Class
