<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirmaImpDoc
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
        Me.prlDoc = New JalsaRia.prLista
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'prlDoc
        '
        Me.prlDoc.AccessibleRole = Nothing
        Me.prlDoc.AlturaCriterio = 88
        Me.prlDoc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prlDoc.AutoScrollMargin = Nothing
        Me.prlDoc.AutoScrollMinSize = Nothing
        Me.prlDoc.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prlDoc.BackgroundImage = Nothing
        Me.prlDoc.BackgroundImageLayout = Nothing
        Me.prlDoc.BarraCriteriosInfoMsg = Nothing
        Me.prlDoc.BarraCriteriosSSTab = Nothing
        Me.prlDoc.BarraStatus = True
        Me.prlDoc.BorderStyle = Nothing
        Me.prlDoc.BotaoDetalhesAlturaBotao = 23
        Me.prlDoc.BotaoDetalhesGerarBotao = True
        Me.prlDoc.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlDoc.BotaoDetalhesToolTip = "Detalhes"
        Me.prlDoc.BotaoDetalhesVisible = False
        Me.prlDoc.BotaoEditarAlturaBotao = 23
        Me.prlDoc.BotaoEditarGerarBotao = True
        Me.prlDoc.BotaoEditarTitulo = "Editar..."
        Me.prlDoc.BotaoEditarToolTip = "Editar"
        Me.prlDoc.BotaoEditarVisible = False
        Me.prlDoc.BotaoExcluirAlturaBotao = 23
        Me.prlDoc.BotaoExcluirGerarBotao = True
        Me.prlDoc.BotaoExcluirTitulo = "Excluir"
        Me.prlDoc.BotaoExcluirToolTip = "Excluir"
        Me.prlDoc.BotaoExcluirVisible = False
        Me.prlDoc.BotaoImprimirEnable = False
        Me.prlDoc.BotaoImprimirText = "Imprimir"
        Me.prlDoc.BotaoImprimirVisible = True
        Me.prlDoc.BotaoLimparVisible = True
        Me.prlDoc.BotaoLocalizarDefault = False
        Me.prlDoc.BotaoLocalizarEnable = True
        Me.prlDoc.BotaoLocalizarText = "Localizar"
        Me.prlDoc.BotaoLocalizarVisible = True
        Me.prlDoc.BotaoMovBaixo = True
        Me.prlDoc.BotaoMovCima = True
        Me.prlDoc.BotaoNovoAlturaBotao = 23
        Me.prlDoc.BotaoNovoGerarBotao = True
        Me.prlDoc.BotaoNovoTitulo = "Novo..."
        Me.prlDoc.BotaoNovoToolTip = "Novo"
        Me.prlDoc.BotaoNovoVisible = False
        Me.prlDoc.BotaoRodapeEnable = True
        Me.prlDoc.BotaoRodapeText = "Mais"
        Me.prlDoc.BotaoRodapeVisible = False
        Me.prlDoc.BotoesFecharAjuda = True
        Me.prlDoc.BotoesLaterais = True
        Me.prlDoc.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.prlDoc.CabecalhoMultiLinha = False
        Me.prlDoc.CabecalhoTituloImpressao = Nothing
        Me.prlDoc.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = ""
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "check"
        ColunaED1.Nivel = 0
        ColunaED1.Ordenavel = True
        ColunaED1.ReadOnly = False
        ColunaED1.ReadOnly_ = False
        ColunaED1.Somatorio = False
        ColunaED1.Tabela_Dominio = ""
        ColunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.CheckBox
        ColunaED1.Visible = True
        ColunaED1.Width = 30
        ColunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED2.ColunaFinal = -1
        ColunaED2.ColunaInicial = -1
        ColunaED2.ColunaPai = ""
        ColunaED2.DataPropertyName = "descricao"
        ColunaED2.HeaderText = "Documento"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "documento"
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
        ColunaED3.HeaderText = "Status"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "status"
        ColunaED3.Nivel = 0
        ColunaED3.Ordenavel = True
        ColunaED3.ReadOnly = True
        ColunaED3.ReadOnly_ = True
        ColunaED3.Somatorio = False
        ColunaED3.Tabela_Dominio = ""
        ColunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED3.Visible = False
        ColunaED3.Width = 100
        Me.prlDoc.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3})
        Me.prlDoc.ContadorPlural = "itens listados"
        Me.prlDoc.ContadorSingular = "item listado"
        Me.prlDoc.Dialogo = True
        Me.prlDoc.ExecutaEventoMenuClick = True
        Me.prlDoc.InfoStatus = ""
        Me.prlDoc.ItemEDSelecionado = Nothing
        Me.prlDoc.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.prlDoc.LinhaColunaBaseZERO = True
        Me.prlDoc.Location = New System.Drawing.Point(0, 25)
        Me.prlDoc.MultiSelect = True
        Me.prlDoc.Name = "prlDoc"
        Me.prlDoc.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.prlDoc.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlDoc.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlDoc.Size = New System.Drawing.Size(470, 240)
        Me.prlDoc.TabIndex = 1
        Me.prlDoc.TemCriterios = False
        Me.prlDoc.TotalizacaoAtiva = False
        Me.prlDoc.UseWaitCursor = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(353, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Selecione os documentos que foram impressos corretamente:"
        '
        'frmConfirmaImpDoc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 265)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.prlDoc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(470, 265)
        Me.Name = "frmConfirmaImpDoc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confirmação de Impressão de Documentos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prlDoc As JalsaRia.prLista
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
