''' <summary>
''' Modal editor for a late-bound collection of columns or menus: Altera copies the collection's
''' items into lstObjetos, shows the form, and on OK clears the collection and refills it from the
''' list in the list's order. The global gTipoEdicaoPrList chooses the mode and every handler reads
''' it, so it must be set before Altera is called and must not change while the dialog is open.
''' Selecting an item puts it in the pgrObjeto property grid, where PropertyValueChanged checks
''' edits and reverts some of them. The add, remove and move buttons change only the list. Only
''' btnOK sets mbOK, and only after ValidaCampos passes, so any other way of closing skips the
''' rebuild.
''' </summary>
Public Class frmEdita_prList
    ''' <summary>
    ''' Read by Altera after ShowDialog returns, to decide whether to rebuild the collection and
    ''' what to return.
    ''' </summary>
    Private mbOK As Boolean = False
    ''' <summary>
    ''' The collection passed to Altera, kept so btnAdd can ask it for a new item through NovoObj.
    ''' </summary>
    Dim moObjs As Object

    ' *** Rotina: Contrutor da classe
    '
    ' *** Objetivo: Inicialização dos elementos 
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ' *** Rotina: Function Altera
    '
    ' *** Objetivo: Abrir o form para edição da prList.
    Public Function Altera(ByVal oObjs As Object) As Boolean
        ' Returns True only when the user confirmed with valid data. Any exception, including one
        ' from the collection's late-bound members, goes to TrataErro and makes the result False.
        Try
            Dim sNomeObjsPai As String = ""
            Dim oObj As Object

            moObjs = oObjs

            ' A Nothing or empty collection still opens the dialog, with an empty list.
            If Not oObjs Is Nothing Then
                If oObjs.Count > 0 Then
                    For Each oObj In oObjs
                        ' ColunaPaiAuxiliar entries are kept out of the list, so the rebuild after
                        ' OK drops them from the collection. A child's ColunaPai is cleared when
                        ' it appears in the names of auxiliary parents read before it. Each name
                        ' is stored between separators and matched as a whole name.
                        If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                            ' nome dos objs pai
                            If sNomeObjsPai.Contains("|" & oObj.ColunaPai & "|") Then oObj.ColunaPai = ""
                            If oObj.Type = BaseColunaED.enTypeColunm.ColunaPaiAuxiliar Then
                                sNomeObjsPai += "|" & oObj.Name & "|"
                            Else
                                lstObjetos.Items.Add(oObj)
                            End If
                        Else
                            ' In menu mode every item is listed as it stands.
                            lstObjetos.Items.Add(oObj)
                        End If
                    Next
                End If
            End If

            ' DisplayMember names the property the list shows for each item: HeaderText for
            ' columns, Nome for menus.
            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    lstObjetos.DisplayMember = "HeaderText"
                    grpObjetos.Text = "Colunas:"
                    grpPropriedades.Text = "Propriedade da coluna selecionada:"

                Case enTipoEdicaoPrList.Menus, enTipoEdicaoPrList.Menus_Padrao
                    lstObjetos.DisplayMember = "Nome"
                    grpObjetos.Text = "Menus:"
                    grpPropriedades.Text = "Propriedade do menu selecionado:"
                    ' Default menus can only have their properties edited: adding, removing and
                    ' reordering are disabled, and PropertyValueChanged limits which properties
                    ' may change.
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Padrao Then
                        btnAdd.Enabled = False
                        btnRemover.Enabled = False
                        btnParaCima.Enabled = False
                        btnParaBaixo.Enabled = False
                    End If

            End Select
            ' Selecting the first item raises SelectedIndexChanged, which loads that item into the
            ' property grid before the form appears.
            If lstObjetos.Items.Count > 0 Then
                lstObjetos.SelectedIndex = 0
            End If

            ' Blocks until a button handler closes the form; mbOK then tells which button was
            ' used.
            Me.ShowDialog()

            If mbOK Then   ' Retorna dados para coleção
                If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                    oObjs.CabecalhoMultiLinha = False  ' Será setada TRUE apenas se for encontrado algum objeto com ColunaPai
                    oObjs.Profundidade = 0
                End If
                ' The collection is emptied and refilled from the list, so its final order is the
                ' list's order and items removed in the dialog are dropped.
                oObjs.Clear()
                For Each oObj In lstObjetos.Items
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                        ' One item with a non-empty ColunaPai is enough to turn
                        ' CabecalhoMultiLinha on, and nothing in the loop turns it back off.
                        If oObj.ColunaPai <> "" Then oObjs.CabecalhoMultiLinha = True
                    End If
                    oObjs.Add(oObj)
                Next
            End If

            Return mbOK

        Catch ex As Exception
            Call TrataErro(ex)
            Return False
        End Try
    End Function

    ' *** Rotina: Sub btnCancelar_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnCancelar_Click
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        ' With mbOK False, Altera returns False and does not rebuild the collection.
        mbOK = False
        Me.Close()
    End Sub

    ' *** Rotina: Sub lstColunas_SelectedIndexChanged
    '
    ' *** Objetivo: Rotina de manipulação do lstColunas_SelectedIndexChanged
    Private Sub lstColunas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstObjetos.SelectedIndexChanged
        Try
            ' SelectedItem is Nothing when no item is selected, for example right after the last
            ' item is removed; the grid then keeps showing the object it had before.
            If lstObjetos.SelectedItem IsNot Nothing Then
                pgrObjeto.SelectedObject = lstObjetos.SelectedItem
                pgrObjeto.Refresh()
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ' *** Rotina: Sub btnAdd_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnAdd_Click
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' NovoObj builds the item, so this form does not need to know the item type; only the
        ' default name depends on the mode.
        Try
            Dim oObjNovo As Object

            oObjNovo = moObjs.NovoObj  ' cada tipo de coleção trata criação de um novo objeto de forma diferente

            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    ' The number starts at the current item count and is raised past any name
                    ' already in the list. With 3 items the new one is "Coluna3" unless that name
                    ' is taken. ValidaCampos does not check for duplicate names.
                    Dim iNum As Integer = lstObjetos.Items.Count
                    Do While NomeEmUso("Coluna" & iNum)
                        iNum += 1
                    Loop
                    oObjNovo.Name = "Coluna" & iNum
                    oObjNovo.HeaderText = "Coluna" & iNum
                    oObjNovo.Type = BaseColunaED.enTypeColunm.TextBox

                Case enTipoEdicaoPrList.Menus, enTipoEdicaoPrList.Menus_Padrao
                    ' Menu names use the item count with no check against existing names. With 2
                    ' items the new menu is Menu2 with title "Menu 2", even if Menu2 already
                    ' exists.
                    oObjNovo.Name = "Menu" & lstObjetos.Items.Count
                    oObjNovo.Titulo = "Menu " & lstObjetos.Items.Count

            End Select
            lstObjetos.Items.Add(oObjNovo)
            ' Selecting the new last item shows it in the property grid, ready to edit.
            lstObjetos.SelectedIndex = lstObjetos.Items.Count - 1

        Catch ex As Exception
            Call TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Compares each list item's Name, through late binding, with sNome; btnAdd uses it only to
    ''' pick a free column name.
    ''' </summary>
    Private Function NomeEmUso(ByVal sNome As String) As Boolean
        For Each oItem As Object In lstObjetos.Items
            If oItem.Name = sNome Then Return True
        Next
        Return False
    End Function

    ' *** Rotina: Sub btnOK_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnOK_Click
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' The form closes only when validation passes. Otherwise ValidaCampos has already
            ' selected the bad item and shown its message, and the dialog stays open.
            If ValidaCampos() Then
                mbOK = True
                Me.Close()
            End If

        Catch ex As Exception
            ' Errors rethrown by ValidaCampos are shown here as a plain message instead of going
            ' to TrataErro.
            MsgBox(ex.Message)
        End Try

    End Sub

    ' *** Rotina: Sub btnRemover_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnRemover_Click
    Private Sub btnRemover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            Dim iPos As Integer

            ' The index is read before removal so the selection can stay in place. With 3 items,
            ' removing index 2 selects the new last item, index 1, while removing index 0 selects
            ' the item that moved into index 0.
            iPos = lstObjetos.SelectedIndex
            lstObjetos.Items.Remove(lstObjetos.SelectedItem)

            ' An emptied list is left with nothing selected.
            If lstObjetos.Items.Count > 0 Then
                If lstObjetos.Items.Count - 1 < iPos Then
                    lstObjetos.SelectedIndex = lstObjetos.Items.Count - 1
                Else
                    lstObjetos.SelectedIndex = iPos
                End If
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ' *** Rotina: Sub btnParaCima_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnParaCima_Click
    Private Sub btnParaCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaCima.Click
        Try
            If lstObjetos.SelectedIndex > 0 Then
                Dim iPos As Integer = lstObjetos.SelectedIndex

                ' Inserting the same item one place up shifts its old entry to iPos + 1, which is
                ' then removed. With A, B, C and B selected, B, A, B, C becomes B, A, C and index
                ' 0 is selected.
                lstObjetos.Items.Insert(iPos - 1, lstObjetos.SelectedItem)
                lstObjetos.Items.RemoveAt(iPos + 1)
                lstObjetos.SelectedIndex = iPos - 1
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ' *** Rotina: Sub btnParaBaixo_Click
    '
    ' *** Objetivo: Rotina de manipulação do btnParaBaixo_Click
    Private Sub btnParaBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaBaixo.Click
        Try
            ' The last item cannot move down.
            If lstObjetos.SelectedIndex < lstObjetos.Items.Count - 1 Then
                Dim iPos As Integer = lstObjetos.SelectedIndex

                ' Inserting two places down puts the copy after the next item, and then the old
                ' entry at iPos is removed. With A, B, C and B selected, A, B, C, B becomes A, C,
                ' B and index 2 is selected.
                lstObjetos.Items.Insert(iPos + 2, lstObjetos.SelectedItem)
                lstObjetos.Items.RemoveAt(iPos)
                lstObjetos.SelectedIndex = iPos + 1
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ' *** Rotina: Sub pgrColuna_PropertyValueChanged
    '
    ' *** Objetivo: Valida valores alterados
    Private Sub pgrColuna_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles pgrObjeto.PropertyValueChanged
        Try
            Dim iPos As Integer
            ' Property labels are compared in upper case, so these checks depend on the names the
            ' grid shows for each property.
            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    ' The list does not redraw an item's text when one of its properties changes,
                    ' so the item is reinserted at the same place and reselected to show the new
                    ' header text.
                    If e.ChangedItem.Label.ToUpper = "HEADERTEXT" Then
                        iPos = lstObjetos.SelectedIndex
                        lstObjetos.Items.Insert(iPos + 1, lstObjetos.SelectedItem)
                        lstObjetos.Items.RemoveAt(iPos)
                        lstObjetos.SelectedIndex = iPos
                        lstObjetos.Refresh()
                    End If

                    If e.ChangedItem.Label.ToUpper = "TYPE" Then
                        ' ComboBox is refused, and Type is set back to the value it had before the
                        ' edit.
                        If CType(lstObjetos.SelectedItem, BaseColunaED).Type = BaseColunaED.enTypeColunm.ComboBox Then
                            MsgBox("Type ComboBox ainda não implementado!", MsgBoxStyle.Critical)
                            CType(lstObjetos.SelectedItem, BaseColunaED).Type = e.OldValue
                        End If
                    End If

                Case enTipoEdicaoPrList.Menus, enTipoEdicaoPrList.Menus_Padrao

                    ' Same reinsertion as for HeaderText, so the list shows the new Nome.
                    If e.ChangedItem.Label.ToUpper = "NOME" Then
                        iPos = lstObjetos.SelectedIndex
                        lstObjetos.Items.Insert(iPos + 1, lstObjetos.SelectedItem)
                        lstObjetos.Items.RemoveAt(iPos)
                        lstObjetos.SelectedIndex = iPos
                        lstObjetos.Refresh()
                    End If

                    ' ItemMenuPai and GerarBotao exclude each other: whichever one was just
                    ' changed is undone when the other is already set.
                    If e.ChangedItem.Label.ToUpper = "ITEMMENUPAI" Then
                        If CType(CType(s, PropertyGrid).SelectedObject, CItemMenu).GerarBotao Then
                            MsgBox("Propriedade ItemMenuPai não pode ser informada quando GerarBotao for TRUE.", MsgBoxStyle.Exclamation)
                            CType(CType(s, PropertyGrid).SelectedObject, CItemMenu).ItemMenuPai = ""
                        End If
                    End If

                    If e.ChangedItem.Label.ToUpper = "GERARBOTAO" Then
                        If CType(CType(s, PropertyGrid).SelectedObject, CItemMenu).ItemMenuPai <> "" Then
                            MsgBox("Propriedade GerarBotao não pode ser TRUE quando ItemMenuPai for informado.", MsgBoxStyle.Exclamation)
                            CType(CType(s, PropertyGrid).SelectedObject, CItemMenu).GerarBotao = False
                        End If
                    End If

                    ' On default menus only the six listed properties may change. Any other edit,
                    ' Nome included, is written back to its old value through CallByName, after
                    ' the reinsertion above has already run.
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Padrao Then
                        If e.ChangedItem.Label.ToUpper <> "TITULO" And _
                            e.ChangedItem.Label.ToUpper <> "TITULOBOTAO" And _
                            e.ChangedItem.Label.ToUpper <> "VISIBLE" And _
                            e.ChangedItem.Label.ToUpper <> "GERARBOTAO" And _
                            e.ChangedItem.Label.ToUpper <> "TOOLTIP" And _
                            e.ChangedItem.Label.ToUpper <> "ALTURABOTAO" Then
                            MsgBox("A propriedade " & e.ChangedItem.Label & " de menu padrão não pode ser modificada.", MsgBoxStyle.Exclamation)
                            ' vbLet calls the property's setter by name, as a plain assignment
                            ' would.
                            CallByName(CType(s, PropertyGrid).SelectedObject, e.ChangedItem.Label, vbLet, e.OldValue)
                        End If
                    End If

            End Select

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ' *** Rotina: Function ValidaCampos
    '
    ' *** Objetivo: Rotina para validação de dados
    '
    ' *** Parâmetro de saída: Boolean
    Private Function ValidaCampos() As Boolean
        ' Checks items in list order and stops at the first failure, selecting that item so the
        ' grid shows what to fix. An empty list passes.
        Try
            'valida campos obrigatórios
            Dim i As Integer
            Dim oObj As Object

            For i = 0 To lstObjetos.Items.Count - 1
                oObj = lstObjetos.Items.Item(i)

                If oObj.Name = "" Then
                    lstObjetos.SelectedIndex = i
                    MsgBox("Propriedade Name não informada para o item selecionado.")
                    Return False
                End If

                Select Case gTipoEdicaoPrList
                    Case enTipoEdicaoPrList.Colunas
                        If oObj.Type = BaseColunaED.enTypeColunm.NoSet Then
                            lstObjetos.SelectedIndex = i
                            MsgBox("Propriedade Type não pode ser NoSet")
                            Return False
                        End If

                    Case enTipoEdicaoPrList.Menus, enTipoEdicaoPrList.Menus_Padrao
                        If oObj.Titulo = "" Then
                            lstObjetos.SelectedIndex = i
                            MsgBox("Propriedade Titulo não informada para o item selecionado.")
                            Return False
                        End If
                End Select
            Next

            Return True

        Catch ex As Exception
            ' Rethrown so that btnOK shows the message, and the caller gets an error rather than
            ' False.
            Throw ex
        End Try

    End Function


End Class
