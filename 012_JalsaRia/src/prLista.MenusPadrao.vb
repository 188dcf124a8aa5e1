' Partial class code for the prLista user control that ties its grid's standard menu items, side
' buttons and row check state together. Events from moTrataMenu arrive through handlers that
' recompute which menu items are enabled, pass clicks on to ItemMenuClick, and create or remove
' side buttons. The Botao* properties keep a cached value and copy it to the item keyed "btnNovo",
' "btnDetalhes", "btnEditar" or "btnExcluir" in ColecaoMenusPadraoSuperior, but only when the
' value changes. A row's checked state is kept either in a DataGridViewCheckBoxCell column or in
' the Tag of the row's first cell. The ItemChecked and CheckList overloads choose between the two
' and convert row indexes with AjustaIndex.
Imports System.ComponentModel

Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Resizes the item-count status label to fit its new text and then lays out lblStbInfoStatus
    ''' to fill the space up to lblStbBotoes. For example, text measuring 83.7 pixels gives a width
    ''' of Int(83.7)+6 = 89. With the count label at Left 4, the info label starts at 4+89+2 = 95
    ''' and its width is lblStbBotoes.Left - 2 - 95. Any exception stops the layout at that step and
    ''' is ignored.
    ''' </summary>
    Private Sub lblStbItensNaLista_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStbItensNaLista.TextChanged
        'FUNC 09.05.2007 05:57 PM
        Dim w As Integer
        Try
            w = lblStbItensNaLista.Width
            Dim oGraph As System.Drawing.Graphics
            ' The Graphics object is needed only to measure the string and is disposed right after
            ' the measurement.
            oGraph = Me.CreateGraphics
            ' Int truncates the measured floating-point width, and the 6 extra pixels leave room
            ' beyond the measured text.
            lblStbItensNaLista.Width = Int(oGraph.MeasureString(lblStbItensNaLista.Text, lblStbItensNaLista.Font).Width) + 6
            oGraph.Dispose()
            ' The info label starts 2 pixels to the right of the count label and ends 2 pixels
            ' before lblStbBotoes.
            lblStbInfoStatus.Left = lblStbItensNaLista.Left + lblStbItensNaLista.Width + 2
            lblStbInfoStatus.Width = lblStbBotoes.Left - 2 - lblStbInfoStatus.Left
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Decides which menu items are enabled for the current selection. When the selected row is a
    ''' totalizer row (according to VerificarLinhaTotalizador), every standard top item and every
    ''' custom item is disabled here. Otherwise the decision goes to whoever handles
    ''' HabilitaItensMenuLista. A nested call made while one is already running returns at once, so
    ''' a handler that leads back here cannot recurse.
    ''' </summary>
    Private Sub HabilitarItensMenuEvento()

        Try
            'SE NÃO ESTIVER HABILITANDO OS ITENS DO MENU
            If m_habilitandoItensMenu = True Then
                Exit Sub
            End If

            m_habilitandoItensMenu = True

            ' AndAlso keeps Item(0) from being read when nothing is selected. Only
            ' SelectedRows.Item(0) is checked, so with MultiSelect on, the other selected rows do
            ' not affect the result.
            If dgvLista.SelectedRows.Count > 0 AndAlso VerificarLinhaTotalizador(dgvLista.SelectedRows.Item(0).Index) Then

                For Each menu As CItemMenu In moTrataMenu.ColecaoMenusPadraoSuperior
                    menu.Enabled = False
                Next

                For Each menu As CItemMenu In moTrataMenu.ColecaoMenusPersonalizados
                    menu.Enabled = False
                Next
            Else
                RaiseEvent HabilitaItensMenuLista()
            End If

        Catch ex As Exception
            ' Like the other Catch blocks in this class, this rethrows a new exception with the
            ' same message and keeps the original as the inner exception.
            Throw New Exception(ex.Message, ex)
        Finally
            ' Finally clears the guard even when an exception is rethrown, so one failure does not
            ' block menu enabling from then on.
            m_habilitandoItensMenu = False
        End Try

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        BotaoCancelar()
    End Sub


    ''' <summary>
    ''' bTratado starts as False, and the parent form is closed only if it is still False after
    ''' BotaoCancelarClick has been raised.
    ''' </summary>
    Private Sub BotaoCancelar()
        Dim bTratado As Boolean = False
        RaiseEvent BotaoCancelarClick(bTratado)
        If bTratado Then
            Exit Sub
        End If
        ' When the control is not hosted on a form, ParentForm is Nothing and Cancel does nothing
        ' more after the event.
        If Not Me.ParentForm Is Nothing Then
            Me.ParentForm.Close()
        End If
    End Sub


    ''' <summary>
    ''' Hands out the grid's own ContextMenuStrip, so callers work with the same menu the grid
    ''' shows.
    ''' </summary>
    Public Function ObjMenuContexto() As System.Windows.Forms.ContextMenuStrip
        Return dgvLista.ContextMenuStrip
    End Function

    ''' <summary>
    ''' Gives the rest of the assembly the top standard menu collection that all the Botao*
    ''' properties write into.
    ''' </summary>
    Friend ReadOnly Property ColecaoMenusPadrao() As CItemMenuLista
        Get
            Return moTrataMenu.ColecaoMenusPadraoSuperior
        End Get
    End Property

