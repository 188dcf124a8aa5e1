' Makes the prLista list control's buttons and menu items work, and keeps the grid's columns in
' step with a separate column collection. A button click goes through BotaoClick. That either
' opens a submenu through moTrataMenu or falls through to ItemMenuClick. ItemMenuClick is the
' single dispatcher for the built-in actions: totals, showing the selected row as text, find,
' Excel or clipboard export, print, column fit, delete and the footer button. It first raises
' MenuClick, so outside handlers can take over an action. The footer and print properties update
' both their button and the matching moTrataMenu item, so the button and the menu stay consistent.
' The moColunasED handlers copy column edits, clears and removals onto dgvLista.
#Region "Imports"

Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

#End Region

Partial Public Class prLista
#Region "Declarações Diversas"
    Inherits System.Windows.Forms.UserControl

#End Region
    ''' <summary>
    ''' Runs a search. bValida starts True, and MenuClick and BotaoLocalizarEnvia are raised only if
    ''' it is still True after the Valida event.
    ''' </summary>
    Private Sub BotaoLocalizar()
        Try
            Dim bValida As Boolean = True
            ' Disabling the button while the handlers run stops a second click from starting
            ' another search. The Finally block re-enables it even when a handler throws.
            btnLocalizar.Enabled = False
            RaiseEvent Valida(bValida)
            If bValida Then
                RaiseEvent MenuClick("btnLocalizar")
                RaiseEvent BotaoLocalizarEnvia()
            End If
            btnLocalizar.Enabled = True
            ' The criteria panel is hidden after every search unless the interface option
            ' NaoAutoOcultarPainelCriterios is set (a list without a main window has no option).
            If goMDI Is Nothing OrElse goMDI.objInterface Is Nothing OrElse Not goMDI.objInterface.NaoAutoOcultarPainelCriterios Then
                ' Reuses the hide-criteria click handler directly, passing btnLocalizar as the
                ' sender.
                btnEscondeCriterios_Click(btnLocalizar, New System.EventArgs)
            End If
        Catch ex As Exception
            Throw ex
        Finally
            btnLocalizar.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' ItemMenuClick resets this flag to True before each MenuClick event. A MenuClick handler that
    ''' sets it False suppresses the built-in action for that item.
    ''' </summary>
    Public Property ExecutaEventoMenuClick() As Boolean
        Get
            Return mbExecutaEventoMenuClick
        End Get

        Set(ByVal Value As Boolean)
            mbExecutaEventoMenuClick = Value
        End Set
    End Property

#Region "Propriedades "


