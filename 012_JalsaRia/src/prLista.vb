' Designer half of a list user control: it builds a grid docked inside a bordered panel, a column
' of right-hand buttons, a footer strip of status labels with two buttons over it, and a criteria
' label and a show-criteria button that both start hidden. It then declares the state fields that
' hold layout, menu, printing, selection and footer settings. All of these fields start at their
' language defaults (False, 0 or Nothing), except the two collections, which start empty.
Option Strict Off
Option Explicit On

Imports EvraRia
Imports ObveTra
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

<System.ComponentModel.DefaultEvent("MenuClick")> _
<System.ComponentModel.Designer(GetType(prListaDesigner))> _
Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components container
        ' throws.
        Try
            ' The components container exists only after InitializeComponent has run, and it is
            ' released only on an explicit Dispose, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and every control in the Controls
            ' collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblPainelCriterio = New System.Windows.Forms.Label()
        Me.btnLocalizar = New System.Windows.Forms.Button()
        Me.btnAjuda = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.menuBotao = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lblStbBotoes = New System.Windows.Forms.Label()
        Me.lblStbItensNaLista = New System.Windows.Forms.Label()
        Me.lblStbInfoStatus = New System.Windows.Forms.Label()
        Me.btnImprimirRodape = New System.Windows.Forms.Button()
        Me.btnMaisRodape = New System.Windows.Forms.Button()
        Me.btnEscondeCriterios = New System.Windows.Forms.Button()
        Me.btnLimpar = New System.Windows.Forms.Button()
        Me.btnMostraCriterios = New System.Windows.Forms.Button()
        Me.panelGrid = New System.Windows.Forms.Panel()
        Me.dgvLista = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.prBtnMovimBaixo = New JalsaRia.prButton()
        Me.prBtnMovimCima = New JalsaRia.prButton()
        Me.btnFechar = New JalsaRia.prButton()
        Me.panelGrid.SuspendLayout()
        CType(Me.dgvLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPainelCriterio
        '
        Me.lblPainelCriterio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPainelCriterio.AutoSize = True
        Me.lblPainelCriterio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPainelCriterio.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPainelCriterio.Location = New System.Drawing.Point(-3, 0)
        Me.lblPainelCriterio.Name = "lblPainelCriterio"
        Me.lblPainelCriterio.Size = New System.Drawing.Size(126, 15)
        Me.lblPainelCriterio.TabIndex = 15
        Me.lblPainelCriterio.Text = "Painel de Critérios"
        Me.lblPainelCriterio.Visible = False
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLocalizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnLocalizar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLocalizar.FlatAppearance.BorderSize = 2
        Me.btnLocalizar.Location = New System.Drawing.Point(555, 75)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 23)
        Me.btnLocalizar.TabIndex = 12
        Me.btnLocalizar.Text = "Localizar"
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.Location = New System.Drawing.Point(555, 30)
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 11
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(555, 104)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 30
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'menuBotao
        '
        Me.menuBotao.Name = "menuBotao"
        Me.menuBotao.Size = New System.Drawing.Size(61, 4)
        '
        'lblStbBotoes
        '
        Me.lblStbBotoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStbBotoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStbBotoes.Location = New System.Drawing.Point(424, 307)
        Me.lblStbBotoes.Name = "lblStbBotoes"
        Me.lblStbBotoes.Size = New System.Drawing.Size(124, 25)
        Me.lblStbBotoes.TabIndex = 29
        Me.lblStbBotoes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStbItensNaLista
        '
        Me.lblStbItensNaLista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblStbItensNaLista.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStbItensNaLista.Location = New System.Drawing.Point(7, 307)
        Me.lblStbItensNaLista.Name = "lblStbItensNaLista"
        Me.lblStbItensNaLista.Size = New System.Drawing.Size(95, 25)
        Me.lblStbItensNaLista.TabIndex = 25
        Me.lblStbItensNaLista.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStbInfoStatus
        '
        Me.lblStbInfoStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStbInfoStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStbInfoStatus.Location = New System.Drawing.Point(102, 307)
        Me.lblStbInfoStatus.Name = "lblStbInfoStatus"
        Me.lblStbInfoStatus.Size = New System.Drawing.Size(320, 25)
        Me.lblStbInfoStatus.TabIndex = 26
        Me.lblStbInfoStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImprimirRodape
        '
        Me.btnImprimirRodape.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImprimirRodape.Enabled = False
        Me.btnImprimirRodape.Location = New System.Drawing.Point(426, 309)
        Me.btnImprimirRodape.Name = "btnImprimirRodape"
        Me.btnImprimirRodape.Size = New System.Drawing.Size(60, 21)
        Me.btnImprimirRodape.TabIndex = 28
        Me.btnImprimirRodape.Text = "Imprimir"
        Me.btnImprimirRodape.UseVisualStyleBackColor = True
        '
        'btnMaisRodape
        '
        Me.btnMaisRodape.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMaisRodape.Enabled = False
        Me.btnMaisRodape.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnMaisRodape.Location = New System.Drawing.Point(487, 309)
        Me.btnMaisRodape.Name = "btnMaisRodape"
        Me.btnMaisRodape.Size = New System.Drawing.Size(60, 21)
        Me.btnMaisRodape.TabIndex = 27
        Me.btnMaisRodape.Text = "Mais"
        Me.btnMaisRodape.UseVisualStyleBackColor = True
        '
        'btnEscondeCriterios
        '
        Me.btnEscondeCriterios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEscondeCriterios.Image = My.Resources.Resources.EscondeCriterios
        Me.btnEscondeCriterios.Location = New System.Drawing.Point(523, 75)
        Me.btnEscondeCriterios.Name = "btnEscondeCriterios"
        Me.btnEscondeCriterios.Size = New System.Drawing.Size(25, 23)
        Me.btnEscondeCriterios.TabIndex = 0
        Me.btnEscondeCriterios.UseVisualStyleBackColor = True
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.Image = My.Resources.Resources.ApagarCriterios
        Me.btnLimpar.Location = New System.Drawing.Point(492, 75)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(25, 23)
        Me.btnLimpar.TabIndex = 1
        Me.btnLimpar.UseVisualStyleBackColor = True
        '
        'btnMostraCriterios
        '
        Me.btnMostraCriterios.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMostraCriterios.Image = My.Resources.Resources.MostraCriterios
        Me.btnMostraCriterios.Location = New System.Drawing.Point(609, 3)
        Me.btnMostraCriterios.Name = "btnMostraCriterios"
        Me.btnMostraCriterios.Size = New System.Drawing.Size(21, 21)
        Me.btnMostraCriterios.TabIndex = 10
        Me.btnMostraCriterios.UseVisualStyleBackColor = True
        Me.btnMostraCriterios.Visible = False
        '
        'panelGrid
        '
        Me.panelGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelGrid.Controls.Add(Me.dgvLista)
        Me.panelGrid.Location = New System.Drawing.Point(7, 104)
        Me.panelGrid.Name = "panelGrid"
        Me.panelGrid.Size = New System.Drawing.Size(540, 200)
        Me.panelGrid.TabIndex = 37
        '
        'dgvLista
        '
        Me.dgvLista.AllowUserToAddRows = False
        Me.dgvLista.AllowUserToDeleteRows = False
        Me.dgvLista.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvLista.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvLista.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvLista.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvLista.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvLista.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvLista.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLista.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvLista.Location = New System.Drawing.Point(0, 0)
        Me.dgvLista.Name = "dgvLista"
        Me.dgvLista.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvLista.RowHeadersWidth = 22
        Me.dgvLista.RowTemplate.Height = 19
        Me.dgvLista.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLista.Size = New System.Drawing.Size(536, 196)
        Me.dgvLista.StandardTab = True
        Me.dgvLista.TabIndex = 37
        '
        'prBtnMovimBaixo
        '
        Me.prBtnMovimBaixo.Image = My.Resources.Resources.ARW08DN
        Me.prBtnMovimBaixo.Location = New System.Drawing.Point(555, 175)
        Me.prBtnMovimBaixo.Name = "prBtnMovimBaixo"
        Me.prBtnMovimBaixo.Size = New System.Drawing.Size(25, 23)
        Me.prBtnMovimBaixo.TabIndex = 33
        Me.prBtnMovimBaixo.UseVisualStyleBackColor = True
        '
        'prBtnMovimCima
        '
        Me.prBtnMovimCima.Image = My.Resources.Resources.ARW08UP
        Me.prBtnMovimCima.Location = New System.Drawing.Point(555, 146)
        Me.prBtnMovimCima.Name = "prBtnMovimCima"
        Me.prBtnMovimCima.Size = New System.Drawing.Size(25, 23)
        Me.prBtnMovimCima.TabIndex = 32
        Me.prBtnMovimCima.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.Location = New System.Drawing.Point(555, 3)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 31
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'prLista
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.prBtnMovimBaixo)
        Me.Controls.Add(Me.prBtnMovimCima)
        Me.Controls.Add(Me.btnMaisRodape)
        Me.Controls.Add(Me.btnEscondeCriterios)
        Me.Controls.Add(Me.btnImprimirRodape)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.lblStbItensNaLista)
        Me.Controls.Add(Me.lblStbInfoStatus)
        Me.Controls.Add(Me.lblStbBotoes)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.lblPainelCriterio)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.btnMostraCriterios)
        Me.Controls.Add(Me.btnAjuda)
        Me.Controls.Add(Me.panelGrid)
        Me.Controls.Add(Me.btnFechar)
        Me.Name = "prLista"
        Me.Size = New System.Drawing.Size(633, 336)
        Me.panelGrid.ResumeLayout(False)
        CType(Me.dgvLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Starts hidden at (-3,0), anchored left and right so it can stretch across the top.
    ''' </summary>
    Friend WithEvents lblPainelCriterio As System.Windows.Forms.Label
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents btnEscondeCriterios As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts hidden, 21x21 at the top-right corner (609,3), the same spot where btnFechar begins
    ''' at x 555.
    ''' </summary>
    Friend WithEvents btnMostraCriterios As System.Windows.Forms.Button

    ''' <summary>
    ''' btnAjuda and btnCancelar are Private, unlike the other controls, so code outside this class
    ''' cannot reach them.
    ''' </summary>
    Private WithEvents btnAjuda As System.Windows.Forms.Button
    ''' <summary>
    ''' Non-visual component; it is never added to Controls.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents btnLimpar As System.Windows.Forms.Button
    Private WithEvents btnCancelar As System.Windows.Forms.Button
    ''' <summary>
    ''' Registered in the components container, so Dispose releases it; its 61x4 size is that of an
    ''' empty strip.
    ''' </summary>
    Friend WithEvents menuBotao As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Framed label at (424,307), 124x25, lying behind btnImprimirRodape (426,309) and
    ''' btnMaisRodape (487,309); both buttons are 60x21 and fit inside its border.
    ''' </summary>
    Friend WithEvents lblStbBotoes As System.Windows.Forms.Label
    ''' <summary>
    ''' Spans x 7 to 102, where lblStbInfoStatus begins.
    ''' </summary>
    Friend WithEvents lblStbItensNaLista As System.Windows.Forms.Label
    ''' <summary>
    ''' Spans x 102 to 422 and is anchored left and right, so it takes up any change in the
    ''' control's width and leaves lblStbBotoes pinned at the right.
    ''' </summary>
    Friend WithEvents lblStbInfoStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Added to Controls before lblStbBotoes, so it is drawn in front of that label; it starts
    ''' disabled.
    ''' </summary>
    Friend WithEvents btnImprimirRodape As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts disabled, like btnImprimirRodape.
    ''' </summary>
    Friend WithEvents btnMaisRodape As System.Windows.Forms.Button
    ''' <summary>
    ''' Anchored top and right, like the standard buttons beside it.
    ''' </summary>
    Friend WithEvents btnFechar As prButton
    ''' <summary>
    ''' No Anchor is set for the two move buttons, so they keep the default top-left anchor and do
    ''' not follow the right edge on resize, unlike the other side buttons.
    ''' </summary>
    Friend WithEvents prBtnMovimCima As prButton
    Friend WithEvents prBtnMovimBaixo As prButton
    ''' <summary>
    ''' Anchored on all four sides, so it grows with the control; its 540x200 size minus the 2-pixel
    ''' Fixed3D border on each side gives the grid's 536x196.
    ''' </summary>
    Friend WithEvents panelGrid As System.Windows.Forms.Panel
    ''' <summary>
    ''' Docked to fill panelGrid, with full-row selection and no user-added or user-deleted rows;
    ''' StandardTab makes Tab leave the grid instead of moving from cell to cell.
    ''' </summary>
    Friend WithEvents dgvLista As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Registered in components; no Interval or Enabled is set here, so it starts disabled at the
    ''' default 100 ms.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

#Region "Variaveis "

    Private miMargemPadrao As Integer
    Private miMargemSuperior As Integer
    Private miAlturaBtnFechar As Integer
    Private m_temCriterios As Boolean
    Private m_alturaCriterio As Integer
    Private m_posicaoYBotaoLateral As Integer
    Private mbMudandoWidthColuna As Boolean
    Private m_minimo As Boolean
    Private msNomeControle As String ' nome name do controle
    ''' <summary>
    ''' Nothing in InitializeComponent assigns this Graphics, so it is Nothing until set.
    ''' </summary>
    Private myGraphics As System.Drawing.Graphics
    Private mbExecutaEventoSelectChange As Boolean
    Private mbExecutandoClearSelection As Boolean

    'Tratamento BD
    Private moTrataBD As GDDtrataBD

    'Trata menu

    ' lista de TODOS os controles DENTRO da prLista
    Private listaControles As New Dictionary(Of String, String)

#Region "Eventos Timer"

    ' adicionado por causa do recurso DragDrop do grid.
    Private moListaDragImage As Image
    ''' <summary>
    ''' Holds an instance of the drag-drop helper type declared next to moListaDragImage.
    ''' </summary>
    Private moListaDragDropMouseMove As ListaDragDropMouseMove
#End Region

#Region "Variaveis com informações para montar design do grid"

#Region "Barra de Botoes"

    Private mbControlesExternos As Boolean

    'TOOLBAR
    '         |_____________________________________ lblBarraCriterios
    Private mbBarraCriteriosVisivel As Boolean
    Private miAlturaCabecalhoLista As Integer  'altura do cabecalho da lista

    ' menu dinamico
    Private mbAddingMenu As Boolean
    Private mbAddElemento As Boolean
    Private mbAddElementoArray As Boolean

#End Region

#End Region 'Variaveis' com informações para montar design do grid

#Region "Variaveis para habilitar layout de impressao"
    Private mbPreview As Boolean
    Private msBotaoOkTitulo As String
    Private mbBotaoOkEnabled As Boolean

    Private m_linhaColunaBaseZERO As Boolean

    'Relacionado com IM02 ( itens marcados na pagina Principal da lista )
    Private miLinhaTimerSelecao As Integer
#End Region

#Region "Permissões"
    ' Uso geral ( controle de botoes )
    Private mbPrefForcarBotoesLaterais As Boolean
    Private moBtnPerm As CBtnPermissoes
#End Region

#End Region ' Variaveis

#Region "Variaveis para tratar Sub Lista"
    'Após alterar o codigo do prLista para se adequar ao DockStyle.Fill
    'dos panels dos subLists, foram encontrados alguns problemas de layout 
    'no layout desses controles. Abaixo estão criadas algumas variaveis
    'que vão ajudar a resolver esses problemas de layout
    Private moFrameSubLista As Object
    ''' <summary>
    ''' Starts as an empty list rather than Nothing.
    ''' </summary>
    Private mListaAuxItens As New List(Of CItemMenu)
    Private mpMinimumSizeAnt As Point
#End Region

#Region "Variaveis de estado"
    ''' <summary>
    ''' These state flags start False on each new instance.
    ''' </summary>
    Private mbFezLayoutMenu As Boolean
    Private mbFezPaint As Boolean
    Private mbResizing As Boolean
#End Region

#Region "Variaveis para as preferencias footer"
    ''' <summary>
    ''' Starts False, like the other footer preference flags.
    ''' </summary>
    Private m_BotoesLaterais As Boolean             'Parte da preferencia de habilitar ou nao a vizualizacao do footer
    Private m_BotoesAlinharAoTopoDoGrid As Boolean  'Alinha os botoes laterias com o topo do grid e esconde os itens do footer
    ' que podem ser movimentados
    Private m_botoesMovimentoItens As enBotoesMovimentoItens ' Flag be - Omite os botoes de movimento dos itens da coluna
    Private m_GridLines As Boolean
#End Region

#Region "Variavel de Verificação dos itens selecionados."
    'Item para ajuda verificar itens selecionados em lista sem checkbox IM02
    Private mbExecEventoTimerSelecao As Boolean 'Verifica se o evento que verifica pode ser executado
#End Region

#Region "Captura Data Grid (Flag be)"
    ''' <summary>
    ''' Dim at class level is Private.
    ''' </summary>
    Dim mbBotaoLimparVisible As Boolean
#End Region

#Region "Variavel para controle executaEventoMneu = i02"
    Private mbExecutaEventoMenuClick As Boolean
#End Region

#Region "Variavel para visibilidade dos botões Localizar, ? e Cancelar"
    Private mbBotoesFecharAjuda As Boolean

    Private mbBotaoLocalizarVisible As Boolean
    Private mbBotaoRodapeVisible As Boolean
    Private mbBotaoImprimirVisible As Boolean
#End Region

#Region "Variaveis para modo de selecao desabilitado"
    Private mbSelecaoDesabilitada As Boolean ' Para desabilitar a selecao - IM02
#End Region

#Region "Novos controles para resultado da busca"
    Private m_BarraStatus As Boolean       'Barra de status - Se vai habilitar ou nao
    Private msContadorSingular As String   'Texto padrao qdo tem um unico item
    Private msContadorPlural As String     'Texto padrao qdo tem mais de um item
    Private msBarraCriteriosInfoMsg As String     'texto gerado internamente 
    Private msCabecalhoTituloImpressao As String      'Texto para o cabecalho da lista quando for imprimir
#End Region

#Region "Gereciamento dos itens de menu para uso como dialogo"
    'Para as mensagens dos botoes seja Sim, Nao, Cancelar dos botoes OK e Alterar
    'aparece a palavra selecionada da seguinte forma:
    '<ALTERAR> Imprimir <Selecionar> Item Selecionado <Confirmar>
    Private gbDialogo As Boolean

    Private m_habilitandoItensMenu As Boolean

    'Gerenciando os itens de menu
    Private mbBotaoNovoVisible As Boolean
    ''' <summary>
    ''' The Novo, Detalhes, Editar and Excluir fields come in parallel sets of four, one for each
    ''' menu item: visibility, whether to generate a button, menu title, side-button title, footer
    ''' height and tooltip.
    ''' </summary>
    Private mbBotaoDetalhesVisible As Boolean
    Private mbBotaoEditarVisible As Boolean
    Private mbBotaoExcluirVisible As Boolean

    ''' <summary>
    ''' Each flag starts False until set.
    ''' </summary>
    Private mbBotaoNovoGerarBotao As Boolean
    Private mbBotaoDetalhesGerarBotao As Boolean
    Private mbBotaoEditarGerarBotao As Boolean
    Private mbBotaoExcluirGerarBotao As Boolean

    ''' <summary>
    ''' Each title starts Nothing, not an empty string.
    ''' </summary>
    Private msBotaoNovoTitulo As String
    Private msBotaoDetalhesTitulo As String
    Private msBotaoEditarTitulo As String
    Private msBotaoExcluirTitulo As String

    Private msBotaoNovoTituloBotao As String 'Titulo personalizado dem botoes laterais
    Private msBotaoDetalhesTituloBotao As String
    Private msBotaoEditarTituloBotao As String
    Private msBotaoExcluirTituloBotao As String

    ''' <summary>
    ''' Each footer height starts at 0.
    ''' </summary>
    Private miBotaoNovoAlturaBotao As Integer 'Altura no footer
    Private miBotaoDetalhesAlturaBotao As Integer
    Private miBotaoEditarAlturaBotao As Integer
    Private miBotaoExcluirAlturaBotao As Integer

    ''' <summary>
    ''' Each tooltip starts Nothing.
    ''' </summary>
    Private msBotaoNovoToolTip As String 'Divica de ajuda rapida
    Private msBotaoDetalhesToolTip As String
    Private msBotaoEditarToolTip As String
    Private msBotaoExcluirToolTip As String
#End Region

#Region "TabControl da Lista - Tab da lista"
    ''' <summary>
    ''' Nothing until a TabControl is assigned.
    ''' </summary>
    Private moTab As TabControl
#End Region

#Region "CheckBoxes na lista"
    Private mbCheckBoxes As Boolean
#End Region

#Region "Novo botao na lista"
    Private bBotaoLocalizarDefault As Boolean
#End Region

#Region "Seleçao na lista"
    Private mbMarcar As Boolean
#End Region

#Region "Evento 'OnDeleteRow'"
#End Region

#Region "Botao Mais do footer"
    ''' <summary>
    ''' Starts at the zero member of enLarguraBotoesLaterais.
    ''' </summary>
    Private miLaguraBotoesLaterais As enLarguraBotoesLaterais
#End Region

#Region "Orientação de impressão"
    ''' <summary>
    ''' Starts at the zero member of enOrientacaoImpressao.
    ''' </summary>
    Private miOrientacaoImpressao As enOrientacaoImpressao
#End Region

#Region "Totalizações"
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private mbTotalizacaoAtiva As Boolean
#End Region

End Class
