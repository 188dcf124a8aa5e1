<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucInfracoes
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED7 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.prPontosBaixado = New JalsaRia.prTextBox
        Me.prPontosSuspenso = New JalsaRia.prTextBox
        Me.prPontosValidos = New JalsaRia.prTextBox
        Me.prPontosTotal = New JalsaRia.prTextBox
        Me.PrLista1 = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'prPontosBaixado
        '
        Me.prPontosBaixado.AccessibleRole = Nothing
        Me.prPontosBaixado.AceitaAcentos = False
        Me.prPontosBaixado.AutoScrollMargin = Nothing
        Me.prPontosBaixado.AutoScrollMinSize = Nothing
        Me.prPontosBaixado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosBaixado.BackColor = System.Drawing.Color.Transparent
        Me.prPontosBaixado.BackgroundImage = Nothing
        Me.prPontosBaixado.BackgroundImageLayout = Nothing
        Me.prPontosBaixado.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosBaixado.BorderStyle = Nothing
        Me.prPontosBaixado.CausesValidation = Nothing
        Me.prPontosBaixado.ComMascara = False
        Me.prPontosBaixado.LabelText = "Pontos Baixado: "
        Me.prPontosBaixado.LeftControl = 90
        Me.prPontosBaixado.Location = New System.Drawing.Point(185, 41)
        Me.prPontosBaixado.Mask = ""
        Me.prPontosBaixado.MaxLenght = 0
        Me.prPontosBaixado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosBaixado.Multiline = False
        Me.prPontosBaixado.Name = "prPontosBaixado"
        Me.prPontosBaixado.NoBorderReadOnly = True
        Me.prPontosBaixado.ReadOnly = True
        Me.prPontosBaixado.ReadOnly_ = True
        Me.prPontosBaixado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosBaixado.SelectedText = ""
        Me.prPontosBaixado.SelectionLength = 0
        Me.prPontosBaixado.SelectionStart = 0
        Me.prPontosBaixado.Size = New System.Drawing.Size(190, 20)
        Me.prPontosBaixado.SomenteMaiusculas = False
        Me.prPontosBaixado.TabelaAceitos = ""
        Me.prPontosBaixado.TabelaNaoAceitos = ""
        Me.prPontosBaixado.TabIndex = 4
        Me.prPontosBaixado.TextValor = 0R
        Me.prPontosBaixado.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosBaixado.UsarAceitosNaoAceitos = False
        Me.prPontosBaixado.UseWaitCursor = Nothing
        Me.prPontosBaixado.VlrMaxDecimais = 0
        Me.prPontosBaixado.VlrMaxTamanho = 0
        '
        'prPontosSuspenso
        '
        Me.prPontosSuspenso.AccessibleRole = Nothing
        Me.prPontosSuspenso.AceitaAcentos = False
        Me.prPontosSuspenso.AutoScrollMargin = Nothing
        Me.prPontosSuspenso.AutoScrollMinSize = Nothing
        Me.prPontosSuspenso.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosSuspenso.BackColor = System.Drawing.Color.Transparent
        Me.prPontosSuspenso.BackgroundImage = Nothing
        Me.prPontosSuspenso.BackgroundImageLayout = Nothing
        Me.prPontosSuspenso.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosSuspenso.BorderStyle = Nothing
        Me.prPontosSuspenso.CausesValidation = Nothing
        Me.prPontosSuspenso.ComMascara = False
        Me.prPontosSuspenso.LabelText = "Pontos Suspenso: "
        Me.prPontosSuspenso.LeftControl = 100
        Me.prPontosSuspenso.Location = New System.Drawing.Point(13, 41)
        Me.prPontosSuspenso.Mask = ""
        Me.prPontosSuspenso.MaxLenght = 0
        Me.prPontosSuspenso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosSuspenso.Multiline = False
        Me.prPontosSuspenso.Name = "prPontosSuspenso"
        Me.prPontosSuspenso.NoBorderReadOnly = True
        Me.prPontosSuspenso.ReadOnly = True
        Me.prPontosSuspenso.ReadOnly_ = True
        Me.prPontosSuspenso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosSuspenso.SelectedText = ""
        Me.prPontosSuspenso.SelectionLength = 0
        Me.prPontosSuspenso.SelectionStart = 0
        Me.prPontosSuspenso.Size = New System.Drawing.Size(166, 20)
        Me.prPontosSuspenso.SomenteMaiusculas = False
        Me.prPontosSuspenso.TabelaAceitos = ""
        Me.prPontosSuspenso.TabelaNaoAceitos = ""
        Me.prPontosSuspenso.TabIndex = 3
        Me.prPontosSuspenso.TextValor = 0R
        Me.prPontosSuspenso.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosSuspenso.UsarAceitosNaoAceitos = False
        Me.prPontosSuspenso.UseWaitCursor = Nothing
        Me.prPontosSuspenso.VlrMaxDecimais = 0
        Me.prPontosSuspenso.VlrMaxTamanho = 0
        '
        'prPontosValidos
        '
        Me.prPontosValidos.AccessibleRole = Nothing
        Me.prPontosValidos.AceitaAcentos = False
        Me.prPontosValidos.AutoScrollMargin = Nothing
        Me.prPontosValidos.AutoScrollMinSize = Nothing
        Me.prPontosValidos.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosValidos.BackColor = System.Drawing.Color.Transparent
        Me.prPontosValidos.BackgroundImage = Nothing
        Me.prPontosValidos.BackgroundImageLayout = Nothing
        Me.prPontosValidos.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosValidos.BorderStyle = Nothing
        Me.prPontosValidos.CausesValidation = Nothing
        Me.prPontosValidos.ComMascara = False
        Me.prPontosValidos.LabelText = "Pontos Válidos: "
        Me.prPontosValidos.LeftControl = 90
        Me.prPontosValidos.Location = New System.Drawing.Point(185, 15)
        Me.prPontosValidos.Mask = ""
        Me.prPontosValidos.MaxLenght = 0
        Me.prPontosValidos.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosValidos.Multiline = False
        Me.prPontosValidos.Name = "prPontosValidos"
        Me.prPontosValidos.NoBorderReadOnly = True
        Me.prPontosValidos.ReadOnly = True
        Me.prPontosValidos.ReadOnly_ = True
        Me.prPontosValidos.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosValidos.SelectedText = ""
        Me.prPontosValidos.SelectionLength = 0
        Me.prPontosValidos.SelectionStart = 0
        Me.prPontosValidos.Size = New System.Drawing.Size(142, 20)
        Me.prPontosValidos.SomenteMaiusculas = False
        Me.prPontosValidos.TabelaAceitos = ""
        Me.prPontosValidos.TabelaNaoAceitos = ""
        Me.prPontosValidos.TabIndex = 2
        Me.prPontosValidos.TextValor = 0R
        Me.prPontosValidos.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosValidos.UsarAceitosNaoAceitos = False
        Me.prPontosValidos.UseWaitCursor = Nothing
        Me.prPontosValidos.VlrMaxDecimais = 0
        Me.prPontosValidos.VlrMaxTamanho = 0
        '
        'prPontosTotal
        '
        Me.prPontosTotal.AccessibleRole = Nothing
        Me.prPontosTotal.AceitaAcentos = False
        Me.prPontosTotal.AutoScrollMargin = Nothing
        Me.prPontosTotal.AutoScrollMinSize = Nothing
        Me.prPontosTotal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.prPontosTotal.BackColor = System.Drawing.Color.Transparent
        Me.prPontosTotal.BackgroundImage = Nothing
        Me.prPontosTotal.BackgroundImageLayout = Nothing
        Me.prPontosTotal.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPontosTotal.BorderStyle = Nothing
        Me.prPontosTotal.CausesValidation = Nothing
        Me.prPontosTotal.ComMascara = False
        Me.prPontosTotal.LabelText = "Pontos Total: "
        Me.prPontosTotal.LeftControl = 100
        Me.prPontosTotal.Location = New System.Drawing.Point(13, 15)
        Me.prPontosTotal.Mask = ""
        Me.prPontosTotal.MaxLenght = 0
        Me.prPontosTotal.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPontosTotal.Multiline = False
        Me.prPontosTotal.Name = "prPontosTotal"
        Me.prPontosTotal.NoBorderReadOnly = True
        Me.prPontosTotal.ReadOnly = True
        Me.prPontosTotal.ReadOnly_ = True
        Me.prPontosTotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPontosTotal.SelectedText = ""
        Me.prPontosTotal.SelectionLength = 0
        Me.prPontosTotal.SelectionStart = 0
        Me.prPontosTotal.Size = New System.Drawing.Size(166, 20)
        Me.prPontosTotal.SomenteMaiusculas = False
        Me.prPontosTotal.TabelaAceitos = ""
        Me.prPontosTotal.TabelaNaoAceitos = ""
        Me.prPontosTotal.TabIndex = 1
        Me.prPontosTotal.TextValor = 0R
        Me.prPontosTotal.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        Me.prPontosTotal.UsarAceitosNaoAceitos = False
        Me.prPontosTotal.UseWaitCursor = Nothing
        Me.prPontosTotal.VlrMaxDecimais = 0
        Me.prPontosTotal.VlrMaxTamanho = 0
        '
        'PrLista1
        '
        Me.PrLista1.AccessibleRole = Nothing
        Me.PrLista1.AlturaCriterio = 80
        Me.PrLista1.AutoScrollMargin = Nothing
        Me.PrLista1.AutoScrollMinSize = Nothing
        Me.PrLista1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrLista1.BackgroundImage = Nothing
        Me.PrLista1.BackgroundImageLayout = Nothing
        Me.PrLista1.BarraCriteriosInfoMsg = Nothing
        Me.PrLista1.BarraCriteriosSSTab = Nothing
        Me.PrLista1.BarraStatus = True
        Me.PrLista1.BorderStyle = Nothing
        Me.PrLista1.BotaoDetalhesAlturaBotao = 35
        Me.PrLista1.BotaoDetalhesGerarBotao = True
        Me.PrLista1.BotaoDetalhesTitulo = "Consulta AIT"
        Me.PrLista1.BotaoDetalhesTituloBotao = "Consulta AIT"
        Me.PrLista1.BotaoDetalhesToolTip = "Detalhes"
        Me.PrLista1.BotaoDetalhesVisible = True
        Me.PrLista1.BotaoEditarAlturaBotao = 23
        Me.PrLista1.BotaoEditarGerarBotao = False
        Me.PrLista1.BotaoEditarTitulo = "Editar..."
        Me.PrLista1.BotaoEditarTituloBotao = "Editar..."
        Me.PrLista1.BotaoEditarToolTip = "Editar"
        Me.PrLista1.BotaoEditarVisible = False
        Me.PrLista1.BotaoExcluirAlturaBotao = 23
        Me.PrLista1.BotaoExcluirGerarBotao = False
        Me.PrLista1.BotaoExcluirTitulo = "Excluir"
        Me.PrLista1.BotaoExcluirTituloBotao = "Excluir"
        Me.PrLista1.BotaoExcluirToolTip = "Excluir"
        Me.PrLista1.BotaoExcluirVisible = False
        Me.PrLista1.BotaoImprimirEnable = False
        Me.PrLista1.BotaoImprimirText = "Imprimir"
        Me.PrLista1.BotaoImprimirVisible = True
        Me.PrLista1.BotaoLimparVisible = False
        Me.PrLista1.BotaoLocalizarDefault = False
        Me.PrLista1.BotaoLocalizarEnable = True
        Me.PrLista1.BotaoLocalizarText = "Localizar"
        Me.PrLista1.BotaoLocalizarVisible = False
        Me.PrLista1.BotaoMovBaixo = True
        Me.PrLista1.BotaoMovCima = True
        Me.PrLista1.BotaoNovoAlturaBotao = 35
        Me.PrLista1.BotaoNovoGerarBotao = False
        Me.PrLista1.BotaoNovoTitulo = "Novo..."
        Me.PrLista1.BotaoNovoTituloBotao = "Novo..."
        Me.PrLista1.BotaoNovoToolTip = "Novo"
        Me.PrLista1.BotaoNovoVisible = False
        Me.PrLista1.BotaoOkEnabled = True
        Me.PrLista1.BotaoOkTitulo = "OK"
        Me.PrLista1.BotaoRodapeEnable = False
        Me.PrLista1.BotaoRodapeText = "Mais"
        Me.PrLista1.BotaoRodapeVisible = True
        Me.PrLista1.BotoesAlinharAoTopoDoGrid = True
        Me.PrLista1.BotoesFecharAjuda = False
        Me.PrLista1.BotoesLaterais = True
        Me.PrLista1.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.PrLista1.CabecalhoMultiLinha = False
        Me.PrLista1.CabecalhoTituloImpressao = Nothing
        Me.PrLista1.CausesValidation = Nothing
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = ""
        ColunaED1.HeaderText = "Data"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "data"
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
        ColunaED2.HeaderText = "Órgão Autuador"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "oat"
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
        ColunaED3.HeaderText = "Série do Auto"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "nsuAinfr"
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
        ColunaED4.HeaderText = "Infração"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "infracao"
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
        ColunaED5.HeaderText = "Mot. Cancel. Infração"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "motCancInfracao"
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
        ColunaED6.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED6.ColunaFinal = -1
        ColunaED6.ColunaInicial = -1
        ColunaED6.ColunaPai = ""
        ColunaED6.DataPropertyName = ""
        ColunaED6.HeaderText = "Última Alteração"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "ultimaAlteracao"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.ReadOnly_ = True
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
        ColunaED7.HeaderText = "Operador"
        ColunaED7.Historico_PRCombos = ""
        ColunaED7.Mascara = ""
        ColunaED7.Mostrar_Codigo_Dominio = False
        ColunaED7.Name = "operador"
        ColunaED7.Nivel = 0
        ColunaED7.Ordenavel = True
        ColunaED7.ReadOnly = True
        ColunaED7.ReadOnly_ = True
        ColunaED7.Somatorio = False
        ColunaED7.Tabela_Dominio = ""
        ColunaED7.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED7.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED7.Visible = True
        ColunaED7.Width = 100
        Me.PrLista1.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7})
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
        Me.PrLista1.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Paisagem
        Me.PrLista1.PermitirExclusaoLinhasPeloUsuario = False
        Me.PrLista1.PermitirInclusaoLinhasPeloUsuario = False
        Me.PrLista1.Size = New System.Drawing.Size(534, 363)
        Me.PrLista1.TabIndex = 0
        Me.PrLista1.TemCriterios = True
        Me.PrLista1.TotalizacaoAtiva = False
        Me.PrLista1.UseWaitCursor = Nothing
        '
        'ucInfracoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.prPontosBaixado)
        Me.Controls.Add(Me.prPontosSuspenso)
        Me.Controls.Add(Me.prPontosValidos)
        Me.Controls.Add(Me.prPontosTotal)
        Me.Controls.Add(Me.PrLista1)
        Me.Name = "ucInfracoes"
        Me.Size = New System.Drawing.Size(534, 363)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrLista1 As JalsaRia.prLista
    Friend WithEvents prPontosTotal As JalsaRia.prTextBox
    Friend WithEvents prPontosValidos As JalsaRia.prTextBox
    Friend WithEvents prPontosSuspenso As JalsaRia.prTextBox
    Friend WithEvents prPontosBaixado As JalsaRia.prTextBox

End Class