#Region "Eventos PRLISTA"
    ''' <summary>
    ''' Works out where a submenu should open. A mouse click uses the pointer position. Otherwise,
    ''' when the sender is a Button, it uses a point 5 pixels inside its bottom-right corner; for
    ''' example, an 80x24 button gives (75, 19). Any other case uses (0, 0).
    ''' </summary>
    Public Sub BotaoClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim x As Integer = 0
        Dim y As Integer = 0
        If TypeOf e Is System.Windows.Forms.MouseEventArgs Then
            x = CType(e, System.Windows.Forms.MouseEventArgs).X
            y = CType(e, System.Windows.Forms.MouseEventArgs).Y
        ElseIf TypeOf sender Is System.Windows.Forms.Button Then
            x = CType(sender, System.Windows.Forms.Button).Width - 5
            y = CType(sender, System.Windows.Forms.Button).Height - 5
        End If
        ' A non-empty name from SetaSubMenuBotao ends the click here. Only an empty result goes on
        ' to run the item action.
        msNomeControle = moTrataMenu.SetaSubMenuBotao(menuBotao, sender, x, y)
        If msNomeControle <> "" Then
            Exit Sub
        End If
        ' The sender's name is read late-bound and mapped to its menu item name with
        ' NomeEquivalente. That way a button and its menu entry run the same Case in
        ' ItemMenuClick.
        ItemMenuClick(moTrataMenu.NomeEquivalente(CStr(sender.name)))
    End Sub
#End Region

#Region "Datagrid"

#Region "Rotinas para seleção de linhas"

    ''' <summary>
    ''' Eram dois eventos MouseDown e LostFocus que podiam ser 
    ''' chamados simultaneamente e estavam removendo o controle
    ''' duas vezes o que resultava em um erro.
    ''' Alterei para que seja removido apenas se ainda existir 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Remover_txtSelLinha()
        Try
            ' Looking the textbox up by key makes a second call a no-op when the first has already
            ' removed it.
            If Me.Controls.ContainsKey("txtSelLinha") Then
                Dim oTxtSel As Control = Me.Controls.Item("txtSelLinha")
                ' The LostFocus handler is detached before removal and disposal, so a focus change
                ' caused by the removal cannot call back into this routine.
                RemoveHandler oTxtSel.LostFocus,
                AddressOf txtSelLinha_LostFocus
                Me.Controls.Remove(oTxtSel)
                oTxtSel.Dispose()
            End If
        Catch ex As Exception
            ' Wraps the error with the same message and keeps the original as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Try
            ' A click on the control's own surface dismisses the read-only row textbox, if one is
            ' showing.
            Remover_txtSelLinha()
        Catch ex As Exception
            ' Errors in event handlers are reported through CFunGen.TrataErro instead of escaping
            ' to the caller that raised the event.
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtSelLinha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            '    remove a text que permite selecionar a linha
            Remover_txtSelLinha()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Single entry point for list actions, called with a menu or button name. Outside handlers see
    ''' MenuClick first. The built-in Select Case runs only if mbExecutaEventoMenuClick is still
    ''' True afterwards.
    ''' </summary>
    Public Sub ItemMenuClick(ByVal sToolName As String)
        Try
            mbExecutaEventoMenuClick = True
            RaiseEvent MenuClick(sToolName)
            If mbExecutaEventoMenuClick Then

                Select Case sToolName
                    Case "btnTotalizacao"
                        ' Toggles totals on and off. The menu title is changed to name the next
                        ' action, so an active total shows "Desativar Totalização".
                        mbTotalizacaoAtiva = Not mbTotalizacaoAtiva
                        If mbTotalizacaoAtiva Then
                            Me.moTrataMenu.ColecaoMenusPadraoInferior.Item("btnTotalizacao").Titulo =
                              "Desativar Totalização"
                        Else
                            Me.moTrataMenu.ColecaoMenusPadraoInferior.Item("btnTotalizacao").Titulo =
                              "Ativar Totalização"
                        End If
                        Me.TotalizarLista()
                    Case "btnSelecionarParteLinha"
                        ' Uses the first selected row. With no selected row, the indexer throws,
                        ' and the outer Catch reports it.
                        Me.SelecionarLinha(Me.AjustaIndex(dgvLista.SelectedRows.Item(0).Index, False))
                        ' Finds the bottom edge of the selected row by adding the header height
                        ' and the height of each displayed row down to and including the selected
                        ' one. Example: with Top 0, a 23-pixel header, 22-pixel rows, first
                        ' displayed row 10 and selected row 12, y = 23 + 3*22 = 89.
                        Dim y As Integer = dgvLista.Top + dgvLista.ColumnHeadersHeight
                        Dim i As Integer
                        For i = dgvLista.FirstDisplayedScrollingRowIndex To dgvLista.SelectedRows.Item(0).Index
                            y += dgvLista.Rows.Item(i).Height
                        Next
                        ' Converts from grid coordinates to this control's coordinates by adding
                        ' the panel offset. The row header width is skipped, so the textbox lines
                        ' up with the first data column.
                        Dim sel_linha_point As Point = New Point(Me.panelGrid.Left + dgvLista.Left + dgvLista.RowHeadersWidth,
                                            Me.panelGrid.Top + y)
                        Dim txt As TextBox = New TextBox
                        txt.Name = "txtSelLinha"
                        txt.BackColor = System.Drawing.SystemColors.Control
                        txt.Visible = True
                        txt.Font = Me.dgvLista.Font
                        txt.Location = sel_linha_point
                        txt.ReadOnly = True
                        txt.Width = dgvLista.Width - dgvLista.RowHeadersWidth - 10
                        txt.ScrollBars = ScrollBars.Horizontal
                        ' Joins the values of the visible cells, each followed by " ; ", including
                        ' after the last one. Hidden columns are left out.
                        For Each celula As DataGridViewCell In dgvLista.SelectedRows.Item(0).Cells
                            If celula.Visible Then
                                txt.Text += celula.Value & " ; "
                            End If
                        Next
                        txt.SelectionStart = 0
                        ' When focus leaves the textbox, Remover_txtSelLinha takes it away again.
                        ' So the textbox lasts only while it has focus.
                        AddHandler txt.LostFocus, AddressOf txtSelLinha_LostFocus
                        Me.Controls.Add(txt)
                        txt.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

                        ' Bringing the textbox to the front puts it over the grid. It must be
                        ' focused so that the next focus change raises LostFocus.
                        txt.BringToFront()
                        txt.Focus()
                    Case "btnProcurar"
                        ' Opens a modal find dialog that gets this control and the grid's column
                        ' collection.
                        Dim DLgFind As New frmPesquisarPRLista(Me, dgvLista.Columns)
                        DLgFind.ShowDialog()
                    Case "btnCopiarExcel"
                        If dgvLista.Rows.Count > 0 Then
                            Dim bExistXL As Boolean
                            Dim oApp As Object
                            Dim Type As Type
                            Try
                                ' Checks whether Excel is registered by its ProgID. Both a Nothing
                                ' result and an exception count as "not available", and then the
                                ' clipboard copy is used instead.
                                Type = System.Type.GetTypeFromProgID("Excel.Application")
                                If Not Type Is Nothing Then
                                    bExistXL = True
                                Else
                                    bExistXL = False
                                End If
                            Catch
                                bExistXL = False
                            End Try
                            If bExistXL Then
                                ' The Excel instance is created outside the inner Try. A failure
                                ' here skips the export message box and goes to the outer Catch.
                                oApp = Activator.CreateInstance(Type)
                                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                                Try
                                    Dim oWk As Object 'Workbooks.Add
                                    Dim oWS As Object 'xlWsSheeet
                                    Dim iRow As Integer
                                    Dim iCol As Int16
                                    Dim iRowCount As Integer = dgvLista.RowCount - 1
                                    Dim iColCount As Int16 = dgvLista.Columns.Count - 1
                                    oWk = oApp.Workbooks.Add
                                    oWS = oWk.GetType().InvokeMember("Worksheets",
                                                                   Reflection.BindingFlags.GetProperty, Nothing, oWk, Nothing)
                                    ' Selects and deletes every cell of the new workbook's active
                                    ' sheet before writing.
                                    oApp.Cells.Select()
                                    oApp.Cells.Delete()
                                    ' Headers go in row 1. Each column keeps its grid position, so
                                    ' a hidden grid column leaves a blank Excel column; for
                                    ' example, if grid column 1 is hidden, Excel column B stays
                                    ' empty. Excel cells are 1-based, hence iCol + 1.
                                    For iCol = 0 To iColCount
                                        If dgvLista.Columns(iCol).Visible Then
                                            oApp.Cells(1, iCol + 1).Value = dgvLista.Columns(iCol).HeaderText
                                        End If
                                    Next
                                    ' Data starts on row 2 below the headers, so grid row 0
                                    ' becomes Excel row 2. Only visible cells are written.
                                    For iRow = 0 To iRowCount
                                        For iCol = 0 To iColCount
                                            If dgvLista.Rows(iRow).Cells(iCol).Visible Then
                                                oApp.Cells(iRow + 2, iCol + 1).value = dgvLista.Rows(iRow).Cells(iCol).Value
                                            End If
                                        Next
                                    Next
                                    ' Bolds the header row and auto-fits the columns. It then
                                    ' selects A1 and shows Excel to the user.
                                    oApp.Rows("1:1").Font.FontStyle = "Bold"
                                    oApp.Rows("1:1").Font.Size = 10
                                    oApp.Cells.Columns.AutoFit()
                                    oApp.Cells.Select()
                                    oApp.Cells.EntireColumn.AutoFit()
                                    oApp.Cells(1, 1).Select()
                                    oApp.visible = True
                                Catch ex As Exception
                                    ' Export errors are shown in a message box. In every case the
                                    ' Finally block restores the cursor.
                                    MsgBox("Export Excel Error " & ex.Message)
                                Finally
                                    System.Windows.Forms.Cursor.Current = Cursors.Default
                                End Try
                            Else
                                ' Without Excel, the grid's clipboard content (what dgvLista gives
                                ' for copying) goes to the clipboard.
                                System.Windows.Forms.Clipboard.SetDataObject(Me.dgvLista.GetClipboardContent())
                            End If
                        End If
                    Case "btnCopiar"
                        If dgvLista.Rows.Count > 0 Then
                            System.Windows.Forms.Clipboard.SetDataObject(Me.dgvLista.GetClipboardContent())
                        End If
                    Case "btnImprimir"
                        ImprimirLista()
                    Case "btnAjustarColunas"
                        AjustaColunas()
                    Case "btnExcluir"
                        ' bCancelar starts False and is passed to AntesDeRemoverItem together with
                        ' the selected row index. RemoveRegistro runs only when bCancelar is True
                        ' after the event and the index passes the base check below.
                        Dim bCancelar As Boolean = False
                        Dim iLinha As Integer = LinhaSelecionada()
                        RaiseEvent AntesDeRemoverItem(bCancelar, iLinha)
                        If bCancelar Then
                            ' And binds tighter than Or. With zero-based indexing, any index of 0
                            ' or more is removed. With one-based indexing, the index must be at
                            ' least 1; for example, index 0 is removed only in zero-based mode.
                            If LinhaColunaBaseZERO And iLinha >= 0 Or
                                Not LinhaColunaBaseZERO And iLinha > 0 Then
                                RemoveRegistro(iLinha)
                            End If
                        End If
                    Case "btnRodape"
                        ' The footer button has no built-in action. BotaoMaisClick handlers do all
                        ' the work.
                        RaiseEvent BotaoMaisClick()
                End Select
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' After storing the flag, the setter rebuilds the side buttons. It sets mbResizing before
    ''' Refresh, the same order that BotaoLocalizarVisible uses.
    ''' </summary>
    Public Property BotoesFecharAjuda() As Boolean
        Get
            Return mbBotoesFecharAjuda
        End Get
        Set(ByVal value As Boolean)
            mbBotoesFecharAjuda = value
            Me.AtualizaBotoesLaterais()
            mbResizing = True
            Me.Refresh()
        End Set
    End Property


#Region "Rodape"
    ''' <summary>
    ''' Stores the visibility, re-lays the side buttons, then sets mbResizing and redraws.
    ''' </summary>
    Public Property BotaoLocalizarVisible() As Boolean
        Get
            Return mbBotaoLocalizarVisible
        End Get
        Set(ByVal value As Boolean)
            mbBotaoLocalizarVisible = value
            Me.AtualizaBotoesLaterais()
            mbResizing = True
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Alterados os códigos para que eles apenas atuem 
    ''' no status para os botões padrões
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BotaoLocalizarEnable() As Boolean
        Get
            ' Reads and writes the button directly, with no backing field.
            Return btnLocalizar.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnLocalizar.Enabled = value
        End Set
    End Property

    Public Property BotaoLocalizarText() As String
        Get
            Return btnLocalizar.Text
        End Get
        Set(ByVal value As String)
            btnLocalizar.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The text goes on the footer button and also on its matching menu item. The menu update is
    ''' skipped while moTrataMenu is Nothing or when there is no matching item.
    ''' </summary>
    Public Property BotaoRodapeText() As String
        Get
            Return btnMaisRodape.Text
        End Get
        Set(ByVal value As String)
            btnMaisRodape.Text = value
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnMaisRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Titulo = value
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' The stored flag is applied by AjustaStatusStrip. The menu item's visibility is then copied
    ''' from the button's actual Visible value, not from value, so the menu follows whatever state
    ''' the button ends up in.
    ''' </summary>
    Public Property BotaoRodapeVisible() As Boolean
        Get
            Return mbBotaoRodapeVisible
        End Get
        Set(ByVal value As Boolean)
            mbBotaoRodapeVisible = value
            Me.AjustaStatusStrip()
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnMaisRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Visible = btnMaisRodape.Visible
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Enabled state is set on the button and mirrored on its matching menu item, when there is
    ''' one.
    ''' </summary>
    Public Property BotaoRodapeEnable() As Boolean
        Get
            Return btnMaisRodape.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnMaisRodape.Enabled = value
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnMaisRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Enabled = value
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same text syncing as the footer button, applied to the print button and its menu item.
    ''' </summary>
    Public Property BotaoImprimirText() As String
        Get
            Return btnImprimirRodape.Text
        End Get
        Set(ByVal value As String)
            btnImprimirRodape.Text = value
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnImprimirRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Titulo = value
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Same order as BotaoRodapeVisible: the flag is stored, AjustaStatusStrip runs, and then the
    ''' menu item copies the print button's resulting visibility.
    ''' </summary>
    Public Property BotaoImprimirVisible() As Boolean
        Get
            Return mbBotaoImprimirVisible
        End Get
        Set(ByVal value As Boolean)
            mbBotaoImprimirVisible = value
            Me.AjustaStatusStrip()
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnImprimirRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Visible = btnImprimirRodape.Visible
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' Enables or disables the print button and its matching menu item together.
    ''' </summary>
    Public Property BotaoImprimirEnable() As Boolean
        Get
            Return btnImprimirRodape.Enabled
        End Get
        Set(ByVal value As Boolean)
            btnImprimirRodape.Enabled = value
            If Not moTrataMenu Is Nothing Then
                Dim oItemMenu As CItemMenu
                oItemMenu = moTrataMenu.ItemMenu(moTrataMenu.NomeEquivalente(btnImprimirRodape.Name))
                If Not oItemMenu Is Nothing Then
                    oItemMenu.Enabled = value
                End If
            End If
        End Set
    End Property
