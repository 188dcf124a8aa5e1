Imports System.Windows.Forms
Imports PRInfraStr.Controls
Imports PRInfraStr.Controls.Listas

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelecionaCondutorDialog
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
        Dim ColunaED1 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED2 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED3 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED4 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED5 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Dim ColunaED6 As JalsaRia.ColunaED = New JalsaRia.ColunaED
        Me.dtgCondutores = New JalsaRia.prLista
        Me.SuspendLayout()
        '
        'dtgCondutores
        '
        Me.dtgCondutores.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dtgCondutores.AlturaCriterio = 88
        Me.dtgCondutores.TemCriterios = False
        Me.dtgCondutores.BarraCriteriosInfoMsg = ""
        Me.dtgCondutores.BarraCriteriosSSTab = Nothing
        Me.dtgCondutores.BotaoDetalhesAlturaBotao = 23
        Me.dtgCondutores.BotaoDetalhesGerarBotao = True
        Me.dtgCondutores.BotaoDetalhesTitulo = "Detalhes..."
        Me.dtgCondutores.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.dtgCondutores.BotaoDetalhesToolTip = "Detalhes"
        Me.dtgCondutores.BotaoDetalhesVisible = False
        Me.dtgCondutores.BotaoEditarAlturaBotao = 23
        Me.dtgCondutores.BotaoEditarGerarBotao = True
        Me.dtgCondutores.BotaoEditarTitulo = "Editar..."
        Me.dtgCondutores.BotaoEditarTituloBotao = "Editar..."
        Me.dtgCondutores.BotaoEditarToolTip = "Editar"
        Me.dtgCondutores.BotaoEditarVisible = False
        Me.dtgCondutores.BotaoExcluirAlturaBotao = 23
        Me.dtgCondutores.BotaoExcluirGerarBotao = True
        Me.dtgCondutores.BotaoExcluirTitulo = "Excluir"
        Me.dtgCondutores.BotaoExcluirTituloBotao = "Excluir"
        Me.dtgCondutores.BotaoExcluirToolTip = "Excluir"
        Me.dtgCondutores.BotaoExcluirVisible = False
        Me.dtgCondutores.BotaoImprimirEnable = False
        Me.dtgCondutores.BotaoImprimirText = "Imprimir"
        Me.dtgCondutores.BotaoImprimirVisible = False
        Me.dtgCondutores.BotaoLimparVisible = True
        Me.dtgCondutores.BotaoLocalizarDefault = True
        Me.dtgCondutores.BotaoLocalizarEnable = True
        Me.dtgCondutores.BotaoLocalizarText = "Localizar"
        Me.dtgCondutores.BotaoLocalizarVisible = True
        Me.dtgCondutores.BotaoMovBaixo = True
        Me.dtgCondutores.BotaoMovCima = True
        Me.dtgCondutores.BotaoNovoAlturaBotao = 23
        Me.dtgCondutores.BotaoNovoGerarBotao = True
        Me.dtgCondutores.BotaoNovoTitulo = "Novo..."
        Me.dtgCondutores.BotaoNovoTituloBotao = "Novo..."
        Me.dtgCondutores.BotaoNovoToolTip = "Novo"
        Me.dtgCondutores.BotaoNovoVisible = False
        Me.dtgCondutores.BotaoOkEnabled = True
        Me.dtgCondutores.BotaoOkTitulo = "OK"
        Me.dtgCondutores.BotaoRodapeEnable = True
        Me.dtgCondutores.BotaoRodapeText = "Mais"
        Me.dtgCondutores.BotaoRodapeVisible = False
        Me.dtgCondutores.BotoesAlinharAoTopoDoGrid = True
        Me.dtgCondutores.BotoesFecharAjuda = True
        Me.dtgCondutores.BotoesLaterais = False
        Me.dtgCondutores.BotoesMovimentoItens = JalsaRia.enBotoesMovimentoItens.NaoMostrar
        Me.dtgCondutores.CabecalhoMultiLinha = False
        Me.dtgCondutores.CheckBoxes = False
        Me.dtgCondutores.CabecalhoColunasVisivel = True
        ColunaED1.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        ColunaED1.ColunaFinal = -1
        ColunaED1.ColunaInicial = -1
        ColunaED1.ColunaPai = ""
        ColunaED1.DataPropertyName = "CondNome"
        ColunaED1.HeaderText = "Nome"
        ColunaED1.Historico_PRCombos = ""
        ColunaED1.Mascara = ""
        ColunaED1.Mostrar_Codigo_Dominio = False
        ColunaED1.Name = "CondNome"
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
        ColunaED2.DataPropertyName = "CondCPF"
        ColunaED2.HeaderText = "CPF"
        ColunaED2.Historico_PRCombos = ""
        ColunaED2.Mascara = ""
        ColunaED2.Mostrar_Codigo_Dominio = False
        ColunaED2.Name = "CondCPF"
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
        ColunaED3.DataPropertyName = "CnhFormulario"
        ColunaED3.HeaderText = "CNH"
        ColunaED3.Historico_PRCombos = ""
        ColunaED3.Mascara = ""
        ColunaED3.Mostrar_Codigo_Dominio = False
        ColunaED3.Name = "CnhFormulario"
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
        ColunaED4.DataPropertyName = "'CondIdentNro'/'CondIdentOrgao'"
        ColunaED4.HeaderText = "Identidade"
        ColunaED4.Historico_PRCombos = ""
        ColunaED4.Mascara = ""
        ColunaED4.Mostrar_Codigo_Dominio = False
        ColunaED4.Name = "CondIdentNro"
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
        ColunaED5.DataPropertyName = "CondSAMDNasc"
        ColunaED5.HeaderText = "Data de Nascimento"
        ColunaED5.Historico_PRCombos = ""
        ColunaED5.Mascara = ""
        ColunaED5.Mostrar_Codigo_Dominio = False
        ColunaED5.Name = "CondSAMDNasc"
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
        ColunaED6.DataPropertyName = "CondSexo"
        ColunaED6.HeaderText = "Sexo"
        ColunaED6.Historico_PRCombos = ""
        ColunaED6.Mascara = ""
        ColunaED6.Mostrar_Codigo_Dominio = False
        ColunaED6.Name = "CondSexo"
        ColunaED6.Nivel = 0
        ColunaED6.Ordenavel = True
        ColunaED6.ReadOnly = True
        ColunaED6.Somatorio = False
        ColunaED6.Tabela_Dominio = "1=Masculino|2=Feminino"
        ColunaED6.Tag = JalsaRia.BaseColunaED.enTypeTag.Texto
        ColunaED6.Type = JalsaRia.BaseColunaED.enTypeColunm.TextBox
        ColunaED6.Visible = True
        ColunaED6.Width = 100
        Me.dtgCondutores.Colunas.AddRange(New JalsaRia.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6})
        Me.dtgCondutores.ContadorPlural = "itens listados"
        Me.dtgCondutores.ContadorSingular = "item listado"
        Me.dtgCondutores.Dialogo = True
        Me.dtgCondutores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgCondutores.GridLines = False
        Me.dtgCondutores.InfoStatus = ""
        Me.dtgCondutores.LaguraBotoesLaterais = JalsaRia.enLarguraBotoesLaterais.Pequeno
        Me.dtgCondutores.LinhaColunaBaseZERO = True
        Me.dtgCondutores.ListaDragImage = Nothing
        Me.dtgCondutores.Location = New System.Drawing.Point(0, 0)
        Me.dtgCondutores.MultiSelect = False
        Me.dtgCondutores.Name = "dtgCondutores"
        Me.dtgCondutores.SelecaoDesabilitada = False
        Me.dtgCondutores.OrientacaoImpressao = JalsaRia.enOrientacaoImpressao.Automatico
        Me.dtgCondutores.PermitirExclusaoLinhasPeloUsuario = False
        Me.dtgCondutores.PermitirInclusaoLinhasPeloUsuario = False
        Me.dtgCondutores.Size = New System.Drawing.Size(615, 332)
        Me.dtgCondutores.BarraStatus = True
        Me.dtgCondutores.TabIndex = 0
        Me.dtgCondutores.TotalizacaoAtiva = False
        '
        'SelecionaCondutorDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 332)
        Me.Controls.Add(Me.dtgCondutores)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(621, 358)
        Me.Name = "SelecionaCondutorDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Selecionar Condutor"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgCondutores As JalsaRia.prLista
End Class