#Region "Propriedades para manipular o objeto da biblioteca COM"

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never)> Public Property BotaoNovoVisible() As Boolean
        Get
            Return mbBotaoNovoVisible
        End Get

        Set(ByVal value As Boolean)
            ' Every Botao* setter follows this pattern: store the value only if it differs, then
            ' push it to the matching menu item. The getters return the cached field, not the
            ' item's current value, so a change made directly on the item is not seen here, and
            ' setting the same value again does not push it again.
            If mbBotaoNovoVisible <> value Then
                mbBotaoNovoVisible = value
                ' NovoBotao shows a side button only when both Visible and TemPermissao of the
                ' item are True, so this alone does not guarantee the button appears.
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").Visible = mbBotaoNovoVisible
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesVisible() As Boolean
        Get
            Return mbBotaoDetalhesVisible
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoDetalhesVisible <> value Then
                mbBotaoDetalhesVisible = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").Visible = mbBotaoDetalhesVisible
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarVisible() As Boolean
        Get
            Return mbBotaoEditarVisible
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoEditarVisible <> value Then
                mbBotaoEditarVisible = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").Visible = mbBotaoEditarVisible
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirVisible() As Boolean
        Get
            Return mbBotaoExcluirVisible
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoExcluirVisible <> value Then
                mbBotaoExcluirVisible = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").Visible = mbBotaoExcluirVisible
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoNovoGerarBotao() As Boolean
        Get
            Return mbBotaoNovoGerarBotao
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoNovoGerarBotao <> value Then
                mbBotaoNovoGerarBotao = value
                ' GerarBotao is copied to the item only on change, just like Visible, and uses the
                ' same item key.
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").GerarBotao = mbBotaoNovoGerarBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesGerarBotao() As Boolean
        Get
            Return mbBotaoDetalhesGerarBotao
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoDetalhesGerarBotao <> value Then
                mbBotaoDetalhesGerarBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").GerarBotao = mbBotaoDetalhesGerarBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarGerarBotao() As Boolean
        Get
            Return mbBotaoEditarGerarBotao
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoEditarGerarBotao <> value Then
                mbBotaoEditarGerarBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").GerarBotao = mbBotaoEditarGerarBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirGerarBotao() As Boolean
        Get
            Return mbBotaoExcluirGerarBotao
        End Get

        Set(ByVal value As Boolean)
            If mbBotaoExcluirGerarBotao <> value Then
                mbBotaoExcluirGerarBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").GerarBotao = mbBotaoExcluirGerarBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoNovoTitulo() As String
        Get
            Return msBotaoNovoTitulo
        End Get

        Set(ByVal value As String)
            If msBotaoNovoTitulo <> value Then
                msBotaoNovoTitulo = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").Titulo = msBotaoNovoTitulo
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesTitulo() As String
        Get
            Return msBotaoDetalhesTitulo
        End Get

        Set(ByVal value As String)
            If msBotaoDetalhesTitulo <> value Then
                msBotaoDetalhesTitulo = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").Titulo = msBotaoDetalhesTitulo
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarTitulo() As String
        Get
            Return msBotaoEditarTitulo
        End Get

        Set(ByVal value As String)
            If msBotaoEditarTitulo <> value Then
                msBotaoEditarTitulo = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").Titulo = msBotaoEditarTitulo
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirTitulo() As String
        Get
            Return msBotaoExcluirTitulo
        End Get

        Set(ByVal value As String)
            If msBotaoExcluirTitulo <> value Then
                msBotaoExcluirTitulo = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").Titulo = msBotaoExcluirTitulo
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoNovoTituloBotao() As String
        Get
            ' VB string comparison treats Nothing and "" as equal, so until a button title is set
            ' (or after it is cleared), the getter reports the menu title. For example, with
            ' Titulo "Novo" and no TituloBotao, the result is "Novo".
            If msBotaoNovoTituloBotao = "" Then
                Return msBotaoNovoTitulo
            Else
                Return msBotaoNovoTituloBotao
            End If
        End Get

        Set(ByVal value As String)
            ' The setter copies only the stored button title to the item, not the fallback, so the
            ' item can hold an empty TituloBotao while the getter reports the Titulo. Because
            ' Nothing equals "", assigning "" when nothing was set yet pushes nothing.
            If msBotaoNovoTituloBotao <> value Then
                msBotaoNovoTituloBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").TituloBotao = msBotaoNovoTituloBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesTituloBotao() As String
        Get
            If msBotaoDetalhesTituloBotao = "" Then
                Return msBotaoDetalhesTitulo
            Else
                Return msBotaoDetalhesTituloBotao
            End If
        End Get

        Set(ByVal value As String)
            If msBotaoDetalhesTituloBotao <> value Then
                msBotaoDetalhesTituloBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").TituloBotao = msBotaoDetalhesTituloBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarTituloBotao() As String
        Get
            If msBotaoEditarTituloBotao = "" Then
                Return msBotaoEditarTitulo
            Else
                Return msBotaoEditarTituloBotao
            End If
        End Get

        Set(ByVal value As String)
            If msBotaoEditarTituloBotao <> value Then
                msBotaoEditarTituloBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").TituloBotao = msBotaoEditarTituloBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirTituloBotao() As String
        Get
            If msBotaoExcluirTituloBotao = "" Then
                Return msBotaoExcluirTitulo
            Else
                Return msBotaoExcluirTituloBotao
            End If
        End Get

        Set(ByVal value As String)
            If msBotaoExcluirTituloBotao <> value Then
                msBotaoExcluirTituloBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").TituloBotao = msBotaoExcluirTituloBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoNovoAlturaBotao() As Integer
        Get
            Return miBotaoNovoAlturaBotao
        End Get

        Set(ByVal value As Integer)
            ' AlturaBotao on the item is the value NovoBotao reads as the side button's height.
            If miBotaoNovoAlturaBotao <> value Then
                miBotaoNovoAlturaBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").AlturaBotao = miBotaoNovoAlturaBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesAlturaBotao() As Integer
        Get
            Return miBotaoDetalhesAlturaBotao
        End Get

        Set(ByVal value As Integer)
            If miBotaoDetalhesAlturaBotao <> value Then
                miBotaoDetalhesAlturaBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").AlturaBotao = miBotaoDetalhesAlturaBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarAlturaBotao() As Integer
        Get
            Return miBotaoEditarAlturaBotao
        End Get

        Set(ByVal value As Integer)
            If miBotaoEditarAlturaBotao <> value Then
                miBotaoEditarAlturaBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").AlturaBotao = miBotaoEditarAlturaBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirAlturaBotao() As Integer
        Get
            Return miBotaoExcluirAlturaBotao
        End Get

        Set(ByVal value As Integer)
            If miBotaoExcluirAlturaBotao <> value Then
                miBotaoExcluirAlturaBotao = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").AlturaBotao = miBotaoExcluirAlturaBotao
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoNovoToolTip() As String
        Get
            Return msBotaoNovoToolTip
        End Get

        Set(ByVal value As String)
            If msBotaoNovoToolTip <> value Then
                msBotaoNovoToolTip = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnNovo").ToolTip = msBotaoNovoToolTip
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoDetalhesToolTip() As String
        Get
            Return msBotaoDetalhesToolTip
        End Get

        Set(ByVal value As String)
            If msBotaoDetalhesToolTip <> value Then
                msBotaoDetalhesToolTip = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnDetalhes").ToolTip = msBotaoDetalhesToolTip
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoEditarToolTip() As String
        Get
            Return msBotaoEditarToolTip
        End Get

        Set(ByVal value As String)
            If msBotaoEditarToolTip <> value Then
                msBotaoEditarToolTip = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnEditar").ToolTip = msBotaoEditarToolTip
            End If
        End Set

    End Property

    '07/02/2008 - Muda a propriedade para não aparecer no VisualStudio, sem compatibilidade com a versão da biblioteca COM
    <System.ComponentModel.EditorBrowsable(EditorBrowsableState.Never), System.ComponentModel.Browsable(False)> Public Property BotaoExcluirToolTip() As String
        Get
            Return msBotaoExcluirToolTip
        End Get

        Set(ByVal value As String)
            If msBotaoExcluirToolTip <> value Then
                msBotaoExcluirToolTip = value
                moTrataMenu.ColecaoMenusPadraoSuperior("btnExcluir").ToolTip = msBotaoExcluirToolTip
            End If
        End Set

    End Property