#End Region

#Region "Botão Mover"
    ''' <summary>
    ''' Enables or disables the move-up button directly. No state is stored beyond the button's own
    ''' Enabled value.
    ''' </summary>
    Public Property BotaoMovCima() As Boolean
        Get
            Return Me.prBtnMovimCima.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.prBtnMovimCima.Enabled = value
        End Set
    End Property

    Public Property BotaoMovBaixo() As Boolean
        Get
            Return Me.prBtnMovimBaixo.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.prBtnMovimBaixo.Enabled = value
        End Set
    End Property
#End Region

#End Region

#Region "Botão Ok e Cancelar"
    ''' <summary>
    ''' The value is always stored, but it reaches btnFechar only when gbDialogo is set. Outside
    ''' dialog mode, btnFechar is left unchanged.
    ''' </summary>
    Public Property BotaoOkEnabled() As Boolean
        Get
            Return mbBotaoOkEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbBotaoOkEnabled = Value
            If gbDialogo Then btnFechar.Enabled = mbBotaoOkEnabled
        End Set
    End Property

    ''' <summary>
    ''' Same rule as BotaoOkEnabled: the title is stored every time but copied to btnFechar only in
    ''' dialog mode.
    ''' </summary>
    Public Property BotaoOkTitulo() As String
        Get
            Return msBotaoOkTitulo
        End Get
        Set(ByVal Value As String)
            msBotaoOkTitulo = Value
            If gbDialogo Then btnFechar.Text = msBotaoOkTitulo
        End Set
    End Property
