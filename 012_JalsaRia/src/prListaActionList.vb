' Supplies the smart-tag panel for prLista in the Windows Forms designer. GetSortedActionItems
' lists four actions under one "Propriedades" header, each naming a public method of this class
' that the designer invokes by that name. The three editing actions set the global
' gTipoEdicaoPrList and hand a clone to frmEdita_prList. They write results back through property
' descriptors only when Altera returns True. Every action ends by refreshing the panel, so labels
' such as the dock text follow the new state.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Friend Class prListaActionList
    Inherits DesignerActionList
    Private objPrLista As JalsaRia.prLista
    Private designerActionSvc As DesignerActionUIService

    Public Sub New(ByVal component As IComponent)
        MyBase.New(component)
        ' The component must be a prLista; otherwise DirectCast throws here.
        Me.objPrLista = DirectCast(component, JalsaRia.prLista)
        Me.designerActionSvc = _
            CType(GetService(GetType(DesignerActionUIService)), _
            DesignerActionUIService)
    End Sub

    Public Sub OnDock()
        ' Toggles the dock: Fill becomes None, and any other dock, such as Left or Top, becomes
        ' Fill.
        If (Me.objPrLista.Dock = DockStyle.Fill) Then
            ' Setting through the property descriptor instead of the property itself lets the
            ' designer see the change, for undo and for code serialization.
            Me.GetPropertyByName("Dock").SetValue(Me.objPrLista, DockStyle.None)
        Else
            Me.GetPropertyByName("Dock").SetValue(Me.objPrLista, DockStyle.Fill)
        End If
        Me.designerActionSvc.Refresh(Me.objPrLista)
    End Sub

    Public Sub OnColunasModificadas()
        ' Global edit mode that tells the shared form what is being edited; each editing action
        ' sets its own value before opening it.
        gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas
        ' A clone is edited, so when Altera returns False the control's columns stay untouched.
        Dim col As ListaColunaED = Me.objPrLista.Colunas.Clone()
        Dim frmEdita As New frmEdita_prList()

        If (frmEdita.Altera(col)) Then
            Me.GetPropertyByName("Colunas").SetValue(Me.objPrLista, col)
        End If
        Me.designerActionSvc.Refresh(Me.objPrLista)
    End Sub

    Public Sub OnMenuPersonalizadoModificado()
        Dim frmEdita As frmEdita_prList
        gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Personalizado
        Dim col As CItemMenuLista = Me.objPrLista.ColecaoMenusPersonalizados.Clone()
        frmEdita = New frmEdita_prList()

        If (frmEdita.Altera(col)) Then
            Me.GetPropertyByName("ColecaoMenusPersonalizados").SetValue(Me.objPrLista, col)
        End If
        Me.designerActionSvc.Refresh(Me.objPrLista)
    End Sub

    Public Sub OnMenuPadraoModificado()
        Dim frmEdita As frmEdita_prList

        gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Padrao
        Dim col As CItemMenuLista = Me.objPrLista.ColecaoMenusPadrao.Clone()
        frmEdita = New frmEdita_prList()

        If (frmEdita.Altera(col)) Then
            ' Copies each standard item's settings into prLista's flat per-button properties. The
            ' four items are looked up by the keys btnNovo, btnDetalhes, btnEditar and btnExcluir.
            Me.GetPropertyByName("BotaoNovoVisible").SetValue(Me.objPrLista, col("btnNovo").Visible)
            Me.GetPropertyByName("BotaoDetalhesVisible").SetValue(Me.objPrLista, col("btnDetalhes").Visible)
            Me.GetPropertyByName("BotaoEditarVisible").SetValue(Me.objPrLista, col("btnEditar").Visible)
            Me.GetPropertyByName("BotaoExcluirVisible").SetValue(Me.objPrLista, col("btnExcluir").Visible)

            Me.GetPropertyByName("BotaoNovoGerarBotao").SetValue(Me.objPrLista, col("btnNovo").GerarBotao)
            Me.GetPropertyByName("BotaoDetalhesGerarBotao").SetValue(Me.objPrLista, col("btnDetalhes").GerarBotao)
            Me.GetPropertyByName("BotaoEditarGerarBotao").SetValue(Me.objPrLista, col("btnEditar").GerarBotao)
            Me.GetPropertyByName("BotaoExcluirGerarBotao").SetValue(Me.objPrLista, col("btnExcluir").GerarBotao)

            Me.GetPropertyByName("BotaoNovoTitulo").SetValue(Me.objPrLista, col("btnNovo").Titulo)
            Me.GetPropertyByName("BotaoDetalhesTitulo").SetValue(Me.objPrLista, col("btnDetalhes").Titulo)
            Me.GetPropertyByName("BotaoEditarTitulo").SetValue(Me.objPrLista, col("btnEditar").Titulo)
            Me.GetPropertyByName("BotaoExcluirTitulo").SetValue(Me.objPrLista, col("btnExcluir").Titulo)
            ' TituloBotao falls back to Titulo when it is empty, so a button without its own title
            ' gets the menu title written into it.
            Me.GetPropertyByName("BotaoNovoTituloBotao").SetValue(Me.objPrLista, col("btnNovo").TituloBotao)
            Me.GetPropertyByName("BotaoDetalhesTituloBotao").SetValue(Me.objPrLista, col("btnDetalhes").TituloBotao)
            Me.GetPropertyByName("BotaoEditarTituloBotao").SetValue(Me.objPrLista, col("btnEditar").TituloBotao)
            Me.GetPropertyByName("BotaoExcluirTituloBotao").SetValue(Me.objPrLista, col("btnExcluir").TituloBotao)

            Me.GetPropertyByName("BotaoNovoAlturaBotao").SetValue(Me.objPrLista, col("btnNovo").AlturaBotao)
            Me.GetPropertyByName("BotaoDetalhesAlturaBotao").SetValue(Me.objPrLista, col("btnDetalhes").AlturaBotao)
            Me.GetPropertyByName("BotaoEditarAlturaBotao").SetValue(Me.objPrLista, col("btnEditar").AlturaBotao)
            Me.GetPropertyByName("BotaoExcluirAlturaBotao").SetValue(Me.objPrLista, col("btnExcluir").AlturaBotao)

            Me.GetPropertyByName("BotaoNovoToolTip").SetValue(Me.objPrLista, col("btnNovo").ToolTip)
            Me.GetPropertyByName("BotaoDetalhesToolTip").SetValue(Me.objPrLista, col("btnDetalhes").ToolTip)
            Me.GetPropertyByName("BotaoEditarToolTip").SetValue(Me.objPrLista, col("btnEditar").ToolTip)
            Me.GetPropertyByName("BotaoExcluirToolTip").SetValue(Me.objPrLista, col("btnExcluir").ToolTip)

        End If
        Me.designerActionSvc.Refresh(Me.objPrLista)
    End Sub

    Private Function GetPropertyByName(ByVal propName As String) As PropertyDescriptor
        Dim prop As PropertyDescriptor
        prop = TypeDescriptor.GetProperties(Me.objPrLista)(propName)
        If prop Is Nothing Then
            ' Throws with the missing name as the parameter name, so a renamed prLista property
            ' surfaces only when its action is clicked.
            Throw New ArgumentException("Propriedade não encontrada.", propName)
        Else
            Return prop
        End If
    End Function

    ''' <summary>
    ''' Called by the designer whenever the panel is built or refreshed. Each item's method name
    ''' must match a public Sub of this class exactly.
    ''' </summary>
    Public Overrides Function GetSortedActionItems() As DesignerActionItemCollection
        Dim items As New DesignerActionItemCollection()
        Dim dockText As String

        ' The label follows the current dock, which is why OnDock refreshes the panel.
        If (Me.objPrLista.Dock = DockStyle.Fill) Then
            dockText = "Undock in parent container."
        Else
            dockText = "Dock in parent container."
        End If

        items.Add(New DesignerActionHeaderItem("Propriedades"))

        items.Add(New DesignerActionMethodItem(Me, _
            "OnMenuPadraoModificado", "Editar Menus Padrão...", _
            "Propriedades", "Modificar os menus padrão da lista."))


        items.Add(New DesignerActionMethodItem(Me, _
            "OnMenuPersonalizadoModificado", "Editar Menus Personalizados...", _
            "Propriedades", "Modificar os menus personalizados da lista."))

        items.Add(New DesignerActionMethodItem(Me, _
            "OnColunasModificadas", "Editar Colunas...", _
            "Propriedades", "Modificar as colunas da lista."))

        items.Add(New DesignerActionMethodItem(Me, _
            "OnDock", dockText, "Propriedades", _
            "Docks or undocks the prLista in the parent container."))
        Return items

    End Function
End Class