#End Region

    ''' <summary>
    ''' Sends the menu handler's enable request through the reentry-guarded
    ''' HabilitarItensMenuEvento.
    ''' </summary>
    Private Sub moTrataMenu_HabilitaItensMenuLista() Handles moTrataMenu.HabilitaItensMenuLista
        HabilitarItensMenuEvento()
    End Sub

    Private Sub moTrataMenu_ItemMenuClicado(ByVal sToolName As String) Handles moTrataMenu.ItemMenuClicado
        ItemMenuClick(sToolName)
    End Sub

    ''' <summary>
    ''' Enabled states are recomputed before AntesAbrirSubMenu is raised, so this control's
    ''' subscribers see the updated states for the submenu about to open.
    ''' </summary>
    Private Sub moTrataMenu_AntesAbrirSubMenu(ByVal sToolName As String) Handles moTrataMenu.AntesAbrirSubMenu
        HabilitarItensMenuEvento()
        RaiseEvent AntesAbrirSubMenu(sToolName)
    End Sub

    ''' <summary>
    ''' Builds a side button for a menu item, in the same right-hand column and with the same width
    ''' as btnFechar, placed at m_posicaoYBotaoLateral. That position then advances by the button
    ''' height plus miMargemPadrao. For example, a position of 40, AlturaBotao 23 and margin 5 puts
    ''' the next button at 68. The item keeps a reference to the button in oBotao.
    ''' </summary>
    Friend Sub NovoBotao(ByRef oItemMenu As CItemMenu)
        Dim oNewBot As Button = New Button()
        ' X is computed from the control's current width; the Top|Right anchor then keeps the same
        ' distance from the right edge when the control is resized.
        oNewBot.Location = New Point(Me.Width - btnFechar.Size.Width - 5, m_posicaoYBotaoLateral)
        oNewBot.Height = oItemMenu.AlturaBotao
        oNewBot.Width = btnFechar.Width
        oNewBot.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ' The button's Name is the item's Nome, which is the key moTrataMenu_RemoveBotao later
        ' uses to find it in Me.Controls.
        oNewBot.Name = oItemMenu.Nome
        oNewBot.Text = oItemMenu.TituloBotao
        oNewBot.Enabled = oItemMenu.Enabled
        ' A hidden button still takes up its slot, because the Y position advances below whatever
        ' the visibility is.
        oNewBot.Visible = oItemMenu.Visible And oItemMenu.TemPermissao

        ' moTrataMenu_RemoveBotao detaches this same handler before it removes the button.
        AddHandler oNewBot.Click, AddressOf BotaoClick

        Me.Controls.Add(oNewBot)
        oItemMenu.oBotao = oNewBot

        m_posicaoYBotaoLateral += oNewBot.Height + miMargemPadrao
    End Sub

    ''' <summary>
    ''' Keeps the database component passed in for the rest of the control to use; the argument is
    ''' ByRef but is only read.
    ''' </summary>
    Public Sub SetTrataBD(ByRef oTrataBD As ObveTra.GDDtrataBD)
        'FUNC 10/13/2005 06:57 PM
        'seta o componente para uso do banco de dados
        Try
            moTrataBD = oTrataBD
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an index into moColunasED, or -1 when no column is of type CheckBox. The ItemChecked
    ''' getter and CheckList use the result without testing for -1, so they need such a column.
    ''' </summary>
    Private Function PrimeiraColunaComCheckBox() As Integer
        Try
            For i As Integer = 0 To moColunasED.Count - 1
                If moColunasED.Item(i).Type = BaseColunaED.enTypeColunm.CheckBox Then
                    Return i
                End If
            Next

            Return -1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' With CheckBoxes on, reads the Tag-based flag through pItemChecado after mapping iLinha with
    ''' AjustaIndex(…, True). Otherwise, if the grid column matching the first CheckBox column of
    ''' moColunasED holds DataGridViewCheckBoxCell cells, reads that cell through the (column, row)
    ''' overload, and iLinha is used there as a grid row index without AjustaIndex. In any other
    ''' case it falls back to the Tag flag.
    ''' </summary>
    Public Property ItemChecked(ByVal iLinha As Integer) As Boolean
        Get
            Try
                Dim iIndexMatriz As Integer

                If CheckBoxes Then
                    Return pItemChecado(AjustaIndex(iLinha, True))
                Else
                    ' The cell type name is compared case-insensitively, so only columns whose
                    ' cell type is named exactly DataGridViewCheckBoxCell take the cell path.
                    If dgvLista.Columns.Item(moColunasED.Item(PrimeiraColunaComCheckBox()).Name).CellType.Name.ToUpper = "DataGridViewCheckBoxCell".ToUpper Then
                        Return ItemChecked(dgvLista.Columns.Item(moColunasED.Item(PrimeiraColunaComCheckBox()).Name).Index, iLinha)
                    Else
                        iIndexMatriz = AjustaIndex(iLinha, True)
                        Return pItemChecado(iIndexMatriz)
                    End If
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get

        Set(ByVal value As Boolean)
            Try
                ' Unlike the getter, the setter tests the cell type, when a CheckBox column exists,
                ' before anything else, whatever CheckBoxes is set to.
                If PrimeiraColunaComCheckBox() >= 0 AndAlso dgvLista.Columns.Item(moColunasED.Item(PrimeiraColunaComCheckBox()).Name).CellType.Name.ToUpper = "DataGridViewCheckBoxCell".ToUpper Then
                    ' Exit Property skips the Tag update and the Refresh below, so
                    ' ItemCheckBoxChanged is not raised when the value is written to a check box
                    ' cell.
                    ItemChecked(dgvLista.Columns.Item(moColunasED.Item(PrimeiraColunaComCheckBox()).Name).Index, iLinha) = value
                    Exit Property
                End If

                Dim iLin As Integer
                iLin = AjustaIndex(iLinha, True)
                ' The pItemChecado setter raises ItemCheckBoxChanged, and Refresh redraws the grid
                ' because changing a Tag does not repaint anything.
                pItemChecado(iLin) = value
                dgvLista.Refresh()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property ItemChecked(ByVal iColuna As Integer, ByVal iLinha As Integer) As Boolean
        Get
            Try
                ' CBool turns a cell holding Nothing into False, so an untouched cell reads as
                ' unchecked.
                Return CBool(dgvLista.Item(iColuna, iLinha).Value)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get

        Set(ByVal value As Boolean)
            Try
                dgvLista.Item(iColuna, iLinha).Value = value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property ItemChecked(ByVal sColuna As String, ByVal iLinha As Integer) As Boolean
        Get
            Try
                Return ItemChecked(dgvLista.Columns.Item(sColuna).Index, iLinha)

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get

        Set(ByVal value As Boolean)
            Try
                Me.ItemChecked(dgvLista.Columns.Item(sColuna).Index, iLinha) = value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Fills sLista with the checked rows of the first CheckBox column as strings, starting at slot
    ''' 1. Slot 0 is always "". For example, checked rows [2, 5] give {"", "2", "5"}, and no checked
    ''' rows give {""}.
    ''' </summary>
    Public Sub CheckList(ByRef sLista() As String)
        'FUNC 01.08.2008 01:01 PM
        Dim sCheckList As List(Of Integer)
        Dim i As Integer

        Try
            i = 0
            ' ReDim without Preserve replaces whatever array the caller passed, so its old
            ' contents are lost.
            ReDim sLista(i)

            sLista(i) = ""

            sCheckList = New List(Of Integer)
            sCheckList.AddRange(CheckList(PrimeiraColunaComCheckBox))

            For i = 1 To sCheckList.Count
                ' Each pass grows the array by one slot with Preserve, copying it every time, and
                ' the Integer is converted to its string form on assignment.
                ReDim Preserve sLista(i)
                sLista(i) = sCheckList.Item(i - 1)
            Next i

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Function CheckList(ByVal sColuna As String) As List(Of Integer)
        'FUNC 01.08.2008 01:01 PM

        Try
            CheckList = New List(Of Integer)
            ' Inside this function, CheckList with an argument calls the Integer overload, while
            ' CheckList on its own is the function's return variable.
            CheckList.AddRange(CheckList(dgvLista.Columns.Item(sColuna).Index))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Scans every grid row in order and collects, for each row whose cell in iColuna equals True,
    ''' AjustaIndex(i, False). That maps a grid row back to the caller-side index, the opposite
    ''' direction from AjustaIndex(…, True) in ItemChecked. A cell holding Nothing compares as False
    ''' and is left out.
    ''' </summary>
    Public Function CheckList(ByVal iColuna As Integer) As List(Of Integer)
        'FUNC 01.08.2008 01:01 PM
        Dim i As Integer

        Try
            CheckList = New List(Of Integer)
            For i = 0 To dgvLista.RowCount - 1
                If dgvLista.Item(iColuna, i).Value = True Then
                    CheckList.Add(AjustaIndex(i, False))
                End If
            Next i

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Lets moTrataMenu ask for the side buttons to be laid out again.
    ''' </summary>
    Private Sub moTrataMenu_RefreshBotoesLaterais() Handles moTrataMenu.RefreshBotoesLaterais
        AtualizaBotoesLaterais()
    End Sub

    ''' <summary>
    ''' Looks the button up by name among this control's direct child controls. The Click handler is
    ''' detached before the button is removed, so the removed button no longer calls BotaoClick;
    ''' nothing happens if no control has that name.
    ''' </summary>
    Private Sub moTrataMenu_RemoveBotao(ByRef sToolName As String) Handles moTrataMenu.RemoveBotao
        Dim oBotao As Button = CType(Me.Controls.Item(sToolName), Button)

        If Not oBotao Is Nothing Then
            RemoveHandler oBotao.Click, AddressOf BotaoClick
            Me.Controls.RemoveByKey(oBotao.Name)
        End If

    End Sub

    ''' <summary>
    ''' Setting a TabControl adds it to this control at the top-left margin, sized from
    ''' BarraCriteriosLargura and BarraCriteriosAltura and anchored to stretch horizontally. The
    ''' criteria buttons are brought in front of it and the side buttons are laid out again.
    ''' miAlturaBtnFechar becomes 26 when a tab is set and miMargemSuperior when Nothing is set.
    ''' </summary>
    Public Property BarraCriteriosSSTab() As System.Windows.Forms.TabControl
        ' FUNC 10.31.2005 03:44 PM
        Get
            Return moTab
        End Get
        Set(ByVal Value As System.Windows.Forms.TabControl)
            '   FUNC 10.31.2005 03:44 PM
            If Value Is Nothing Then
                moTab = Value
                miAlturaBtnFechar = miMargemSuperior
            Else
                'adiciona o item na colecao e manipula as diferencas de posicionamento
                '   FUNC 11.04.2005 03:42 PM
                'adicionado botoes chaveados a area de trabalho
                moTab = Value
                miAlturaBtnFechar = 26

                Me.Controls.Add(moTab)
                moTab.Location = New Point(miMargemPadrao, miMargemPadrao)
                ' For example, a margin of 5, a BarraCriteriosLargura of 600 and a
                ' BarraCriteriosAltura of 120 give a 596 x 122 tab control.
                moTab.Size = New Size(BarraCriteriosLargura - miMargemPadrao + 1, BarraCriteriosAltura + 2)
                moTab.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

                ' The tab is added after these buttons already exist, and BringToFront keeps the
                ' two buttons drawn above it where they overlap.
                btnEscondeCriterios.BringToFront()
                btnLimpar.BringToFront()

                ' Runs last, after the tab is in place and miAlturaBtnFechar has its new value.
                AtualizaBotoesLaterais()
            End If
        End Set
    End Property

    Public Property MultiSelect() As Boolean
        Get
            Return dgvLista.MultiSelect
        End Get
        Set(ByVal Value As Boolean)
            dgvLista.MultiSelect = Value
        End Set
    End Property

    ''' <summary>
    ''' Chooses the Tag-based check mode in the ItemChecked getter. The value is stored and the grid
    ''' repainted even when the value did not change.
    ''' </summary>
    Public Property CheckBoxes() As Boolean
        Get
            Return mbCheckBoxes
        End Get
        Set(ByVal Value As Boolean)
            mbCheckBoxes = Value
            dgvLista.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Per-row checked flag kept in the Tag of cell 0, indexed by grid row (callers pass an index
    ''' already adjusted). A Tag of Nothing reads as False. The setter raises ItemCheckBoxChanged
    ''' with the row mapped back through AjustaIndex(…, False), even when the value did not change.
    ''' </summary>
    Private Property pItemChecado(ByVal iLinha As Integer) As Boolean
        Set(ByVal value As Boolean)
            Me.dgvLista.Rows.Item(iLinha).Cells(0).Tag = value
            RaiseEvent ItemCheckBoxChanged(Me, New LinhaEventArgs(AjustaIndex(iLinha, False)))
        End Set
        Get
            Dim value As Object

            value = dgvLista.Rows.Item(iLinha).Cells(0).Tag
            If value Is Nothing Then
                Return False
            Else
                Return CBool(value)
            End If
        End Get
    End Property

    ''' <summary>
    ''' A header click on a check box column fills the whole column: if any row is unchecked, every
    ''' row is set to True, and only when all rows were already checked are they all cleared. For
    ''' example, [True, False, True] becomes all True with mbMarcar True, and clicking again clears
    ''' them all with mbMarcar False.
    ''' </summary>
    Private Sub dgvLista_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvLista.ColumnHeaderMouseClick
        Dim rows As System.Windows.Forms.DataGridViewRow
        Dim bEhMarcar As Boolean

        If dgvLista.Columns.Item(e.ColumnIndex).CellType.Name = "DataGridViewCheckBoxCell" Then

            ' The moColunasED entry is looked up by the grid column's Name, so the column must
            ' have an entry there. Or evaluates both operands.
            If moColunasED.Item(dgvLista.Columns.Item(e.ColumnIndex).Name).ReadOnly Or mbSelecaoDesabilitada Then
                Exit Sub
            End If

            ' EndEdit commits any pending edit in the current cell first, so a box the user just
            ' clicked counts with its new value.
            dgvLista.EndEdit()

            For Each rows In dgvLista.Rows
                ' CBool of a Nothing cell is False, so empty cells count as unchecked and get
                ' checked.
                If Not CBool(dgvLista.Item(e.ColumnIndex, rows.Index).Value) Then
                    dgvLista.Item(e.ColumnIndex, rows.Index).Value = True
                    bEhMarcar = True
                End If
            Next

            If Not bEhMarcar Then
                For Each rows In dgvLista.Rows
                    dgvLista.Item(e.ColumnIndex, rows.Index).Value = False
                Next
                dgv.Refresh()
            End If

            ' Records whether the last header click checked (True) or cleared (False) the column;
            ' with no rows the clear path runs over nothing and this becomes False.
            mbMarcar = bEhMarcar
        End If
    End Sub

End Class