#End Region

#Region "Funções Não Implementadas pela interface"
    ''' <summary>
    ''' These String-typed properties keep nothing. Each getter returns Nothing and each setter
    ''' throws the value away. Browsable(False) keeps them out of the designer's property grid.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property AccessibleDescription() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AccessibleName() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AccessibleRole() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AutoScrollMargin() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AutoScrollMinSize() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property AutoValidate() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property BackColor() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property BackgroundImage() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property BackgroundImageLayout() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property BorderStyle() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property CausesValidation() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property Cursor() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property Font() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property ForeColor() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property ImeMode() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads Property RightToLeft() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property UseWaitCursor() As String
        Get

        End Get
        Set(ByVal Value As String)

        End Set
    End Property
#End Region

#Region "Detalhe Tabela"

    ''' <summary>
    ''' Applies one property change from moColunasED to the grid column that has the sender's name,
    ''' based on e.Propriedade. Name and Type changes are ignored.
    ''' </summary>
    Private Sub moColunasED_ObjetoModificado(ByVal sender As ColunaED,
                                             ByVal e As ObjEDEventArgs) Handles moColunasED.ObjetoModificado
        Try
            Select Case e.Propriedade
                Case "Name"
                Case "Type"
                Case "HeaderText"
                    Me.dgvLista.Columns.Item(sender.Name).HeaderText = DirectCast(e.ValorNovo, String)
                Case "Visible"
                    Me.dgvLista.Columns.Item(sender.Name).Visible = DirectCast(e.ValorNovo, Boolean)
                Case "Ordenavel"
                    ' IIf returns an Object, so the chosen enum is converted with CInt before it
                    ' is assigned to SortMode. True gives Automatic, and False gives NotSortable.
                    Me.dgvLista.Columns.Item(sender.Name).SortMode = CInt(IIf(DirectCast(e.ValorNovo, Boolean),
                                          DataGridViewColumnSortMode.Automatic,
                                          DataGridViewColumnSortMode.NotSortable))
                Case "Width"
                    Me.dgvLista.Columns.Item(sender.Name).Width = DirectCast(e.ValorNovo, Integer)
                    ' Clears mbMudandoWidthColuna once the new width has been applied to the grid
                    ' column.
                    mbMudandoWidthColuna = False
                Case "Alinhamento"
                    Me.dgvLista.Columns.Item(sender.Name).DefaultCellStyle.Alignment = DirectCast(e.ValorNovo, DataGridViewContentAlignment)
                Case "DataPropertyName"
                    Me.dgvLista.Columns.Item(sender.Name).DataPropertyName = DirectCast(e.ValorNovo, String)
                ' AddRange rebuilds the multi-line header and returns before the shared grid
                ' Refresh.
                Case "AddRange"
                    Me.MontaCabecalhoMultiLinhas()
                    Exit Sub
                Case Else
            End Select
            Me.dgvLista.Refresh()

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub moColunasED_Clear_() Handles moColunasED.Clear_
        Try
            ' Removes every grid column, then rechecks the totalization columns against the now
            ' empty grid.
            Me.dgvLista.Columns.Clear()
            VerificarColunaComTotalizacao()
            Me.dgvLista.Refresh()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub moColunasED_Remove_(ByVal iIndex As Integer,
                                    ByVal sName As String) Handles moColunasED.Remove_
        Try
            ' Removal goes by name and only if the grid has that column, so an unknown name does
            ' nothing. iIndex is used only in the error message.
            If Me.dgvLista.Columns.Contains(sName) Then
                Me.dgvLista.Columns.Remove(sName)
                VerificarColunaComTotalizacao()
                Me.dgvLista.Refresh()
            End If
        Catch ex As Exception
            ' Failures are wrapped in a D1Exception of the MsgErro kind that names the index, with
            ' the original as the inner exception.
            Dim newEx As New D1Exception("Erro na remoção do índice " & iIndex,
                                            D1Exception.enumTipoMensagem.MsgErro, ex)
            CFunGen.TrataErro(newEx)
        End Try
    End Sub
#End Region

#Region "Totalizacao"

#End Region
End Class
