' Builds a list's right-click menu from three item collections (standard items above the
' separator, custom items, standard items below it), copies each item's state onto its menu entry
' and optional side button, and lends the entries to the main window's Actions menu while the
' list's form is the active MDI child. Changes reported by the collections either rebuild the
' whole strip (mbMudouMenu set, then RefreshMenu) or only copy properties (RefreshListaMenu). A
' ToolStripItem has one owner, so the Actions handlers move the entries out of menuContexto when
' the Actions menu opens and back when it closes. Activated, Deactivate, the main window's
' MdiChildActivate and Application.Idle all go through AcertaMenuAcoes, which keeps those handlers
' attached for a list only while its form is in front. The parameterless constructor with
' InicializaVB6/AdicionaMenuVB6 runs a mode where items come from a late-bound object's
' RetornaItensMenu and clicks are passed back to it.
Imports System.Windows.Forms

Public Class CTrataMenu
    Public Event HabilitaItensMenuLista()
    Public Event ItemMenuClicado(ByVal sToolName As String)
    Public Event NovoBotao(ByRef oItemMenu As CItemMenu)
    ''' <summary>
    ''' Raised after a full rebuild and after AdicionaMenuItem, once the entries and their buttons
    ''' are in place.
    ''' </summary>
    Public Event RefreshBotoesLaterais()
    ''' <summary>
    ''' Raised by RefreshMenu with the name of each top-level entry, just before the strip is
    ''' cleared.
    ''' </summary>
    Public Event RemoveBotao(ByRef sToolName As String)
    ''' <summary>
    ''' Raised with an entry's name before its children are shown, from ItemMenu_DropDownOpened and
    ''' SetaSubMenuBotao.
    ''' </summary>
    Public Event AntesAbrirSubMenu(ByVal sToolName As String)

    ''' <summary>Lista proprietária (pai).</summary>
    Private moPrLista As prLista
    ''' <summary>
    ''' Set only when the form's MDI parent is a frmMDIpadrao; while it is Nothing the Actions
    ''' handlers are never attached.
    ''' </summary>
    Private moFormMDI As frmMDIpadrao
    ''' <summary>
    ''' Late bound: RetornaItensMenu and ItemMenuClicado are called on it, and only when mbListaVB6
    ''' is set.
    ''' </summary>
    Private moFrmMenusVB6 As Object
    Private WithEvents moFormLista As Form
    ''' <summary>
    ''' The usual owner of every top-level entry; the Actions menu and SetaSubMenuBotao take items
    ''' from it and must hand them back.
    ''' </summary>
    Private WithEvents menuContexto As New ContextMenuStrip

    ''' <summary>Lista de itens de menu padrão (no menu contexto, acima do separador).</summary>
    Private WithEvents moItemMenuListaPadrao1 As New CItemMenuLista

    ''' <summary>Lista de itens de menu padrão (no menu contexto, abaixo do separador).</summary>
    Private WithEvents moItemMenuListaPadrao2 As New CItemMenuLista

    ''' <summary>Lista de itens de menu personalizados.</summary>
    Private WithEvents moItemMenuListaPersonalizados As New CItemMenuLista
    ''' <summary>
    ''' Its AtualizaLista event runs RefreshMenu.
    ''' </summary>
    Private WithEvents m_itemMenu As CItemMenu ''Mapeamento do CItemMenu

    ''' <summary>
    ''' Lets HabilitaItensMenuLista be raised once per instance, on the form's first activation.
    ''' </summary>
    Private m_primeiroActivate As Boolean = False
    ''' <summary>
    ''' True while DropDownOpening/DropDownClosed are attached to mnuAcoes; it keeps both attaching
    ''' and detaching to at most once.
    ''' </summary>
    Private mbAddHandlerMenuAcoes As Boolean = False
    ''' <summary>
    ''' While True, RefreshMenu rebuilds the strip and RefreshListaMenu skips copying item
    ''' properties; RefreshMenu sets it back to False at its end.
    ''' </summary>
    Private mbMudouMenu As Boolean = False
    ''' <summary>
    ''' True for the parameterless constructor: custom list Add_/Clear_ then cause no rebuild, and
    ''' clicks go to moFrmMenusVB6.
    ''' </summary>
    Private mbListaVB6 As Boolean
    ''' <summary>
    ''' Shared by every instance: True from a list form's activation until its deactivation, and in
    ''' the mbListaVB6 mode the Actions handlers do nothing while it is True.
    ''' </summary>
    Protected Shared MenuVBNet As Boolean = False
    ''' <summary>
    ''' Shared, so the body of InicializaVB6 runs only for the first call in the process.
    ''' </summary>
    Protected Shared MenuVB6jaCriado As Boolean = False
    ''' <summary>The form whose lists hold the shared Actions menu now.</summary>
    Private Shared moFormMenuAcoes As Form

    ''' <summary>
    ''' MenuVBNet is set before AcertaMenuAcoes so the mbListaVB6 handlers already see a list form
    ''' in front.
    ''' </summary>
    Private Sub moFormLista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles moFormLista.Activated
        Try
            MenuVBNet = True
            AcertaMenuAcoes()
            If Not m_primeiroActivate Then
                RaiseEvent HabilitaItensMenuLista()
                m_primeiroActivate = True
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' AcertaMenuAcoes runs while MenuVBNet is still True; the flag is cleared only afterwards.
    ''' </summary>
    Private Sub moFormLista_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles moFormLista.Deactivate
        Try
            AcertaMenuAcoes()
            MenuVBNet = False
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moFormLista_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles moFormLista.FormClosed
        Try
            ' Under Mono a maximized MDI child that closes raises no Deactivate, so the Actions
            ' menu is detached here too; where Deactivate detaches it, the second call does nothing.
            RemoveHandlerMenuAcoes()
            ' RemoveHandler on a delegate that is not attached does nothing, so this is harmless
            ' when InicializarMenus never attached it.
            If moFormMDI IsNot Nothing Then RemoveHandler CType(moFormMDI, Form).MdiChildActivate, AddressOf moFormMDI_MdiChildActivate
            RemoveHandler Application.Idle, AddressOf Application_Idle
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moFormMDI_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Under Mono the main window's MdiChildActivate is raised where the children's Activated
            ' and Deactivate are not (a maximized child closed, a child opened from the Actions
            ' menu). The menu is set again after the closed form's FormClosed has run.
            AcertaMenuAcoes()
            ' The first call handles the child that is in front now; the queued call runs on the
            ' UI thread once the current message has been handled.
            moFormMDI.BeginInvoke(New MethodInvoker(AddressOf AcertaMenuAcoes))
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Application_Idle(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Under Mono a close or a switch may raise none of the events above, or only some, so
            ' the menu is also set when the program goes idle.
            If moFormLista Is Nothing OrElse moFormLista.IsDisposed Then
                ' Application.Idle is a static event and would keep this instance alive and
                ' called, so the handler removes itself once the form is gone.
                RemoveHandler Application.Idle, AddressOf Application_Idle
            Else
                AcertaMenuAcoes()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the Actions menu from the main window's child in front: the lists of that child hold
    ''' it, enabled, and a list whose form is not in front gives it back.
    ''' </summary>
    Private Sub AcertaMenuAcoes()
        ' Without the form or a frmMDIpadrao main window there is no Actions menu to manage.
        If moFormLista Is Nothing Or moFormMDI Is Nothing Then Exit Sub
        ' Every list on the front child attaches; a list on any other form detaches only if it had
        ' attached.
        If moFormMDI.ActiveMdiChild Is moFormLista Then
            AdicionaHandlerMenuAcoes()
        ElseIf mbAddHandlerMenuAcoes Then
            RemoveHandlerMenuAcoes()
        End If
    End Sub

    ''' <summary>
    ''' In the normal mode each new custom item rebuilds the strip; in the mbListaVB6 mode
    ''' MontaItensMenuVB6 fills the list and rebuilds once at its end.
    ''' </summary>
    Private Sub moItemMenuListaPersonalizados_Add_(ByVal oObjED As CItemMenu) Handles moItemMenuListaPersonalizados.Add_
        Try
            If Not mbListaVB6 Then
                mbMudouMenu = True
                RefreshMenu()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moItemMenuListaPersonalizados_Clear_() Handles moItemMenuListaPersonalizados.Clear_
        Try
            If Not mbListaVB6 Then
                mbMudouMenu = True
                RefreshMenu()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moItemMenuListaPadrao1_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPadrao1.ObjetoModificado
        Try

            ' These properties change which entries, separators or side buttons exist, so they
            ' need a rebuild; any other property only needs copying onto the existing entries.
            Select Case e.Propriedade
                Case "BeginGroup", "Nome", "TemPermissao", "Visible", "GerarBotao", "AlturaBotao"
                    mbMudouMenu = True
                    RefreshMenu()
                Case Else
                    RefreshListaMenu(moItemMenuListaPadrao1)
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moItemMenuListaPadrao2_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPadrao2.ObjetoModificado
        Try

            Select Case e.Propriedade
                Case "BeginGroup", "Nome", "TemPermissao", "Visible", "GerarBotao", "AlturaBotao"
                    mbMudouMenu = True
                    RefreshMenu()
                Case Else
                    RefreshListaMenu(moItemMenuListaPadrao2)
            End Select

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moItemMenuListaPersonalizados_ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs) Handles moItemMenuListaPersonalizados.ObjetoModificado
        Try

            Select Case e.Propriedade
                ' A change of Nome on a custom item triggers a rebuild. Nome sets the base Name,
                ' which reports the change as "Name".
                Case "BeginGroup", "Name", "TemPermissao", "Visible", "GerarBotao", "AlturaBotao"
                    mbMudouMenu = True
                    RefreshMenu()
                Case Else
                    RefreshListaMenu(moItemMenuListaPersonalizados)
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>Construtor de classe.</summary>
    Public Sub New(ByRef oPrLista As prLista)
        Try
            ' moPrLista must be set before AdicionaBotoesPadrao, which reads captions from it and
            ' ends with a full RefreshMenu.
            mbListaVB6 = False
            moPrLista = oPrLista
            mbMudouMenu = True
            AdicionaBotoesPadrao()
        Catch ex As Exception
            ' Exceptions are re-thrown with the same message and the original as InnerException, a
            ' pattern used throughout the class.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Construtor de classe.</summary>
    Public Sub New()
        ' No standard items are created and moPrLista stays Nothing, so ContaItensLista returns 0
        ' in this mode.
        mbListaVB6 = True
    End Sub

    Public Sub InicializaVB6(ByRef oFrmMenu As Object)
        ' Only the first call in the process stores the menu object; later instances get it
        ' through AdicionaMenuVB6.
        If MenuVB6jaCriado Then
            Exit Sub
        Else
            MenuVB6jaCriado = True
        End If
        moFrmMenusVB6 = oFrmMenu
        mbListaVB6 = True
    End Sub


    Public Sub AdicionaMenuVB6(ByRef oMdi As Object, ByRef oFrmMenusVB6 As Object)
        Try

            ' When the handlers are already attached the method returns before the Enabled line as
            ' well.
            If mbAddHandlerMenuAcoes Then
                Exit Sub
            Else
                ' CType throws when oMdi is not a frmMDIpadrao, and the error is re-thrown
                ' wrapped.
                moFormMDI = CType(oMdi, frmMDIpadrao)
                moFrmMenusVB6 = oFrmMenusVB6
                AdicionaHandlerMenuAcoes()
            End If
            moFormMDI.mnuAcoes.Enabled = True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub RemoveMenuVB6()
        Try
            ' moFormMDI must have been set by AdicionaMenuVB6 or InicializarMenus before this is
            ' called.
            moFormMDI.mnuAcoes.Enabled = False
            RemoveHandlerMenuAcoes()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole menu from the late-bound object's Tools each time the Actions menu opens
    ''' in the mbListaVB6 mode.
    ''' </summary>
    Private Sub MontaItensMenuVB6()
        Dim oItemMenu As CItemMenu
        Dim c As Integer
        Dim oMenuVB6

        If moFrmMenusVB6 Is Nothing Then
            Exit Sub
        End If
        ' Late-bound call; the result must expose a Tools collection whose items have Name,
        ' Caption, TooltipText, Visible, Enabled and BeginGroup.
        oMenuVB6 = moFrmMenusVB6.RetornaItensMenu

        menuContexto.Items.Clear()
        ' The standard lists are emptied too, so the menu shows only the external tools, all as
        ' custom items.
        moItemMenuListaPadrao1.Clear()
        moItemMenuListaPadrao2.Clear()
        moItemMenuListaPersonalizados.Clear()

        For c = 0 To oMenuVB6.Tools.Count - 1
            oItemMenu = New CItemMenu
            oItemMenu.Nome = oMenuVB6.Tools(c).Name
            oItemMenu.Titulo = oMenuVB6.Tools(c).Caption
            oItemMenu.ToolTip = oMenuVB6.Tools(c).TooltipText
            oItemMenu.Visible = oMenuVB6.Tools(c).Visible
            oItemMenu.Enabled = oMenuVB6.Tools(c).Enabled
            oItemMenu.BeginGroup = oMenuVB6.Tools(c).BeginGroup
            ' No side buttons are made for the external tools.
            oItemMenu.GerarBotao = False
            moItemMenuListaPersonalizados.Add(oItemMenu)

        Next

        ' A single rebuild once every tool is in the list; the Add_ handler skips rebuilding in
        ' this mode.
        mbMudouMenu = True
        RefreshMenu()

    End Sub

    Friend Sub InicializarMenus()
        Try
            ' In the designer there is no live form, so nothing is wired.
            If CFunGen.DesignMode Then Exit Sub
            moFormLista = moPrLista.ParentForm
            moFormMDI = Nothing
            ' Only a child of a frmMDIpadrao main window takes part in the Actions menu; any other
            ' form just gets the grid's context menu.
            If moFormLista.MdiParent IsNot Nothing Then
                Dim oMDIpadrao As Object = moFormLista.MdiParent
                If TypeOf oMDIpadrao Is frmMDIpadrao Then
                    moFormMDI = CType(oMDIpadrao, frmMDIpadrao)
                    AddHandler CType(moFormMDI, Form).MdiChildActivate, AddressOf moFormMDI_MdiChildActivate
                    AddHandler Application.Idle, AddressOf Application_Idle
                End If
            End If
            ' The grid shows menuContexto on right-click.
            moPrLista.dgvLista.ContextMenuStrip = menuContexto
            ' Called even without a main window; AdicionaHandlerMenuAcoes then attaches nothing.
            AdicionaHandlerMenuAcoes()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Friend Sub Finalizar()
        Try
            If CFunGen.DesignMode Then Exit Sub
            ' Entries lent to the Actions menu are moved back before the handlers go.
            RemoveHandlerMenuAcoes()
            ' Setting a WithEvents field to Nothing detaches its Handles handlers, and
            ' Application_Idle removes itself on the next idle.
            moFormLista = Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Friend Property ColecaoMenusPersonalizados() As CItemMenuLista
        Get
            Try
                ' Each read of the getter also sets the global editing mode to custom menus.
                gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Personalizado
                Return moItemMenuListaPersonalizados
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As CItemMenuLista)
            Try
                ' The existing collection object is kept and refilled, so its WithEvents handlers
                ' stay attached; in the normal mode the clear and each add can rebuild the strip.
                moItemMenuListaPersonalizados.Clear()
                For Each oItemMenu As CItemMenu In value
                    moItemMenuListaPersonalizados.Add(oItemMenu)
                Next
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Friend ReadOnly Property ColecaoMenusPadraoSuperior() As CItemMenuLista
        Get
            Return moItemMenuListaPadrao1
        End Get
    End Property

    Friend ReadOnly Property ColecaoMenusPadraoInferior() As CItemMenuLista
        Get
            Return moItemMenuListaPadrao2
        End Get
    End Property

    Private Sub AtualizaLista() Handles m_itemMenu.AtualizaLista
        Try
            ' Runs with whatever mbMudouMenu holds; when it is False only item properties are
            ' copied.
            Me.RefreshMenu()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub AtualizaMenuMDI(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim a As Integer
        Try
            ' In the mbListaVB6 mode the dropdown is first emptied and the items rebuilt from the
            ' external object, then moved below like the normal entries.
            If mbListaVB6 Then
                If MenuVBNet Then
                    Exit Sub
                End If
                ' Called with mnuAcoes as sender; sender is late bound in this method.
                Call VoltaMenuMDI(sender, e)
                Call MontaItensMenuVB6()
            End If
            If TypeOf (sender) Is ToolStripMenuItem Then
                For a = 0 To menuContexto.Items.Count - 1
                    ' Inserting an item into another ToolStrip collection removes it from its
                    ' current owner (under Mono, Add does not), so index 0 always holds the next
                    ' item. The loop count is read once, before the first move. Every context
                    ' menu item ends up under the Actions menu.
                    sender.DropDownItems.Insert(sender.DropDownItems.Count, menuContexto.Items.Item(0))
                Next
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub VoltaMenuMDI(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim a As Integer

        Try
            ' In the mbListaVB6 mode the items are rebuilt on every opening, so closing only
            ' empties the dropdown.
            If mbListaVB6 Then
                If MenuVBNet Then
                    Exit Sub
                End If
                CType(sender, ToolStripMenuItem).DropDownItems.Clear()
                Exit Sub
            End If
            If TypeOf (sender) Is ToolStripMenuItem Then
                ' The count is read once and index 0 taken each pass because Insert removes the
                ' item from the dropdown; for A, B, C the passes move A, B, C, so menuContexto
                ' ends with A, B, C in their old order.
                For a = 0 To CInt(sender.DropDownItems.Count - 1)
                    menuContexto.Items.Insert(menuContexto.Items.Count, sender.DropDownItems(0))
                Next
                ' The layout makes the context menu each item's strip again: a clicked item
                ' closes its strip after raising Click, and under Mono it needs one then.
                menuContexto.PerformLayout()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub AdicionaHandlerMenuAcoes()
        Try
            ' The handlers are attached at most once, and only when the list sits inside a
            ' frmMDIpadrao. Each call gives the menu to the list's form and enables it.
            If Not mbAddHandlerMenuAcoes Then
                If moFormMDI IsNot Nothing Then
                    AddHandler moFormMDI.mnuAcoes.DropDownOpening, AddressOf AtualizaMenuMDI
                    AddHandler moFormMDI.mnuAcoes.DropDownClosed, AddressOf VoltaMenuMDI
                    mbAddHandlerMenuAcoes = True
                End If
            End If
            If mbAddHandlerMenuAcoes Then
                ' Shared record of which form's lists hold the menu; RemoveHandlerMenuAcoes reads
                ' it before greying the menu.
                moFormMenuAcoes = moFormLista
                moFormMDI.mnuAcoes.Enabled = True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub RemoveHandlerMenuAcoes()
        Try
            If mbAddHandlerMenuAcoes Then
                ' In the normal mode a list whose form reference is gone skips the move-back and
                ' only clears the flag.
                If moFormLista IsNot Nothing OrElse mbListaVB6 Then
                    If moFormMDI IsNot Nothing Then
                        ' The lent entries are moved back while the handlers are still attached,
                        ' so they return to this list's own context menu.
                        VoltaMenuMDI(moFormMDI.mnuAcoes, Nothing)
                        RemoveHandler moFormMDI.mnuAcoes.DropDownOpening, AddressOf AtualizaMenuMDI
                        RemoveHandler moFormMDI.mnuAcoes.DropDownClosed, AddressOf VoltaMenuMDI
                        ' The menu is greyed only while this list's form holds it: another
                        ' form's lists may hold it by now.
                        If moFormMenuAcoes Is moFormLista Then moFormMDI.mnuAcoes.Enabled = False
                    End If
                End If
                ' Cleared even when there was no main window, so a later AdicionaHandlerMenuAcoes
                ' can attach again.
                mbAddHandlerMenuAcoes = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Redefine o título do botão do item pai para '[título anterior] >>'.</summary>
    Private Sub AjustaTituloBotaoComSubMenu(ByVal oItemMenu As CItemMenu)
        ' Only child items act; for a parent button showing "Imprimir...", the first child gives
        ' "Imprimir >>" and later children see ">>" already at the end and leave it.
        Try
            If oItemMenu.ItemMenuPai <> "" Then
                If ItemMenu(oItemMenu.ItemMenuPai).oBotao IsNot Nothing Then
                    If ItemMenu(oItemMenu.ItemMenuPai).oBotao.Text.Substring(ItemMenu(oItemMenu.ItemMenuPai).oBotao.Text.Length - 2) <> ">>" Then
                        ItemMenu(oItemMenu.ItemMenuPai).oBotao.Text = Replace(ItemMenu(oItemMenu.ItemMenuPai).oBotao.Text, "...", "") & " >>"
                    End If
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Retorna um ToolStripMenuItem a partir de um CItemMenu.</summary>
    Private Function NovoItemMenu(ByVal oItemMenu As CItemMenu) As ToolStripMenuItem
        Dim oMenuItem As ToolStripMenuItem
        Try
            oMenuItem = New ToolStripMenuItem
            ' The entry's Name is the item's Nome, which menuContexto.Items.Item(key) and
            ' IndexOfKey rely on later.
            oMenuItem.Name = oItemMenu.Nome
            oMenuItem.Visible = oItemMenu.Visible
            oMenuItem.Enabled = oItemMenu.Enabled
            oMenuItem.Text = oItemMenu.Titulo
            oMenuItem.ToolTipText = oItemMenu.ToolTip
            ' This second assignment wins: Visible True with TemPermissao False leaves the entry
            ' hidden.
            oMenuItem.Visible = oItemMenu.Visible And oItemMenu.TemPermissao
            oMenuItem.Image = oItemMenu.Icone
            ' AdicionaMenu removes this Click handler from an entry once it gets children, and
            ' RemoverMenuHandler removes it on rebuild.
            AddHandler oMenuItem.Click, AddressOf ItemMenuClick
            ' The item keeps its entry so RefreshListaMenu and child items can reach it.
            oItemMenu.oControle = oMenuItem
            Return oMenuItem
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>Adiciona os botões padrão.</summary>
    Private Sub AdicionaBotoesPadrao()
        ' Five items go to the upper list and twelve to the lower list; only the first four take
        ' captions and button settings from prLista.
        Dim oItemMenu As CItemMenu
        Try
            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnNovo"
            oItemMenu.Titulo = moPrLista.BotaoNovoTitulo
            oItemMenu.TituloBotao = moPrLista.BotaoNovoTituloBotao
            oItemMenu.ToolTip = moPrLista.BotaoNovoToolTip
            oItemMenu.Visible = moPrLista.BotaoNovoVisible
            oItemMenu.Enabled = True
            oItemMenu.GerarBotao = moPrLista.BotaoNovoGerarBotao
            oItemMenu.AlturaBotao = moPrLista.BotaoNovoAlturaBotao
            ' The standard lists only report ObjetoModificado here, so these adds do not rebuild;
            ' one RefreshMenu runs at the end.
            moItemMenuListaPadrao1.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnDetalhes"
            oItemMenu.Titulo = moPrLista.BotaoDetalhesTitulo
            oItemMenu.TituloBotao = moPrLista.BotaoDetalhesTituloBotao
            oItemMenu.ToolTip = moPrLista.BotaoDetalhesToolTip
            oItemMenu.Visible = moPrLista.BotaoDetalhesVisible
            oItemMenu.Enabled = True
            oItemMenu.GerarBotao = moPrLista.BotaoDetalhesGerarBotao
            oItemMenu.AlturaBotao = moPrLista.BotaoDetalhesAlturaBotao
            moItemMenuListaPadrao1.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnEditar"
            oItemMenu.Titulo = moPrLista.BotaoEditarTitulo
            oItemMenu.TituloBotao = moPrLista.BotaoEditarTituloBotao
            oItemMenu.ToolTip = moPrLista.BotaoEditarToolTip
            oItemMenu.Visible = moPrLista.BotaoEditarVisible
            oItemMenu.Enabled = True
            oItemMenu.GerarBotao = moPrLista.BotaoEditarGerarBotao
            oItemMenu.AlturaBotao = moPrLista.BotaoEditarAlturaBotao
            moItemMenuListaPadrao1.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnExcluir"
            oItemMenu.Titulo = moPrLista.BotaoExcluirTitulo
            oItemMenu.TituloBotao = moPrLista.BotaoExcluirTituloBotao
            oItemMenu.ToolTip = moPrLista.BotaoExcluirToolTip
            oItemMenu.Visible = moPrLista.BotaoExcluirVisible
            oItemMenu.Enabled = True
            oItemMenu.GerarBotao = moPrLista.BotaoExcluirGerarBotao
            oItemMenu.AlturaBotao = moPrLista.BotaoExcluirAlturaBotao
            moItemMenuListaPadrao1.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnPRLInativar"
            oItemMenu.Titulo = "Inativar..."
            oItemMenu.ToolTip = "Inativar"
            ' Starts hidden and disabled; changing Visible later counts as a structural change and
            ' rebuilds the menu.
            oItemMenu.Visible = False
            oItemMenu.Enabled = False
            oItemMenu.GerarBotao = True
            moItemMenuListaPadrao1.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = False
            oItemMenu.Nome = "btnAjustarColunas"
            oItemMenu.Titulo = "Ajustar Colunas"
            oItemMenu.ToolTip = "Ajustar Colunas"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnCopiarExcel"
            oItemMenu.Titulo = "Copiar para Excel"
            oItemMenu.ToolTip = "Copiar para Excel"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnCopiar"
            oItemMenu.Titulo = "Copiar"
            oItemMenu.ToolTip = "Copiar"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = True
            oItemMenu.Nome = "btnPRLHistorico"
            oItemMenu.Titulo = "Histórico..."
            oItemMenu.ToolTip = "Historico de atualizações"
            oItemMenu.Visible = False
            oItemMenu.Enabled = False
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = True
            oItemMenu.Nome = "btnPRLArvore"
            oItemMenu.Titulo = "Árvore"
            oItemMenu.ToolTip = "Visualizar lista em forma de árvore"
            oItemMenu.Visible = False
            oItemMenu.Enabled = False
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnPRLListaDetalhada"
            oItemMenu.Titulo = "Lista Detalhada"
            oItemMenu.ToolTip = "Visualizar lista em forma de colunas detalhadas"
            oItemMenu.Visible = False
            oItemMenu.Enabled = False
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = True
            oItemMenu.Nome = "btnPRLAtualizar"
            oItemMenu.Titulo = "Atualizar"
            oItemMenu.ToolTip = "Atualizar a lista"
            oItemMenu.Visible = False
            oItemMenu.Enabled = False
            moItemMenuListaPadrao2.Add(oItemMenu)

            ' Visible but disabled; NomeEquivalente maps the button name btnMaisRodape to this
            ' entry.
            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = True
            oItemMenu.Nome = "btnRodape"
            oItemMenu.Titulo = "Mais"
            oItemMenu.ToolTip = "Mais"
            oItemMenu.Visible = True
            oItemMenu.Enabled = False
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.BeginGroup = True
            ' NomeEquivalente maps btnImprimirRodape to this entry.
            oItemMenu.Nome = "btnImprimir"
            oItemMenu.Titulo = "Imprimir"
            oItemMenu.ToolTip = "Imprimir"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnProcurar"
            oItemMenu.Titulo = "Procurar na lista..."
            oItemMenu.ToolTip = "Procurar na lista"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnSelecionarParteLinha"
            oItemMenu.Titulo = "Selecionar parte da linha"
            oItemMenu.ToolTip = "Selecionar parte da linha"
            oItemMenu.Visible = True
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)


            oItemMenu = New CItemMenu
            oItemMenu.Nome = "btnTotalizacao"
            oItemMenu.Titulo = "Desativar Totalização"
            oItemMenu.ToolTip = "Totalização"
            oItemMenu.Visible = False
            oItemMenu.Enabled = True
            moItemMenuListaPadrao2.Add(oItemMenu)

            ' mbMudouMenu is set so RefreshMenu builds the strip instead of only copying
            ' properties.
            mbMudouMenu = True
            RefreshMenu()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub ItemMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' sender is late bound: any object with a Name works.
            If mbListaVB6 Then
                With moFrmMenusVB6
                    .ItemMenuClicado(sender.name)
                End With
            Else
                ' Footer button names are mapped to their entry names first; every other name
                ' passes through unchanged.
                RaiseEvent ItemMenuClicado(NomeEquivalente(sender.name))
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    Friend Sub AdicionaMenu(ByVal oItemMenu As CItemMenu, Optional ByVal iIndex As Integer = -1)
        Try
            ' The ToolStripMenuItem is made and linked to the item before placement.
            Dim oMenuItem As ToolStripMenuItem = NovoItemMenu(oItemMenu)
            Dim bGerarB As Boolean
            ' Every entry gets this handler; ItemMenu_DropDownOpened ignores entries that have no
            ' children.
            AddHandler oMenuItem.DropDownOpened, AddressOf ItemMenu_DropDownOpened
            If oItemMenu.ItemMenuPai = "" Then
                If iIndex > -1 Then
                    If oItemMenu.BeginGroup Then
                        ' With an index, the separator takes iIndex and the entry the next slot:
                        ' iIndex 3 with BeginGroup puts the separator at 3 and the entry at 4.
                        menuContexto.Items.Insert(iIndex, CType(New ToolStripSeparator, ToolStripItem))
                        iIndex = iIndex + 1
                    End If
                    menuContexto.Items.Insert(iIndex, oMenuItem)
                Else
                    If oItemMenu.BeginGroup Then
                        menuContexto.Items.Add(CType(New ToolStripSeparator, ToolStripItem))
                    End If
                    menuContexto.Items.Add(CType(oMenuItem, ToolStripItem))
                End If
                bGerarB = oItemMenu.GerarBotao
                ' Outside the designer a side button also needs the list's
                ' PrefForcarBotoesLaterais preference.
                If Not CFunGen.DesignMode Then bGerarB = bGerarB AndAlso moPrLista.PrefForcarBotoesLaterais
                If bGerarB Then moPrLista.NovoBotao(oItemMenu)
            Else
                If oItemMenu.BeginGroup Then
                    ' A child is appended under its parent's entry, so the parent must already
                    ' have been added and have its oControle set.
                    ItemMenu(oItemMenu.ItemMenuPai).oControle.DropDownItems.Add(CType(New ToolStripSeparator, ToolStripItem))
                End If
                ItemMenu(oItemMenu.ItemMenuPai).oControle.DropDownItems.Add(CType(oMenuItem, ToolStripItem))
                ' A parent with children no longer reports a click of its own; its children do.
                RemoveHandler ItemMenu(oItemMenu.ItemMenuPai).oControle.Click, AddressOf ItemMenuClick
                AjustaTituloBotaoComSubMenu(oItemMenu)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Friend Sub AdicionaMenuItem(ByVal oItemMenu As CItemMenu)
        Try
            ' In the normal mode the Add_ handler rebuilds the strip before the side buttons are
            ' refreshed.
            moItemMenuListaPersonalizados.Add(oItemMenu)
            RaiseEvent RefreshBotoesLaterais()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Friend Sub AdicionaMenuItem(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean, Optional ByVal alturaBotao As Integer = 0, Optional ByVal objPermissao As CPermissao = Nothing)
        Try
            Dim oItemMenu As New CItemMenu
            oItemMenu.Nome = nome
            oItemMenu.Titulo = titulo
            oItemMenu.GerarBotao = geraBotao
            oItemMenu.SetaPermissao(objPermissao)
            ' Zero or a negative height leaves AlturaBotao at the CItemMenu default.
            If alturaBotao > 0 Then
                oItemMenu.AlturaBotao = alturaBotao
            End If
            AdicionaMenuItem(oItemMenu)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Friend Function NomeEquivalente(ByVal sToolName As String) As String
        Try

            ' Se for um botao, o nome que ele retorna é o nome do sub menu, para evitar problemas ao 
            ' ter itens com sub menus iguais ao nome, no botao ele tem o nome imprimir apenas 
            NomeEquivalente = sToolName

            ' For example "btnMaisRodape" becomes "btnRodape"; any other name is returned as
            ' given.
            If NomeEquivalente = "btnImprimirRodape" Then
                NomeEquivalente = "btnImprimir"
            End If

            If NomeEquivalente = "btnMaisRodape" Then
                NomeEquivalente = "btnRodape"
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Friend Function SetaSubMenuBotao(ByRef menuBotao As ContextMenuStrip, ByVal sender As Object, ByVal x As Integer, ByVal y As Integer) As String
        Dim b As Integer
        Dim sName As String
        Try
            ' Returns "" when no top-level entry has the mapped name or the entry has no children;
            ' then nothing is moved or shown.
            SetaSubMenuBotao = ""

            sName = NomeEquivalente(sender.name)
            If menuContexto.Items.Item(sName) Is Nothing Then Exit Function

            If CType(menuContexto.Items.Item(sName), ToolStripMenuItem).DropDownItems.Count > 0 Then
                For b = 0 To CType(menuContexto.Items.Item(sName), ToolStripMenuItem).DropDownItems.Count - 1
                    ' This moves the submenu items, not copies of them, into the button's
                    ' menu (Insert takes each out of the entry's submenu). Until
                    ' ResetaSubMenuBotao moves them back, the context menu entry has no children.
                    menuBotao.Items.Insert(menuBotao.Items.Count, CType(menuContexto.Items.Item(sName), ToolStripMenuItem).DropDownItems.Item(0))
                Next
                ' Raised after the children are in menuBotao and before it is shown.
                RaiseEvent AntesAbrirSubMenu(sName)
                ' sender must be a Control; x and y are relative to it.
                menuBotao.Show(CType(sender, Control), New System.Drawing.Point(x, y))

                ' The result is the sender's own name, not the mapped one; a non-empty result
                ' means the children sit in menuBotao until moved back.
                SetaSubMenuBotao = sender.name
                Exit Function
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Friend Sub ResetaSubMenuBotao(ByRef menuBotao As ContextMenuStrip, ByVal sNomeMenu As String)
        Dim a As Integer
        Try

            ' The count is read once; with three items, the three passes move them back in their
            ' original order.
            For a = 0 To menuBotao.Items.Count - 1
                ' The items go back under the context menu entry named sNomeMenu. Index 0 is
                ' read each pass because each Insert takes the item out of menuBotao.
                With CType(menuContexto.Items.Item(sNomeMenu), ToolStripMenuItem).DropDownItems
                    .Insert(.Count, menuBotao.Items.Item(0))
                End With
            Next
            ' The layout makes the entry's submenu each item's strip again, as in VoltaMenuMDI.
            CType(menuContexto.Items.Item(sNomeMenu), ToolStripMenuItem).DropDown.PerformLayout()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Retorna um itemMenu a partir de seu nome.</summary>
    ''' <param name="key">Nome do itemMenu.</param>
    ''' <returns>CItemMenu encontrado.</returns>
    Friend Function ItemMenu(ByVal key As String) As CItemMenu
        Try
            ' Search order is upper, lower, then custom, and the first match wins; Nothing when no
            ' list has the name.
            If moItemMenuListaPadrao1.IndexOf(key) > -1 Then
                Return moItemMenuListaPadrao1(key)
            ElseIf moItemMenuListaPadrao2.IndexOf(key) > -1 Then
                Return moItemMenuListaPadrao2(key)
            ElseIf moItemMenuListaPersonalizados.IndexOf(key) > -1 Then
                Return moItemMenuListaPersonalizados(key)
            End If
            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Friend Sub RefreshListaMenuInferior()
        Try
            ' Refreshes only the lower list, which holds most entries whose enabled state depends
            ' on the row count.
            RefreshListaMenu(moItemMenuListaPadrao2)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub RemoverMenuHandler(ByVal objMenu As ToolStripMenuItem)

        Try
            ' Depth first through the submenus; separators are skipped as they carry neither
            ' handler.
            For i As Integer = 0 To objMenu.DropDownItems.Count - 1
                If TypeOf (objMenu.DropDownItems.Item(i)) Is ToolStripMenuItem Then
                    RemoverMenuHandler(CType(objMenu.DropDownItems.Item(i), ToolStripMenuItem))
                End If

            Next
            ' Without this a rebuild would leave old entries still wired to ItemMenuClick and
            ' ItemMenu_DropDownOpened.
            RemoveHandler objMenu.Click, AddressOf ItemMenuClick
            RemoveHandler objMenu.DropDownOpened, AddressOf ItemMenu_DropDownOpened

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RefreshMenu()
        Dim oItemMenu As CItemMenu
        Dim c As Integer
        Dim gerouSeparador As Boolean

        Try
            If mbMudouMenu Then

                'Remove os handlers de eventos dos itens de menu existentes e os botões correspondentes,
                'para evitar múltiplos handlers de Click nos itens
                For c = 0 To Me.menuContexto.Items.Count - 1

                    ' Continua apenas com os MenuStrip
                    If (TypeOf menuContexto.Items.Item(c) Is System.Windows.Forms.ToolStripMenuItem) Then
                        RemoverMenuHandler(CType(menuContexto.Items.Item(c), ToolStripMenuItem))

                        ' Only top-level entries report RemoveBotao; child entries have no side
                        ' buttons.
                        RaiseEvent RemoveBotao(CType(menuContexto.Items.Item(c), Windows.Forms.ToolStripItem).Name)
                    End If

                Next


                ' Until AdicionaMenu creates new entries, each item's oControle still points at
                ' its removed entry.
                menuContexto.Items.Clear()
                gerouSeparador = False
                For Each oItemMenu In moItemMenuListaPadrao1
                    AdicionaMenu(oItemMenu, -1)
                    ' True once any upper item is shown; with Novo visible and two custom items
                    ' the strip reads Novo, separator, c1, c2, and with all upper items hidden no
                    ' separator comes first.
                    gerouSeparador = gerouSeparador Or (oItemMenu.Visible And oItemMenu.TemPermissao)
                Next
                For Each oItemMenu In moItemMenuListaPersonalizados
                    If gerouSeparador Then
                        menuContexto.Items.Add(CType(New ToolStripSeparator, ToolStripItem))
                        gerouSeparador = False
                    End If
                    AdicionaMenu(oItemMenu, -1)
                Next
                ' Items.Count includes hidden entries, so the separator is added whenever anything
                ' was added, shown or not.
                If menuContexto.Items.Count > 0 Then
                    menuContexto.Items.Add(CType(New ToolStripSeparator, ToolStripItem))
                End If
                For Each oItemMenu In moItemMenuListaPadrao2
                    AdicionaMenu(oItemMenu, -1)
                Next

                RaiseEvent RefreshBotoesLaterais()

            End If

            ' After a rebuild the flag is still True here, so these calls only set enabled states
            ' and separator visibility; the properties were just copied by NovoItemMenu.
            RefreshListaMenu(moItemMenuListaPadrao1)
            RefreshListaMenu(moItemMenuListaPersonalizados)
            RefreshListaMenu(moItemMenuListaPadrao2)

            mbMudouMenu = False

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Atualiza os itens de menu e os botões laterais conforme as propriedades de cada CItemMenu.</summary>
    ''' <param name="listaItemMenu">Lista de itens de menu a atualizar.</param>
    Private Sub RefreshListaMenu(ByVal listaItemMenu As CItemMenuLista)
        ' Copies each item's state to its button and entry, then sets enabled states and the
        ' separator in front of each top-level entry.
        Dim oItemMenu As CItemMenu
        Dim bGerarB As Boolean
        Dim oBotao As Object

        Try
            For Each oItemMenu In listaItemMenu
                If Not mbMudouMenu Then
                    bGerarB = oItemMenu.GerarBotao
                    ' Buttons are touched under the same rule AdicionaMenu uses to create them.
                    If Not CFunGen.DesignMode Then bGerarB = bGerarB And moPrLista.PrefForcarBotoesLaterais
                    If bGerarB Then
                        oBotao = oItemMenu.oBotao
                        If oBotao IsNot Nothing Then
                            oBotao.Name = oItemMenu.Nome
                            oBotao.Visible = oItemMenu.Visible And oItemMenu.TemPermissao
                            oBotao.Enabled = oItemMenu.Enabled
                            oBotao.Text = oItemMenu.TituloBotao
                            oBotao.Enabled = oItemMenu.Enabled
                        End If
                    End If
                    If oItemMenu.oControle IsNot Nothing Then
                        With oItemMenu.oControle
                            .Text = oItemMenu.Titulo
                            .Visible = oItemMenu.Visible And oItemMenu.TemPermissao
                            .ToolTipText = oItemMenu.ToolTip
                            .Enabled = oItemMenu.Enabled
                            .Image = oItemMenu.Icone
                        End With
                    End If
                    AjustaTituloBotaoComSubMenu(oItemMenu)
                End If
                ' Only top-level entries are found by name; child entries are skipped here.
                If menuContexto.Items.Item(oItemMenu.Nome) IsNot Nothing Then
                    If oItemMenu.Nome.Equals("btnCopiar") Or oItemMenu.Nome.Equals("btnCopiarExcel") Or oItemMenu.Nome.Equals("btnImprimir") Or oItemMenu.Nome.Equals("btnSelecionarParteLinha") Or oItemMenu.Nome.Equals("btnTotalizacao") Or oItemMenu.Nome.Equals("btnProcurar") Then
                        ' These entries also need grid rows: with RowCount 0 they are disabled
                        ' even when the item's Enabled is True.
                        menuContexto.Items.Item(oItemMenu.Nome).Enabled = oItemMenu.Enabled And ContaItensLista() > 0
                        ' Set on each pass for any of these six entries, always from the current
                        ' row count.
                        moPrLista.BotaoImprimirEnable = ContaItensLista() > 0
                    Else
                        menuContexto.Items.Item(oItemMenu.Nome).Enabled = oItemMenu.Enabled
                    End If
                    If oItemMenu.BeginGroup Then
                        ' The entry just before one with BeginGroup is the separator AdicionaMenu
                        ' inserted; an entry at index 7 shows or hides index 6 by Visible alone,
                        ' without TemPermissao.
                        menuContexto.Items.Item(menuContexto.Items.IndexOfKey(oItemMenu.Nome) - 1).Visible = oItemMenu.Visible
                    End If
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>Retorna a quantidade de linhas da lista.</summary>
    Private Function ContaItensLista() As Integer
        ' Returns 0 when there is no prLista, as in the mbListaVB6 mode.
        Try
            ContaItensLista = 0
            If moPrLista Is Nothing Then Exit Function
            ContaItensLista = moPrLista.dgvLista.RowCount
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub ItemMenu_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Entries without children are ignored, so AntesAbrirSubMenu is raised only for real
            ' submenus.
            If CType(sender, ToolStripMenuItem).HasDropDownItems Then
                RaiseEvent AntesAbrirSubMenu(CType(sender, ToolStripMenuItem).Name)
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Friend Function InfoPermissao() As String
        ' Only the upper and custom lists are read; with two items reporting text the result is "
        ' Itens de Menu", then each text on its own line after four spaces, and "" when none
        ' report any.
        Dim sInfoPermissao As String = ""

        For Each oItemMenu As CItemMenu In moItemMenuListaPadrao1
            If oItemMenu.InfoPermissao <> "" Then
                sInfoPermissao = sInfoPermissao & vbCrLf & "    " & oItemMenu.InfoPermissao
            End If
        Next
        For Each oItemMenu As CItemMenu In moItemMenuListaPersonalizados
            If oItemMenu.InfoPermissao <> "" Then
                sInfoPermissao = sInfoPermissao & vbCrLf & "    " & oItemMenu.InfoPermissao
            End If
        Next
        If sInfoPermissao <> "" Then
            sInfoPermissao = "  Itens de Menu" & sInfoPermissao
        End If
        Return sInfoPermissao

    End Function

End Class
