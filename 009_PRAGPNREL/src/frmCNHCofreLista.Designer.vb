<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCNHCofreLista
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
        Dim itemMenu1 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim itemMenu2 As JalsaRia.CItemMenu = New JalsaRia.CItemMenu
        Dim colunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim colunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim colunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim colunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim colunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.dgCNHsCofre = New JalsaRia.prLista
        Me.tbcPesquisa = New System.Windows.Forms.TabControl
        Me.tabGeral = New System.Windows.Forms.TabPage
        Me.txtSetor = New JalsaRia.prTextBox
        Me.txtCliente = New JalsaRia.prTextBox
        Me.grpSituacao = New System.Windows.Forms.GroupBox
        Me.chkDanificada = New System.Windows.Forms.CheckBox
        Me.chk2Via = New System.Windows.Forms.CheckBox
        Me.chkVencida = New System.Windows.Forms.CheckBox
        Me.tabCNH = New System.Windows.Forms.TabPage
        Me.prNroCNH = New JalsaRia.prTextBox
        Me.prNroForm = New JalsaRia.prTextBox
        Me.dgCNHsCofre.SuspendLayout()
        Me.tbcPesquisa.SuspendLayout()
        Me.tabGeral.SuspendLayout()
        Me.grpSituacao.SuspendLayout()
        Me.tabCNH.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCNHsCofre
        '
        Me.dgCNHsCofre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgCNHsCofre.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dgCNHsCofre.AlturaCriterio = 150
        Me.dgCNHsCofre.TemCriterios = True
        Me.dgCNHsCofre.BarraCriteriosInfoMsg = ""
        Me.dgCNHsCofre.BarraCriteriosSSTab = Nothing
        Me.dgCNHsCofre.BotaoDetalhesAlturaBotao = 23
        Me.dgCNHsCofre.BotaoDetalhesGerarBotao = True
        Me.dgCNHsCofre.BotaoDetalhesTitulo = "Detalhes..."
        Me.dgCNHsCofre.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dgCNHsCofre.BotaoDetalhesToolTip = "Detalhes"
        Me.dgCNHsCofre.BotaoDetalhesVisible = False
        Me.dgCNHsCofre.BotaoEditarAlturaBotao = 23
        Me.dgCNHsCofre.BotaoEditarGerarBotao = True
        Me.dgCNHsCofre.BotaoEditarTitulo = "Editar..."
        Me.dgCNHsCofre.BotaoEditarTituloBotao = "Editar..."
        Me.dgCNHsCofre.BotaoEditarToolTip = "Editar"
        Me.dgCNHsCofre.BotaoEditarVisible = False
        Me.dgCNHsCofre.BotaoExcluirAlturaBotao = 23
        Me.dgCNHsCofre.BotaoExcluirGerarBotao = True
        Me.dgCNHsCofre.BotaoExcluirTitulo = "Excluir"
        Me.dgCNHsCofre.BotaoExcluirTituloBotao = "Excluir"
        Me.dgCNHsCofre.BotaoExcluirToolTip = "Excluir"
        Me.dgCNHsCofre.BotaoExcluirVisible = False
        Me.dgCNHsCofre.BotaoImprimirEnable = False
        Me.dgCNHsCofre.BotaoImprimirText = "Imprimir"
        Me.dgCNHsCofre.BotaoImprimirVisible = True
        Me.dgCNHsCofre.BotaoLimparVisible = True
        Me.dgCNHsCofre.BotaoLocalizarDefault = True
        Me.dgCNHsCofre.BotaoLocalizarEnable = True
        Me.dgCNHsCofre.BotaoLocalizarText = "Localizar"
        Me.dgCNHsCofre.BotaoLocalizarVisible = True
        Me.dgCNHsCofre.BotaoMovBaixo = True
        Me.dgCNHsCofre.BotaoMovCima = True
        Me.dgCNHsCofre.BotaoNovoAlturaBotao = 23
        Me.dgCNHsCofre.BotaoNovoGerarBotao = True
        Me.dgCNHsCofre.BotaoNovoTitulo = "Novo..."
        Me.dgCNHsCofre.BotaoNovoTituloBotao = "Novo..."
        Me.dgCNHsCofre.BotaoNovoToolTip = "Novo"
        Me.dgCNHsCofre.BotaoNovoVisible = False
        Me.dgCNHsCofre.BotaoOkEnabled = True
        Me.dgCNHsCofre.BotaoOkTitulo = "OK"
        Me.dgCNHsCofre.BotaoRodapeEnable = True
        Me.dgCNHsCofre.BotaoRodapeText = "Mais"
        Me.dgCNHsCofre.BotaoRodapeVisible = True
        Me.dgCNHsCofre.BotoesAlinharAoTopoDoGrid = True
        Me.dgCNHsCofre.BotoesFecharAjuda = True
        Me.dgCNHsCofre.BotoesLaterais = True
        Me.dgCNHsCofre.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dgCNHsCofre.CabecalhoMultiLinha = False
        Me.dgCNHsCofre.CheckBoxes = False
        itemMenu1.AlturaBotao = 23
        itemMenu1.BeginGroup = False
        itemMenu1.Checked = False
        itemMenu1.DefaultDblClick = False
        itemMenu1.Enabled = True
        itemMenu1.GerarBotao = True
        itemMenu1.Icone = Nothing
        itemMenu1.ItemMenuPai = ""
        itemMenu1.Name = "btnRequerimento"
        itemMenu1.Nome = "btnRequerimento"
        itemMenu1.TemPermissao = True
        itemMenu1.Titulo = "Requerimento"
        itemMenu1.TituloBotao = "Requerimento"
        itemMenu1.ToolTip = ""
        itemMenu1.TransacoesAssociadas = ""
        itemMenu1.Visible = True
        itemMenu2.AlturaBotao = 23
        itemMenu2.BeginGroup = False
        itemMenu2.Checked = False
        itemMenu2.DefaultDblClick = False
        itemMenu2.Enabled = True
        itemMenu2.GerarBotao = True
        itemMenu2.Icone = Nothing
        itemMenu2.ItemMenuPai = ""
        itemMenu2.Name = "btnEncaminhar"
        itemMenu2.Nome = "btnEncaminhar"
        itemMenu2.TemPermissao = True
        itemMenu2.Titulo = "Encaminhar"
        itemMenu2.TituloBotao = "Encaminhar"
        itemMenu2.ToolTip = ""
        itemMenu2.TransacoesAssociadas = ""
        itemMenu2.Visible = True
        Me.dgCNHsCofre.ColecaoMenusPersonalizados.AddRange(New JalsaRia.CItemMenu() {itemMenu1, itemMenu2})
        Me.dgCNHsCofre.CabecalhoColunasVisivel = True
        colunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED1.ColunaFinal = -1
        colunaED1.ColunaInicial = -1
        colunaED1.ColunaPai = ""
        colunaED1.DataPropertyName = "cnhNroForm"
        colunaED1.HeaderText = "Nro Formulário"
        colunaED1.Historico_PRCombos = ""
        colunaED1.Mascara = ""
        colunaED1.Mostrar_Codigo_Dominio = False
        colunaED1.Name = "cnhNroForm"
        colunaED1.Nivel = 0
        colunaED1.Ordenavel = True
        colunaED1.ReadOnly = True
        colunaED1.Somatorio = False
        colunaED1.Tabela_Dominio = ""
        colunaED1.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        colunaED1.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        colunaED1.Visible = True
        colunaED1.Width = 100
        colunaED2.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED2.ColunaFinal = -1
        colunaED2.ColunaInicial = -1
        colunaED2.ColunaPai = ""
        colunaED2.DataPropertyName = "nome"
        colunaED2.HeaderText = "Nome"
        colunaED2.Historico_PRCombos = ""
        colunaED2.Mascara = ""
        colunaED2.Mostrar_Codigo_Dominio = False
        colunaED2.Name = "nome"
        colunaED2.Nivel = 0
        colunaED2.Ordenavel = True
        colunaED2.ReadOnly = True
        colunaED2.Somatorio = False
        colunaED2.Tabela_Dominio = ""
        colunaED2.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        colunaED2.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        colunaED2.Visible = True
        colunaED2.Width = 100
        colunaED3.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED3.ColunaFinal = -1
        colunaED3.ColunaInicial = -1
        colunaED3.ColunaPai = ""
        colunaED3.DataPropertyName = "situacao"
        colunaED3.HeaderText = "Situação"
        colunaED3.Historico_PRCombos = ""
        colunaED3.Mascara = ""
        colunaED3.Mostrar_Codigo_Dominio = False
        colunaED3.Name = "situacao"
        colunaED3.Nivel = 0
        colunaED3.Ordenavel = True
        colunaED3.ReadOnly = True
        colunaED3.Somatorio = False
        colunaED3.Tabela_Dominio = ""
        colunaED3.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        colunaED3.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        colunaED3.Visible = True
        colunaED3.Width = 100
        colunaED4.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED4.ColunaFinal = -1
        colunaED4.ColunaInicial = -1
        colunaED4.ColunaPai = ""
        colunaED4.DataPropertyName = "cnhSamdValidade"
        colunaED4.HeaderText = "Data Validade"
        colunaED4.Historico_PRCombos = ""
        colunaED4.Mascara = ""
        colunaED4.Mostrar_Codigo_Dominio = False
        colunaED4.Name = "cnhSamdValidade"
        colunaED4.Nivel = 0
        colunaED4.Ordenavel = True
        colunaED4.ReadOnly = True
        colunaED4.Somatorio = False
        colunaED4.Tabela_Dominio = ""
        colunaED4.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        colunaED4.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        colunaED4.Visible = True
        colunaED4.Width = 100
        colunaED5.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        colunaED5.ColunaFinal = -1
        colunaED5.ColunaInicial = -1
        colunaED5.ColunaPai = ""
        colunaED5.DataPropertyName = "nroRequerimento"
        colunaED5.HeaderText = "Requerimento"
        colunaED5.Historico_PRCombos = ""
        colunaED5.Mascara = ""
        colunaED5.Mostrar_Codigo_Dominio = False
        colunaED5.Name = "nroRequerimento"
        colunaED5.Nivel = 0
        colunaED5.Ordenavel = True
        colunaED5.ReadOnly = True
        colunaED5.Somatorio = False
        colunaED5.Tabela_Dominio = ""
        colunaED5.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        colunaED5.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        colunaED5.Visible = True
        colunaED5.Width = 100
        Me.dgCNHsCofre.Colunas.AddRange(New JalsaRia.ColunaED() {colunaED1, colunaED2, colunaED3, colunaED4, colunaED5})
        Me.dgCNHsCofre.ContadorPlural = "itens listados"
        Me.dgCNHsCofre.ContadorSingular = "item listado"
        Me.dgCNHsCofre.Controls.Add(Me.tbcPesquisa)
        Me.dgCNHsCofre.Dialogo = False
        Me.dgCNHsCofre.GridLines = False
        Me.dgCNHsCofre.InfoStatus = ""
        Me.dgCNHsCofre.LaguraBotoesLaterais = CType(100, JalsaRia.enLarguraBotoesLaterais)
        Me.dgCNHsCofre.LinhaColunaBaseZERO = True
        Me.dgCNHsCofre.ListaDragImage = Nothing
        Me.dgCNHsCofre.Location = New System.Drawing.Point(0, 0)
        Me.dgCNHsCofre.MultiSelect = True
        Me.dgCNHsCofre.Name = "dgCNHsCofre"
        Me.dgCNHsCofre.SelecaoDesabilitada = False
        Me.dgCNHsCofre.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.dgCNHsCofre.PermitirExclusaoLinhasPeloUsuario = False
        Me.dgCNHsCofre.PermitirInclusaoLinhasPeloUsuario = False
        Me.dgCNHsCofre.Size = New System.Drawing.Size(747, 536)
        Me.dgCNHsCofre.BarraStatus = True
        Me.dgCNHsCofre.TabIndex = 0
        Me.dgCNHsCofre.TotalizacaoAtiva = False
        '
        'tbcPesquisa
        '
        Me.tbcPesquisa.Controls.Add(Me.tabGeral)
        Me.tbcPesquisa.Controls.Add(Me.tabCNH)
        Me.tbcPesquisa.Location = New System.Drawing.Point(12, 12)
        Me.tbcPesquisa.Name = "tbcPesquisa"
        Me.tbcPesquisa.SelectedIndex = 0
        Me.tbcPesquisa.Size = New System.Drawing.Size(618, 113)
        Me.tbcPesquisa.TabIndex = 1169
        '
        'tabGeral
        '
        Me.tabGeral.Controls.Add(Me.txtSetor)
        Me.tabGeral.Controls.Add(Me.txtCliente)
        Me.tabGeral.Controls.Add(Me.grpSituacao)
        Me.tabGeral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeral.Name = "tabGeral"
        Me.tabGeral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeral.Size = New System.Drawing.Size(610, 87)
        Me.tabGeral.TabIndex = 0
        Me.tabGeral.Text = "Geral"
        Me.tabGeral.UseVisualStyleBackColor = True
        '
        'txtSetor
        '
        Me.txtSetor.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSetor.TabelaAceitos = ""
        Me.txtSetor.TabelaNaoAceitos = ""
        Me.txtSetor.LabelText = "Setor:"
        Me.txtSetor.LeftControl = 60
        Me.txtSetor.Location = New System.Drawing.Point(6, 44)
        Me.txtSetor.Mask = ""
        Me.txtSetor.MaxLength = 0
        Me.txtSetor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSetor.Multiline = False
        Me.txtSetor.Name = "txtSetor"
        Me.txtSetor.NoBorderReadOnly = False
        Me.txtSetor.ReadOnly = False
        Me.txtSetor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSetor.Size = New System.Drawing.Size(197, 20)
        Me.txtSetor.SomenteMaiusculas = True
        Me.txtSetor.UsarAceitosNaoAceitos = False
        Me.txtSetor.TabIndex = 52
        Me.txtSetor.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'txtCliente
        '
        Me.txtCliente.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.TabelaAceitos = ""
        Me.txtCliente.TabelaNaoAceitos = ""
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 60
        Me.txtCliente.Location = New System.Drawing.Point(6, 18)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 0
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.ReadOnly = False
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.Size = New System.Drawing.Size(197, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.UsarAceitosNaoAceitos = False
        Me.txtCliente.TabIndex = 51
        Me.txtCliente.Tipo = JalsaRia.prTextBase.enTipo.Alfanumerico
        '
        'grpSituacao
        '
        Me.grpSituacao.Controls.Add(Me.chkDanificada)
        Me.grpSituacao.Controls.Add(Me.chk2Via)
        Me.grpSituacao.Controls.Add(Me.chkVencida)
        Me.grpSituacao.Location = New System.Drawing.Point(266, 6)
        Me.grpSituacao.Name = "grpSituacao"
        Me.grpSituacao.Size = New System.Drawing.Size(179, 74)
        Me.grpSituacao.TabIndex = 50
        Me.grpSituacao.TabStop = False
        Me.grpSituacao.Text = "Situação"
        '
        'chkDanificada
        '
        Me.chkDanificada.AutoSize = True
        Me.chkDanificada.Location = New System.Drawing.Point(19, 57)
        Me.chkDanificada.Name = "chkDanificada"
        Me.chkDanificada.Size = New System.Drawing.Size(103, 17)
        Me.chkDanificada.TabIndex = 2
        Me.chkDanificada.Text = "CNH Danificada"
        Me.chkDanificada.UseVisualStyleBackColor = True
        '
        'chk2Via
        '
        Me.chk2Via.AutoSize = True
        Me.chk2Via.Location = New System.Drawing.Point(19, 37)
        Me.chk2Via.Name = "chk2Via"
        Me.chk2Via.Size = New System.Drawing.Size(115, 17)
        Me.chk2Via.TabIndex = 1
        Me.chk2Via.Text = "Com 2ª Via Emitida"
        Me.chk2Via.UseVisualStyleBackColor = True
        '
        'chkVencida
        '
        Me.chkVencida.AutoSize = True
        Me.chkVencida.Location = New System.Drawing.Point(19, 17)
        Me.chkVencida.Name = "chkVencida"
        Me.chkVencida.Size = New System.Drawing.Size(91, 17)
        Me.chkVencida.TabIndex = 0
        Me.chkVencida.Text = "CNH Vencida"
        Me.chkVencida.UseVisualStyleBackColor = True
        '
        'tabCNH
        '
        Me.tabCNH.Controls.Add(Me.prNroCNH)
        Me.tabCNH.Controls.Add(Me.prNroForm)
        Me.tabCNH.Location = New System.Drawing.Point(4, 22)
        Me.tabCNH.Name = "tabCNH"
        Me.tabCNH.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCNH.Size = New System.Drawing.Size(633, 87)
        Me.tabCNH.TabIndex = 1
        Me.tabCNH.Text = "CNH"
        Me.tabCNH.UseVisualStyleBackColor = True
        '
        'prNroCNH
        '
        Me.prNroCNH.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroCNH.TabelaAceitos = ""
        Me.prNroCNH.TabelaNaoAceitos = ""
        Me.prNroCNH.LabelText = "Nro CNH:"
        Me.prNroCNH.LeftControl = 90
        Me.prNroCNH.Location = New System.Drawing.Point(6, 44)
        Me.prNroCNH.Mask = ""
        Me.prNroCNH.MaxLength = 0
        Me.prNroCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroCNH.Multiline = False
        Me.prNroCNH.Name = "prNroCNH"
        Me.prNroCNH.NoBorderReadOnly = False
        Me.prNroCNH.ReadOnly = False
        Me.prNroCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroCNH.Size = New System.Drawing.Size(213, 20)
        Me.prNroCNH.SomenteMaiusculas = True
        Me.prNroCNH.UsarAceitosNaoAceitos = False
        Me.prNroCNH.TabIndex = 1
        Me.prNroCNH.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'prNroForm
        '
        Me.prNroForm.Borda = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNroForm.TabelaAceitos = ""
        Me.prNroForm.TabelaNaoAceitos = ""
        Me.prNroForm.LabelText = "Nro Formulário:"
        Me.prNroForm.LeftControl = 90
        Me.prNroForm.Location = New System.Drawing.Point(6, 18)
        Me.prNroForm.Mask = ""
        Me.prNroForm.MaxLength = 0
        Me.prNroForm.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNroForm.Multiline = False
        Me.prNroForm.Name = "prNroForm"
        Me.prNroForm.NoBorderReadOnly = False
        Me.prNroForm.ReadOnly = False
        Me.prNroForm.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNroForm.Size = New System.Drawing.Size(213, 20)
        Me.prNroForm.SomenteMaiusculas = True
        Me.prNroForm.UsarAceitosNaoAceitos = False
        Me.prNroForm.TabIndex = 0
        Me.prNroForm.Tipo = JalsaRia.prTextBase.enTipo.Numerico
        '
        'frmCNHCofreLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 535)
        Me.Controls.Add(Me.dgCNHsCofre)
        Me.MinimumSize = New System.Drawing.Size(633, 340)
        Me.Name = "frmCNHCofreLista"
        Me.Text = "Consulta de CNHs do cofre"
        Me.dgCNHsCofre.ResumeLayout(False)
        Me.dgCNHsCofre.PerformLayout()
        Me.tbcPesquisa.ResumeLayout(False)
        Me.tabGeral.ResumeLayout(False)
        Me.grpSituacao.ResumeLayout(False)
        Me.grpSituacao.PerformLayout()
        Me.tabCNH.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgCNHsCofre As JalsaRia.prLista
    Friend WithEvents tbcPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents tabGeral As System.Windows.Forms.TabPage
    Friend WithEvents tabCNH As System.Windows.Forms.TabPage
    Friend WithEvents txtSetor As JalsaRia.prTextBox
    Friend WithEvents txtCliente As JalsaRia.prTextBox
    Friend WithEvents grpSituacao As System.Windows.Forms.GroupBox
    Friend WithEvents chkDanificada As System.Windows.Forms.CheckBox
    Friend WithEvents chk2Via As System.Windows.Forms.CheckBox
    Friend WithEvents chkVencida As System.Windows.Forms.CheckBox
    Friend WithEvents prNroForm As JalsaRia.prTextBox
    Friend WithEvents prNroCNH As JalsaRia.prTextBox
End Class
