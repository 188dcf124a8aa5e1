' Extends the prLista user control, which wraps the grid dgvLista, with drag-and-drop, right-click
' and cell-click handling, multi-line column headers, printing, resizing, and swapping the grid
' for an external frame. A drag follows a fixed order of events. MouseDown builds the payload in
' moListaDragDropMouseMove and raises ListaDragLeave. The first MouseMove after that starts
' DoDragDrop, while MouseUp cancels the pending drag. DragOver and DragDrop pass ListaDragInfo
' payloads to ListaDragOver and ListaDragDrop. MontaCabecalhoMultiLinhas groups columns under
' parent columns held in moColunasED, and dgvLista_Paint draws those parents over the grid header.
Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' When the button drop-down closes, its submenu is reset for the recorded control name, and an
    ''' empty name skips the reset. Exceptions go to TrataErro instead of reaching the WinForms
    ''' event loop.
    ''' </summary>
    Private Sub menuBotao_Closed(ByVal sender As Object, ByVal e As ToolStripDropDownClosedEventArgs) Handles menuBotao.Closed

        Try

            If Not msNomeControle = "" Then
                moTrataMenu.ResetaSubMenuBotao(Me.menuBotao, msNomeControle)
            End If

        Catch EX As Exception

            TrataErro(EX)

        End Try

    End Sub

    ''' <summary>
    ''' The parent form closes only when bCancel is still False once BotaoOKClick has been raised.
    ''' When the control has no parent form, nothing closes.
    ''' </summary>
    Private Sub BotaoOK()

        Dim bCancel As Boolean


        bCancel = False

        RaiseEvent BotaoOKClick(bCancel)

        If Not bCancel Then
            If Not ParentForm Is Nothing Then
                ParentForm.Close()
            End If
        End If

    End Sub


    ''' <summary>
    ''' A click records the clicked cell's value in the combo history whose key is configured on
    ''' that column in moColunasED. Row-header clicks (column -1), column-header clicks (row -1) and
    ''' columns with a blank key record nothing.
    ''' </summary>
    Private Sub dgvLista_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvLista.CellClick

        Try

            Dim Historico_PRCombos As cComboHistorico

            If Not e.ColumnIndex < 0 Then
                If moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Historico_PRCombos.Trim <> "" Then

                    If e.RowIndex >= 0 Then

                        Historico_PRCombos = New cComboHistorico

                        If Not moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Historico_PRCombos Is Nothing And Not dgvLista.Item(e.ColumnIndex, e.RowIndex) Is Nothing Then

                            ' AtualizaHistorico combines the cell value with the history stored
                            ' under the trimmed key, and GravaHistorico saves the result under
                            ' that same key.
                            Historico_PRCombos.GravaHistorico(moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Historico_PRCombos.Trim, Historico_PRCombos.AtualizaHistorico(dgvLista.Item(e.ColumnIndex, e.RowIndex).Value, moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Historico_PRCombos.Trim))

                        End If

                    End If

                End If
            End If

            ' Runs on every click, whether or not anything was recorded, so menu item states
            ' follow the new current cell.
            Me.HabilitarItensMenuEvento()

        Catch ex As Exception

            TrataErro(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Delegates to the inner grid, so every drag handler in this file checks dgvLista.AllowDrop
    ''' rather than the user control's own flag.
    ''' </summary>
    Public Overrides Property AllowDrop() As Boolean
        Get
            Return dgvLista.AllowDrop
        End Get
        Set(ByVal Value As Boolean)
            dgvLista.AllowDrop = Value
        End Set
    End Property

    ''' <summary>
    ''' Define a imagem a ser utilizada para o feix do cursor durante um drag-and-drop iniciado no movimento do mouse.
    ''' </summary>
    Public Property ListaDragImage() As Image
        Get
            Return moListaDragImage
        End Get
        Set(ByVal Value As Image)
            moListaDragImage = Value
        End Set
    End Property

    ''' <summary>
    ''' A custom drag cursor is used only when drops are enabled, the current effect is not None and
    ''' ListaDragImage is set. In every other case WinForms keeps its default drag cursors.
    ''' </summary>
    Private Sub dgvLista_GiveFeedback( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.GiveFeedbackEventArgs _
    ) Handles dgvLista.GiveFeedback

        If dgvLista.AllowDrop() Then
            If Not e.Effect = DragDropEffects.None Then

                If Not moListaDragImage Is Nothing Then ' um bitmap a ser utilizado

                    e.UseDefaultCursors = False

                    ' The image is copied into a Bitmap and turned into an icon handle so it can
                    ' serve as a Cursor.
                    Windows.Forms.Cursor.Current = New _
                        Cursor(New Bitmap(moListaDragImage).GetHicon)

                End If
            End If
        End If

    End Sub

    Private Sub dgvLista_MouseDown( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs _
    ) Handles dgvLista.MouseDown

        Try

            Dim info As DataGridView.HitTestInfo
            Dim newInfo As DataGridView.HitTestInfo
            Dim lRowHitIndex As Integer
            Dim lColumnHitIndex As Integer

            ' limpa a informação que deve persistir e 
            ' ser reajustada eventualmente pela rotina.
            moListaDragDropMouseMove.Clear()

            ' Right-clicking a cell while rows are selected replaces the selection with just the
            ' clicked row.
            If dgvLista.SelectedRows.Count > 0 Then

                If e.Button = System.Windows.Forms.MouseButtons.Right Then

                    info = dgvLista.HitTest(e.X, e.Y)

                    If info.Type = DataGridViewHitTestType.Cell Then
                        ' The flag is True only while ClearSelection runs, and the Finally block
                        ' resets it again, so an exception cannot leave it set.
                        mbExecutandoClearSelection = True
                        dgvLista.ClearSelection()
                        mbExecutandoClearSelection = False

                        dgvLista.Rows(info.RowIndex).Selected = True

                    End If

                End If
            End If

            If dgvLista.AllowDrop = True Then

                newInfo = dgvLista.HitTest(e.Location.X, e.Location.Y)
                lRowHitIndex = newInfo.RowIndex
                lColumnHitIndex = newInfo.ColumnIndex


                ' Clicks outside any data row (RowIndex -1, such as the column header or empty
                ' area) never prepare a drag.
                If Not lRowHitIndex < 0 Then

                    ' Clicks on a checkbox column, or on the first column when mbCheckBoxes is
                    ' set, do not prepare a drag, so the click can toggle the box. A row-header
                    ' click (column -1) prepares one.
                    If lColumnHitIndex >= 0 AndAlso (TypeOf dgvLista.Columns(lColumnHitIndex) Is DataGridViewCheckBoxColumn Or (mbCheckBoxes = True And lColumnHitIndex = 0)) Then

                    Else

                        Dim lSelectedRowsIndex As Integer
                        Dim row As DataGridViewRow
                        Dim coSelectedIndex As ArrayList = New ArrayList

                        Dim bFound As Boolean

                        ' Monta uma lista de todos os objetos que 
                        ' estão num "arrasto".
                        bFound = False
                        ' Collects the indexes of every selected row and notes whether the pressed
                        ' row is among them. For example, with rows 2 and 5 selected, pressing row
                        ' 5 keeps both indexes and the selection. Pressing row 7 instead clears
                        ' the selection, selects only row 7 and leaves the list as [7].
                        For Each row In dgvLista.SelectedRows
                            coSelectedIndex.Add(row.Index)

                            If row.Index = lRowHitIndex Then
                                bFound = True
                            End If
                        Next

                        ' se o usuário não clicou em um objeto já selecionado 
                        ' sele1ona apenas o novo item selecionado.
                        ' Quando o usuário apertar o botão de uma seleção é, 
                        ' neste ponto, desfeita a seleção, já que o objeto certamente 
                        ' deve estar entre aqueles que serão arrastados que são 
                        ' apresentados na lista.
                        If bFound = False Then
                            coSelectedIndex.Clear()
                            mbExecutandoClearSelection = True
                            dgvLista.ClearSelection()
                            mbExecutandoClearSelection = False

                            dgvLista.Rows(lRowHitIndex).Selected = True
                            coSelectedIndex.Add(lRowHitIndex)
                        End If

                        ' The payload carries the row indexes and this control, and Copy or Move
                        ' are allowed. Setting used to False arms MouseMove to start the drag.
                        moListaDragDropMouseMove.info = New ListaDragInfo(coSelectedIndex, Me)
                        moListaDragDropMouseMove.evArgs = New ListaDragLeaveEventArgs(moListaDragDropMouseMove.info, DragDropEffects.Copy Or DragDropEffects.Move)
                        moListaDragDropMouseMove.used = False


                        ' Raised before any drag starts. MouseMove later reads AllowedEffects from
                        ' this same evArgs object.
                        RaiseEvent ListaDragLeave(Me, moListaDragDropMouseMove.evArgs)

                    End If

                End If

            End If

        Catch ex As Exception

            TrataErro(ex)

        Finally

            mbExecutandoClearSelection = False

        End Try

    End Sub

    Private Sub dgvLista_MouseMove( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs _
    ) Handles dgvLista.MouseMove

        ' Only the first move after a prepared MouseDown starts a drag. Setting used before
        ' calling DoDragDrop, which does not return until the drop finishes, keeps later moves
        ' from starting a second drag.
        If Not moListaDragDropMouseMove.used Then
            If Not moListaDragDropMouseMove.info Is Nothing Then

                moListaDragDropMouseMove.used = True

                dgvLista.DoDragDrop(moListaDragDropMouseMove.info, moListaDragDropMouseMove.evArgs.AllowedEffects)

            End If
        End If

    End Sub

    Private Sub dgvLista_MouseUp( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs _
    ) Handles dgvLista.MouseUp

        ' Marks the prepared payload as consumed, so a press and release with no movement never
        ' starts a drag. The payload itself stays until the next MouseDown clears it.
        moListaDragDropMouseMove.used = True

    End Sub

    Private Sub dgvLista_DragDrop( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles dgvLista.DragDrop

        If dgvLista.AllowDrop Then

            ' Se não estiver tratando um drag/drop vindo 
            ' desta própria lista, nem procura a informação 
            ' de onde vêm os itens.
            Dim info As ListaDragInfo

            ' The format string is the full name of the nested type prLista.ListaDragInfo, with
            ' "+" marking nesting. Data dragged from other sources returns Nothing, so only drags
            ' that started in a prLista reach ListaDragDrop, and only when they carry at least one
            ' item.
            info = e.Data.GetData("JalsaRia.prLista+ListaDragInfo")

            If Not info Is Nothing Then
                If info.Itens.Count > 0 Then

                    RaiseEvent ListaDragDrop(Me, New ListaDragEventArgs(e, info))

                End If
            End If

        End If

    End Sub

    Private Sub dgvLista_DragOver( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DragEventArgs _
    ) Handles dgvLista.DragOver


        Dim info As ListaDragInfo

        If dgvLista.AllowDrop Then

            ' KeyState bits are 4 for Shift, 8 for Ctrl and 32 for Alt, so 40 means Ctrl+Alt. That
            ' combination is tested before Alt or Ctrl alone. For example, KeyState 9 (left button
            ' plus Ctrl) with Copy|Move allowed falls through to Copy, and KeyState 1 with no
            ' modifier gets Move. Drags from prLista allow only Copy|Move, so the Link branches
            ' cannot match them.
            If (e.KeyState And 40) = 40 And (e.AllowedEffect And DragDropEffects.Link) = DragDropEffects.Link Then
                e.Effect = DragDropEffects.Link
            ElseIf (e.KeyState And 32) = 32 And (e.AllowedEffect And DragDropEffects.Link) = DragDropEffects.Link Then
                ' ALT KEY
                e.Effect = DragDropEffects.Link
            ElseIf (e.KeyState And 4) = 4 And (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                ' SHIFT KEY
                e.Effect = DragDropEffects.Move
            ElseIf (e.KeyState And 8) = 8 And (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                ' CTRL KEY
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                ' By default, the drop action should be move, if allowed.
                e.Effect = DragDropEffects.Move
            Else
                ' Reached when no modifier-selected effect is allowed and Move is not allowed
                ' either, which refuses the drop.
                e.Effect = DragDropEffects.None
            End If

            ' Se não estiver tratando um drag/drop vindo 
            ' desta própria grid, nem procura a informação 
            ' de onde vêm os itens.
            info = e.Data.GetData("JalsaRia.prLista+ListaDragInfo")

            If Not info Is Nothing Then
                If info.Itens.Count > 0 Then

                    RaiseEvent ListaDragOver(Me, New ListaDragEventArgs(e, info))

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Parent header cells are drawn only in multi-line header mode, and only for columns whose
    ''' Nivel is above zero. Each one spans from ColunaInicial to ColunaFinal at its level, and all
    ''' of these values are set by MontaCabecalhoMultiLinhas.
    ''' </summary>
    Private Sub dgvLista_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgvLista.Paint

        Try

            If CabecalhoMultiLinha = True Then
                For Each oColuna As ColunaED In moColunasED
                    If oColuna.Nivel > 0 Then
                        DesenhaColunaPai(oColuna.HeaderText, oColuna.ColunaInicial, oColuna.ColunaFinal, oColuna.Nivel, e)
                    End If
                Next
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint

        Try

            ' Columns are adjusted before the print setup reads the grid, and again on every page
            ' in PrintPage.
            AjustaColunas()

            PrintDocument_BeginPrint( _
                                        Me.dgvLista _
                                    )

        Catch ex As Exception

            TrataErro(ex)

        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage( _
    ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs _
    ) Handles PrintDocument1.PrintPage

        Try

            AjustaColunas()

            PrintDocument_PrintPage(Me, e, True, 0)

        Catch ex As Exception

            TrataErro(ex)

        End Try


    End Sub


    Private Sub dgvLista_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvLista.Resize

        Try

            ' On the first resize that finds a parent form with a zero minimum width, the
            ' control's current size becomes the form's minimum. m_minimo is set once a parent
            ' exists, even when that form already has a minimum. Without a parent, the check runs
            ' again on the next resize.
            If Not m_minimo Then

                If Not Me.ParentForm Is Nothing Then
                    If Me.ParentForm.MinimumSize.Width = 0 Then
                        Me.ParentForm.MinimumSize = New Size(Me.Width, Me.Height)
                    End If

                    m_minimo = True
                End If

            End If

            ' Repaints on every resize, including the first.
            subRepintar()

        Catch ex As Exception

            TrataErro(ex)

        End Try


    End Sub

#Region "Gerenciamento de menus"

#End Region

    Private Sub prLista_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Me.ControlAdded

        If mbControlesExternos Then

        End If

    End Sub

    ''' <summary>
    ''' A non-Nothing oFrame hides the grid and its panel and puts the frame in their place. Nothing
    ''' removes the current frame and shows the grid again. When bRemoveItensMenu is True, the menu
    ''' items that were visible are remembered and hidden, and later only those are shown again.
    ''' </summary>
    Public Sub SubstituiLista(ByVal oFrame As Object, ByVal bRemoveItensMenu As Boolean)

        Dim oItem As CItemMenu
        Dim oItemAux As CItemMenu

        Try

            If Not oFrame Is Nothing Then

                If bRemoveItensMenu Then
                    For Each oItem In moTrataMenu.ColecaoMenusPadraoInferior
                        If oItem.Visible Then
                            oItemAux = New CItemMenu

                            oItemAux.Nome = oItem.Nome

                            ' The item object itself is stored, and the restore branch matches
                            ' stored items against the menu collections by Nome.
                            mListaAuxItens.Add(oItem)
                        End If
                        oItem.Visible = False
                    Next

                    For Each oItem In moTrataMenu.ColecaoMenusPadraoSuperior
                        If oItem.Visible Then
                            oItemAux = New CItemMenu

                            oItemAux.Nome = oItem.Nome

                            mListaAuxItens.Add(oItem)
                        End If
                        oItem.Visible = False
                    Next

                    For Each oItem In moTrataMenu.ColecaoMenusPersonalizados

                        If oItem.Visible Then
                            oItemAux = New CItemMenu

                            oItemAux.Nome = oItem.Nome

                            mListaAuxItens.Add(oItem)
                        End If

                        oItem.Visible = False

                    Next

                End If

                ' Only one substitute frame is kept, because any earlier one is removed before the
                ' new frame is added.
                If Not moFrameSubLista Is Nothing Then
                    Me.Controls.Remove(moFrameSubLista)
                End If

                mpMinimumSizeAnt = Me.Size

                dgvLista.Visible = False
                panelGrid.Visible = False


                ' oFrame is typed Object, so size, location, anchor and height are resolved at run
                ' time. Any object passed in must expose these members.
                oFrame.size = New Size(LarguraDoGrid, panelGrid.Height)

                oFrame.location = panelGrid.Location
                oFrame.anchor = AnchorStyles.Top Or _
                                AnchorStyles.Bottom Or _
                                AnchorStyles.Left Or _
                                AnchorStyles.Right

                Me.Controls.Add(oFrame)

                Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink

                moFrameSubLista = oFrame

                ' Comparing an Integer with Nothing compares it with 0, so the saved value is
                ' replaced only when the form already had a nonzero minimum width.
                If Me.ParentForm.MinimumSize.Width <> Nothing Then
                    mpMinimumSizeAnt = Me.ParentForm.MinimumSize
                End If

                ' Keeps the form's minimum width and sets the minimum height to the criteria bar,
                ' the frame, the item-count label and a 60-pixel margin. For example, 30 + 200 +
                ' 20 + 60 gives 310.
                Me.ParentForm.MinimumSize = New Size(Me.ParentForm.MinimumSize.Width, BarraCriteriosAltura + oFrame.height + lblStbItensNaLista.Height + 60)

            Else

                If bRemoveItensMenu Then
                    If Not mListaAuxItens Is Nothing Then
                        For Each oItem In moTrataMenu.ColecaoMenusPadraoInferior
                            For Each oItemAux In mListaAuxItens
                                If oItem.Nome.Equals(oItemAux.Nome) Then
                                    oItem.Visible = True
                                End If
                            Next
                        Next

                        For Each oItem In moTrataMenu.ColecaoMenusPadraoSuperior
                            For Each oItemAux In mListaAuxItens
                                If oItem.Nome.Equals(oItemAux.Nome) Then
                                    oItem.Visible = True
                                End If
                            Next
                        Next

                        For Each oItem In moTrataMenu.ColecaoMenusPersonalizados
                            For Each oItemAux In mListaAuxItens
                                If oItem.Nome.Equals(oItemAux.Nome) Then
                                    oItem.Visible = True
                                End If
                            Next
                        Next
                        ' Clearing the saved items means a later restore with nothing hidden shows
                        ' no extra items.
                        mListaAuxItens.Clear()
                    End If

                End If

                Me.Controls.Remove(moFrameSubLista)

                dgvLista.Visible = True
                panelGrid.Visible = True

                moFrameSubLista = Nothing

                ' The saved minimum is put back only when its X component is not zero.
                If Not mpMinimumSizeAnt.X = Nothing Then
                    Me.ParentForm.MinimumSize = mpMinimumSizeAnt
                End If

            End If


        Catch ex As Exception

            ' Unlike the event handlers, this method passes errors on to the caller, wrapped with
            ' the same message and the original as the inner exception.
            Throw New Exception(ex.Message, ex)

        End Try

    End Sub


    ''' <summary>
    ''' This overload always hides and restores the menu items.
    ''' </summary>
    Public Sub SubstituiLista(ByVal oFrame As Object)

        Try

            SubstituiLista(oFrame, True)

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Sub


    ''' <summary>
    ''' The designer serializes the collection's contents, and each assignment refreshes the side
    ''' buttons through AtualizaBotoesLaterais.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
        System.ComponentModel.Editor(GetType(Editor_prList), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property ColecaoMenusPersonalizados() As CItemMenuLista
        Get

            Return moTrataMenu.ColecaoMenusPersonalizados

        End Get
        Set(ByVal Value As CItemMenuLista)

            moTrataMenu.ColecaoMenusPersonalizados = Value

            AtualizaBotoesLaterais()

        End Set
    End Property


    ''' <summary>
    ''' MontaCabecalhoMultiLinhas uses this to turn loop counters into moColunasED indexes according
    ''' to LinhaColunaBaseZERO.
    ''' </summary>
    Private Function AjustaIndex(ByVal index As Integer, Optional ByVal recebeuIndexPorParametro As Boolean = False) As Integer
        Return BaseObjED.AjustaIndex(m_linhaColunaBaseZERO, recebeuIndexPorParametro, index)
    End Function

    Public Property LinhaColunaBaseZERO() As Boolean
        Get
            Return m_linhaColunaBaseZERO
        End Get
        Set(ByVal Value As Boolean)
            ' The column collection gets the same base setting so its indexing agrees with
            ' AjustaIndex.
            m_linhaColunaBaseZERO = Value
            moColunasED.SetaBaseIndiceZERO(m_linhaColunaBaseZERO)
        End Set
    End Property

    Private Sub prLista_Layout(ByVal sender As Object, ByVal e As LayoutEventArgs) Handles Me.Layout


        Try

            ' Menu item enabling runs on the first layout that occurs while no menu is being
            ' added, and mbFezLayoutMenu keeps it from running again.
            If Not mbFezLayoutMenu And Not mbAddingMenu Then

                mbFezLayoutMenu = True

                HabilitarItensMenuEvento()

            End If

        Catch ex As Exception

            TrataErro(ex)

        Finally

            ' mbResizing is cleared after every layout, whether or not the menu step ran or
            ' failed.
            mbResizing = False

        End Try

    End Sub

#Region "Coluna Pai"

    ''' <summary>
    ''' Scans every column and returns True when any of them names sName as its parent. An empty
    ''' collection returns False.
    ''' </summary>
    Private Function EhColunaPai(ByVal sName As String) As Boolean
        Dim oColuna As ColunaED

        Try

            For Each oColuna In moColunasED

                If oColuna.ColunaPai = sName Then Return True

            Next

            Return False

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function

    Private Sub MontaCabecalhoMultiLinhas()

        Dim iColunaColecao As Integer
        Dim iContadorColidas As Integer
        Dim bAchou As Boolean
        Dim sNomeColunaPai As String
        Dim iIndex As Integer
        Dim oColuna As ColunaED
        Dim oColunaAux As ColunaED
        Dim oListaColunas As ListaColunaED
        Dim oArvoreCabecalho As ArvoreCabecalho

        Try

            'Precisa fazer o refresh do cabeçalho multilinhas para não haver o problema abaixo quando atribui uma nova coleção a lista
            '============================================================================================================================
            'Quando carrega a coleção de colunas na mão, as colunas virão prontas e as colunas paia(vazia) estarão inseridas 
            'entre as filhas, é feito um clone de cada coluna pai em auxiliar e é adicionada no final da coleção para adicionar o 
            'cabeçalho. Ex: dois clones("ColunaPaiAuxiliar1" e "ColunaPaiAuxiliar2") adicionados ao final. São feitos clones de todas as colunas vazias
            'Após isso toda coluna que tem coluna pai que possui na descrição "ColunaPaiAuxiliar" passará a não ter mais coluna pai
            'toda coluna que tem no nome "ColunaPaiAuxiliar", será removida da coleção.
            'É montado então a arvore do cabeçalho e dela é que serão montadas as colunas assim como adicionadas a coleção de colunas.
            'Este processo será sempre necessário quando for atribuir uma coleção para a lista

            For iContadorColidas = 0 To moColunasED.Count - 1
                ' The For bound is fixed when the loop starts, so this check stops the loop once
                ' removals have shrunk the collection.
                If iContadorColidas > moColunasED.Count - 1 Then
                    Exit For
                End If
                iIndex = AjustaIndex(iContadorColidas)
                ' Children of auxiliary parents from an earlier build lose that parent, and the
                ' auxiliary columns are removed. The counter steps back so the entry that shifted
                ' into the removed slot is checked too.
                If moColunasED(iIndex).ColunaPai.Contains("ColunaPaiAuxiliar") Then
                    moColunasED(iIndex).ColunaPai = ""
                ElseIf moColunasED(iIndex).Name.Contains("ColunaPaiAuxiliar") Then
                    moColunasED.Remove(iIndex)
                    iContadorColidas -= 1
                End If
            Next

            ' Without a multi-line header, only the cleanup above runs and the grid columns stay
            ' as they are.
            If Not CabecalhoMultiLinha Then Exit Sub

            bAchou = False
            iColunaColecao = 0
            sNomeColunaPai = ""

            iContadorColidas = 0
            Do While iContadorColidas < moColunasED.Count
                iIndex = AjustaIndex(iContadorColidas)
                ' A column with no parent that is not itself a parent gets a parent named
                ' ColunaPaiAuxiliar plus a running number. A blank-header auxiliary column with
                ' that name is inserted at its position. While bAchou is True, the next such
                ' column reuses the last name instead of creating a new parent.
                If moColunasED(iIndex).ColunaPai = "" And Not EhColunaPai(moColunasED(iIndex).Name) Then
                    If bAchou Then
                        moColunasED(iIndex).ColunaPai = sNomeColunaPai
                    Else
                        iColunaColecao += 1
                        sNomeColunaPai = "ColunaPaiAuxiliar" & CStr(iColunaColecao)
                        moColunasED(iIndex).ColunaPai = sNomeColunaPai

                        oColunaAux = New ColunaED
                        oColunaAux.Name = sNomeColunaPai
                        oColunaAux.HeaderText = ""
                        oColunaAux.Visible = True
                        oColunaAux.Type = BaseColunaED.enTypeColunm.ColunaPaiAuxiliar

                        moColunasED.Insert(iIndex, oColunaAux)
                    End If
                    bAchou = True
                Else
                    bAchou = False
                End If
                iContadorColidas += 1
            Loop

            oArvoreCabecalho = Me.MontaArvoreCabecalho
            ' Only the leaves of the header tree become grid columns. Parent columns stay in
            ' moColunasED and are drawn by dgvLista_Paint.
            oListaColunas = BuscaFolhas(oArvoreCabecalho.Arvore)
            oColunaAux = Nothing


            If oListaColunas.Count > 0 Then
                ' The first leaf is read only to know whether any leaves exist, and the grid gets
                ' columns only when oColunaAux is set.
                oColunaAux = oListaColunas.Item(AjustaIndex(0))
            End If

            moColunasED.Profundidade = oArvoreCabecalho.Profundidade

            For Each oColuna In moColunasED
                ' Levels are recomputed from InverteNivel minus one. dgvLista_Paint draws only the
                ' columns whose resulting Nivel is above zero.
                oColuna.Nivel = InverteNivel(oColuna.Nivel) - 1
            Next

            dgvLista.Columns.Clear()


            If Not oColunaAux Is Nothing Then

                For Each oColuna In oListaColunas
                    AddColunas(oColuna, -1)
                Next

            End If

            ' Top, middle and unset alignments move to the bottom row at the same horizontal
            ' position, so leaf captions sit in the lowest band of the taller header. Bottom
            ' alignments are left unchanged.
            Select Case dgvLista.ColumnHeadersDefaultCellStyle.Alignment
                Case DataGridViewContentAlignment.TopLeft, DataGridViewContentAlignment.MiddleLeft, DataGridViewContentAlignment.NotSet
                    dgvLista.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomLeft
                Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter
                    dgvLista.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomCenter
                Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight
                    dgvLista.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
            End Select

            dgvLista.AllowUserToResizeColumns = True
            If dgvLista.ColumnHeadersVisible Then
                If moColunasED.Profundidade > 0 Then
                    ' Header height is the base height times the tree depth. For example, 22
                    ' pixels with depth 3 gives 66.
                    dgvLista.ColumnHeadersHeight = miAlturaCabecalhoLista * IIf(moColunasED.Profundidade > 0, moColunasED.Profundidade, 1)
                Else
                    dgvLista.ColumnHeadersHeight = miAlturaCabecalhoLista
                End If
            End If

            ' Runs last, on the same header tree, after the grid columns have been rebuilt from
            ' its leaves.
            SetaColIniFim(oArvoreCabecalho.Arvore)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

End Class
