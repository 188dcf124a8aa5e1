' Manages a grid-based list (dgvLista) with a criteria bar above it, and keeps an optional
' totalization row in the last grid row in step with cell writes and row removals. Collapsing the
' bar finds this control's position on its parent form and hides every sibling control inside the
' criteria rectangle. Each hidden control's earlier visibility is stored in listaControles under
' its name, and expanding walks the form to restore those entries and remove them. LimpaCriterios
' resets input controls in the same region and on moTab's pages, then empties the list and runs
' the selection handler. Setting the criteria height re-lays out panelGrid through
' AjustaAlturaCriterio.
Partial Public Class prLista
    Inherits UserControl

    '---- private class scope variable declarations ----

#Region " Methods "

#Region " Métodos "

    ''' <summary>
    ''' Writes conteudo into the cell at coluna and linha, mapping linha to a grid row through
    ''' AjustaIndex(linha, True) and adding rows until that row exists. With totalization on, the
    ''' total row is detached first so new rows land before it, then re-attached at the end.
    ''' </summary>
    Public Sub AdicionaRegistro(ByVal coluna As String, ByVal linha As Integer, ByVal conteudo As String)
        Dim lineIndexSelecionado, lineIndexAfterSelecionado As Integer
        Dim linhaTotalizacao As DataGridViewRow
        Dim valorAnterior As Object = Nothing
        Try
            ' The selected row index is taken before and after the change, with -1 for no
            ' selection, so the selection handler is called only when the change moved the
            ' selection.
            If Me.dgvLista.SelectedRows.Count > 0 Then
                lineIndexSelecionado = Me.dgvLista.SelectedRows(0).Index
            Else
                lineIndexSelecionado = -1
            End If

            Me.ValidaColuna(coluna)

            If Me.mbTotalizacaoAtiva Then
                ' Example: 3 data rows plus a total row, and AjustaIndex gives 4. Removing the
                ' total row leaves RowCount 3, so the loop adds rows at indices 3 and 4, and the
                ' total row is then appended after them.
                If Me.VerificarLinhaTotalizador(Me.dgvLista.RowCount - 1) Then
                    linhaTotalizacao = Me.dgvLista.Rows(Me.dgvLista.RowCount - 1)
                    dgvLista.Rows.RemoveAt(Me.dgvLista.RowCount - 1)
                End If
            End If
            While Me.AjustaIndex(linha, True) > dgvLista.RowCount - 1
                dgvLista.Rows.Add()
            End While

            ' Empty content is stored as is, without going through FormatarConteudo.
            If conteudo <> "" Then
                conteudo = Me.FormatarConteudo(conteudo, coluna)
            End If

            ' The old value is kept only when the column is summed and the cell already holds
            ' non-empty text, so it can be taken out of the total before the new value is added.
            If Me.mbTotalizacaoAtiva AndAlso Me.moColunasED(coluna).Somatorio AndAlso Me.dgvLista(coluna, Me.AjustaIndex(linha, True)).Value IsNot Nothing AndAlso Me.dgvLista(coluna, Me.AjustaIndex(linha, True)).Value.ToString <> "" Then
                valorAnterior = Me(coluna, linha)
            End If

            Me.dgvLista(coluna, Me.AjustaIndex(linha, True)).Value = conteudo

            If Me.mbTotalizacaoAtiva Then
                If linhaTotalizacao IsNot Nothing Then
                    Me.dgvLista.Rows.Add(linhaTotalizacao)
                    If Me.moColunasED(coluna).Somatorio Then
                        If valorAnterior IsNot Nothing Then
                            ' Example: the cell held 10 and now gets 15. The total first gets -10
                            ' and then +15, a net change of +5.
                            Me.AtualizarTotalColuna(valorAnterior * -1, coluna)
                        End If
                        Me.AtualizarTotalColuna(conteudo, coluna)
                    End If
                Else
                    ' No total row was found to re-attach, so the totals are recomputed over the
                    ' whole list rather than adjusted.
                    Me.TotalizarLista()
                End If
            End If

            If Me.dgvLista.SelectedRows.Count > 0 Then
                lineIndexAfterSelecionado = Me.dgvLista.SelectedRows(0).Index
            Else
                lineIndexAfterSelecionado = -1
            End If

            If lineIndexSelecionado <> lineIndexAfterSelecionado Then
                Me.dgvLista_SelectionChanged(Me, New EventArgs)
            End If

        Catch ex As Exception
            ' Re-raises with the same message and keeps the original exception as the inner
            ' exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the list item at index, which is mapped to a grid row by AjustaIndex, and refuses to
    ''' remove the total row. Before removal, each summed column's total is reduced by that item's
    ''' value.
    ''' </summary>
    Public Sub RemoveRegistro(ByVal index As Integer)
        Try
            If Me.VerificarLinhaTotalizador(Me.AjustaIndex(index, True)) Then
                Throw New Exception("Não é permitido excluir a linha de totalização!")
            End If

            If Me.TotalizacaoAtiva Then
                ' When only one item remains, no subtraction is done: after the removal the count
                ' drops to 0, and the grid is cleared, total row included.
                If Me.ContaItens > 1 Then
                    For Each colunaAtual As ColunaED In Me.moColunasED
                        If colunaAtual.Somatorio Then
                            Me.AtualizarTotalColuna((Me(colunaAtual.Name, index) * -1), colunaAtual.Name)
                        End If
                    Next
                End If
            End If
            Me.dgvLista.Rows.RemoveAt(Me.AjustaIndex(index, True))
            If Me.TotalizacaoAtiva And Me.ContaItens = 0 Then
                dgvLista.Rows.Clear()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' After auto-sizing, each CheckBox column is widened by a further 30 pixels, so an auto-sized
    ''' width of 50 becomes 80.
    ''' </summary>
    Public Sub AjustaColunas()
        Try
            Me.dgvLista.AutoResizeColumns()
            For Each colunaAtual As ColunaED In Me.Colunas
                If colunaAtual.Type = BaseColunaED.enTypeColunm.CheckBox Then
                    dgvLista.Columns.Item(colunaAtual.Name).Width = dgvLista.Columns.Item(colunaAtual.Name).Width + 30
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The title is used as both the column Name and its header. Columns are later looked up by
    ''' name (moColunasED(coluna)), so the title is the key callers must pass.
    ''' </summary>
    Public Sub AdicionaColuna(ByVal titulo As String, ByVal tamanho As Integer)
        Dim colunaAuxED As New ColunaED
        colunaAuxED.Name = titulo
        colunaAuxED.HeaderText = titulo
        colunaAuxED.Width = tamanho

        moColunasED.Add(colunaAuxED)
    End Sub

    ''' <summary>
    ''' Collapses the criteria bar and shows lblPainelCriterio across the grid width, leaving room
    ''' for the expand button. Form controls lying over the bar area are hidden, and their
    ''' visibility is recorded so btnMostraCriterios_Click can restore it.
    ''' </summary>
    Private Sub btnEscondeCriterios_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEscondeCriterios.Click
        Dim parentControl As Control
        Try
            lblPainelCriterio.Top = miMargemPadrao
            lblPainelCriterio.Left = panelGrid.Left
            lblPainelCriterio.Width = Me.LarguraDoGrid - btnMostraCriterios.Width
            Me.MostraSemCriterios()
            lblPainelCriterio.Visible = True
            AtualizaBotoesLaterais()
            ' Redimensiona Controles associados
            Dim largura As Integer = Me.LarguraDoGrid
            Dim altura As Integer = Me.BarraCriteriosAltura
            Dim deltaX, deltaY As Integer
            ' deltaX and deltaY start at the margin and become this control's origin on the form
            ' plus that margin. Example: with the control at (20, 40) and margin m, the rectangle
            ' starts at (20+m, 40+m).
            deltaX = miMargemPadrao
            deltaY = miMargemPadrao
            ' If this control sits directly on the form, its location is added here. Otherwise
            ' VerificaFilhosControle searches nested containers for it and also records its
            ' parent.
            For Each control As Control In Me.ParentForm.Controls
                If control Is Me Then
                    deltaX += control.Location.X
                    deltaY += control.Location.Y
                    parentControl = control.Parent
                Else
                    Me.VerificaFilhosControle(control, deltaX, deltaY, parentControl)
                End If
            Next

            For Each controlAux As Control In Me.ParentForm.Controls
                ' The bounds are strict, so a control lying exactly on an edge of the rectangle is
                ' left visible.
                If controlAux.Location.X > deltaX And controlAux.Location.X < deltaX + largura And controlAux.Location.Y > deltaY And controlAux.Location.Y < deltaY + altura Then
                    Dim antigoX As Integer = controlAux.Location.X
                    Dim antigoY As Integer = controlAux.Location.Y

                    ' Only controls whose parent has the same Name as this list's parent are
                    ' hidden.
                    If controlAux.Parent.Name = parentControl.Name Then
                        listaControles.Add(controlAux.Name, controlAux.Visible)
                        controlAux.Visible = False
                        ' If hiding the control moved it, deltaX is reduced by the size of the
                        ' shift in both branches. Example: 100 to 90 gives -10, and 90 to 100 adds
                        ' (90-100), which is also -10.
                        If antigoX <> controlAux.Location.X Then
                            If antigoX > controlAux.Location.X Then
                                deltaX = deltaX - (antigoX - controlAux.Location.X)
                            Else
                                deltaX = deltaX + (antigoX - controlAux.Location.X)
                            End If
                        End If

                        If antigoY <> controlAux.Location.Y Then
                            If antigoY > controlAux.Location.Y Then
                                deltaY = deltaY - (antigoY - controlAux.Location.Y)
                            Else
                                deltaY = deltaY + (antigoY - controlAux.Location.Y)
                            End If
                        End If
                    End If
                Else
                    ' A control outside the rectangle may be a container, so its children are
                    ' tested recursively against the same rectangle.
                    VerificaLocalizacaoFilhosControle(controlAux, deltaX, deltaY, parentControl)
                End If
            Next

            ' This control's own children above the grid and starting left of its right edge are
            ' hidden too. The label and the three side buttons stay visible so the bar can be
            ' expanded or cleared.
            For Each control As Control In Me.Controls
                If control.Location.Y < Me.panelGrid.Location.Y And control.Location.X < Me.panelGrid.Location.X + Me.panelGrid.Size.Width And _
                   Not control Is Me.lblPainelCriterio And Not control Is Me.btnEscondeCriterios And Not control Is Me.btnLimpar And Not control Is Me.btnMostraCriterios Then

                    listaControles.Add(control.Name, control.Visible)
                    control.Visible = False

                End If
            Next

            Me.Refresh()
        Catch ex As Exception
            ' Errors are passed to TrataErro rather than re-thrown, since this runs as a click
            ' handler.
            TrataErro(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Depth-first search for this control among c's descendants. When found, its location is added
    ''' to x and y and its parent is stored, all ByRef so the caller sees them. The search then
    ''' carries on through the remaining siblings.
    ''' </summary>
    Private Sub VerificaFilhosControle(ByVal c As Control, ByRef x As Integer, ByRef y As Integer, ByRef parentControl As Control)
        Try
            If c.Controls IsNot Nothing Then
                For Each control As Control In c.Controls
                    If control Is Me Then
                        x += control.Location.X
                        y += control.Location.Y
                        parentControl = control.Parent
                    Else
                        VerificaFilhosControle(control, x, y, parentControl)
                    End If
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try


    End Sub

    ''' <summary>
    ''' Same hide-and-record test as the form-level loop in btnEscondeCriterios_Click, but the
    ''' rectangle uses this control's Width and Height. It recurses only into controls that fall
    ''' outside the rectangle.
    ''' </summary>
    Private Sub VerificaLocalizacaoFilhosControle(ByRef c As Control, ByRef x As Integer, ByRef y As Integer, ByVal parentControl As Control)
        Try
            If c.Location.X > x And c.Location.X < x + Me.Width And c.Location.Y > y And c.Location.Y < y + Me.Height Then
                Dim antigoX As Integer = c.Location.X
                Dim antigoY As Integer = c.Location.Y

                If c.Parent.Name = parentControl.Name Then
                    listaControles.Add(c.Name, c.Visible)
                    c.Visible = False
                    If antigoX <> c.Location.X Then
                        If antigoX > c.Location.X Then
                            x = x - (antigoX - c.Location.X)
                        Else
                            x += (antigoX - c.Location.X)
                        End If
                    End If

                    If antigoY <> c.Location.Y Then
                        If antigoY > c.Location.Y Then
                            y = y - (antigoY - c.Location.Y)
                        Else
                            y += (antigoY - c.Location.Y)
                        End If
                    End If
                End If
            Else
                If c.Controls IsNot Nothing Then
                    For Each control As Control In c.Controls
                        VerificaLocalizacaoFilhosControle(control, x, y, parentControl)
                    Next
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Restores everything hidden by the collapse with layout suspended, then re-shows the criteria
    ''' bar. The Catch also resumes layout, because an exception skips the first ResumeLayout.
    ''' </summary>
    Private Sub btnMostraCriterios_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMostraCriterios.Click
        Try
            Me.SuspendLayout()
            VerificaFilhosControleMostrar(Me.ParentForm)
            Me.ResumeLayout()

            MostraComCriterios()
        Catch ex As System.Exception
            Trataerro(ex)
            Me.ResumeLayout()
        End Try


    End Sub

    ''' <summary>
    ''' Each child whose name is recorded gets its stored visibility back, and the entry is removed
    ''' so a later collapse can add it again. The stored value is read as text: an empty string
    ''' means no entry, and the text is converted back to Boolean when assigned to Visible. Children
    ''' of a restored control are not visited.
    ''' </summary>
    Private Sub VerificaFilhosControleMostrar(ByVal c As Control)
        Try
            For Each control As Control In c.Controls
                Dim valor As String = String.Empty
                If listaControles.ContainsKey(control.Name) Then
                    valor = listaControles.Item(control.Name)
                End If

                If Not valor.Equals("") Then
                    control.Visible = valor
                    listaControles.Remove(control.Name)
                Else
                    VerificaFilhosControleMostrar(control)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#Region "Botão Limpar"

    Public Property BotaoLimparVisible() As Boolean
        Get
            Return mbBotaoLimparVisible
        End Get
        Set(ByVal valor As Boolean)
            mbBotaoLimparVisible = valor
            ' Side buttons are repositioned at once so the change shows without another layout
            ' call.
            AtualizaBotoesLaterais()
        End Set
    End Property

    Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLimpar.Click
        Try
            LimpaCriterios()
        Catch ex As System.Exception
            Trataerro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Clears every criteria input, empties the list and then runs the selection handler once. Both
    ''' flags stay True while clearing, which lets handlers set off by the resets tell this case
    ''' apart. The Finally lowers them even if a reset throws.
    ''' </summary>
    Public Sub LimpaCriterios()
        Try
            Dim width As Integer
            Dim height As Integer
            Dim deltaX As Integer
            Dim deltaY As Integer

            width = Me.LarguraDoGrid
            height = Me.BarraCriteriosAltura

            deltaX = miMargemPadrao
            deltaY = miMargemPadrao

            mbExecutaEventoSelectChange = True
            m_habilitandoItensMenu = True

            ' Under Mono a form's tabs raise SelectedIndexChanged while the form is still being
            ' built, before the list has a parent form: there is nothing of the form to clear yet.
            If Me.ParentForm IsNot Nothing Then
            ' Only the form's direct children are checked. If this control is nested inside a
            ' container, deltaX and deltaY stay at the margin.
            For Each control As Control In Me.ParentForm.Controls
                If control Is Me Then
                    deltaX += control.Location.X
                    deltaY += control.Location.Y

                End If
            Next
            For Each controlAux As Control In Me.ParentForm.Controls
                If controlAux.Location.X > deltaX And controlAux.Location.X < deltaX + width And controlAux.Location.Y > deltaY And controlAux.Location.Y < deltaY + height Then
                    LimpaCriterios(controlAux)
                End If
            Next
            End If
            ' Own children are tested in this control's coordinates, with the same width and
            ' height starting at the margin.
            For Each controlAux As Control In Me.Controls
                If controlAux.Location.X > miMargemPadrao And controlAux.Location.X < miMargemPadrao + width And controlAux.Location.Y > miMargemPadrao And controlAux.Location.Y < miMargemPadrao + height Then
                    LimpaCriterios(controlAux)
                End If
            Next

            If Not moTab Is Nothing Then
                ' Every page of moTab is cleared whatever its position.
                For Each tab As TabPage In moTab.TabPages
                    LimpaCriterios(tab)
                Next
            End If

            Me.LimpaLista()


            ' The flags are lowered before the manual SelectionChanged call, so that call runs as
            ' a normal selection change.
            mbExecutaEventoSelectChange = False
            m_habilitandoItensMenu = False

            dgvLista_SelectionChanged(Me, New EventArgs)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            mbExecutaEventoSelectChange = False
            m_habilitandoItensMenu = False
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on TypeName, which is the runtime class name as a string. A subclass with any
    ''' other name falls to Case Else, where only its children are cleared. A prTextBox also has its
    ''' Tag reset.
    ''' </summary>
    Private Sub LimpaCriterios(ByVal controlAux As Control)
        Try
            Select Case TypeName(controlAux)
                Case "ComboBox"
                    Dim combo As ComboBox
                    combo = controlAux
                    ' Both are reset so that an editable combo also loses typed text that doesn't
                    ' match any item.
                    combo.SelectedIndex = -1
                    combo.Text = String.Empty
                Case "TextBox", "MaskedTextBox"
                    controlAux.Text = String.Empty
                Case "prTextBox"
                    controlAux.Text = String.Empty
                    controlAux.Tag = Nothing
                Case "CheckBox"
                    Dim checkAux As CheckBox
                    checkAux = controlAux
                    checkAux.Checked = False
                Case "RadioButton"
                    Dim radioAux As RadioButton
                    radioAux = controlAux
                    radioAux.Checked = False
                Case Else
                    If controlAux.Controls IsNot Nothing Then
                        For Each filho As Control In controlAux.Controls
                            LimpaCriterios(filho)
                        Next

                    End If
            End Select

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region
#Region "Lblpainel"
    ''' <summary>
    ''' Clicking the collapsed label expands the bar, the same as the expand button.
    ''' </summary>
    Private Sub lblPainelCriterio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblPainelCriterio.Click
        btnMostraCriterios_Click(sender, e)
    End Sub
#End Region

#Region "TemCriterios"
    ''' <summary>
    ''' Setting this shows or hides the criteria bar immediately; mbResizing is set before the grid
    ''' is redrawn.
    ''' </summary>
    Public Property TemCriterios() As Boolean
        Get
            Return m_temCriterios
        End Get
        Set(ByVal valor As Boolean)
            m_temCriterios = valor
            Try
                If valor = True Then
                    Me.MostraComCriterios()
                Else
                    Me.MostraSemCriterios()
                End If
                Me.mbResizing = True
                Me.dgvLista.Refresh()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private Sub MostraSemCriterios()
        Dim alturaTemp, alturaPainelTemp As Integer
        Try
            alturaTemp = IIf(m_BarraStatus, (lblStbItensNaLista.Top - 3), (lblStbItensNaLista.Top - lblStbItensNaLista.Height - 3))

            ' Caso o lblPainelCriterio não esteja visível o espaço deve ser reservado para o grid.
            alturaPainelTemp = IIf(Me.TemCriterios, lblPainelCriterio.Height + lblPainelCriterio.Top + miMargemPadrao, miMargemPadrao)
            mbBarraCriteriosVisivel = False
            lblPainelCriterio.Visible = False
            ' Example: with margin 5, the label's top is 5 (set when collapsing), so a label 20
            ' high puts the grid at Y 30. Without criteria, the grid moves up to Y 5.
            panelGrid.Location = New Point(miMargemPadrao, alturaPainelTemp)

            AtualizaBotoesLaterais()

            AjustaStatusStrip()
            dgvLista.Refresh()
            If moFrameSubLista IsNot Nothing Then
                moFrameSubLista.location = panelGrid.Location
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the collapsed label, marks the bar visible and lets AjustaAlturaCriterio place the
    ''' grid below the bar.
    ''' </summary>
    Private Sub MostraComCriterios()
        Try
            mbBarraCriteriosVisivel = True
            lblPainelCriterio.Visible = False
            AtualizaBotoesLaterais()
            AjustaAlturaCriterio()


            AjustaStatusStrip()


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Public access to the criteria height, with the same minimum and re-layout as
    ''' BarraCriteriosAltura.
    ''' </summary>
    Public Property AlturaCriterio() As Integer
        Get
            Return Me.BarraCriteriosAltura
        End Get
        Set(ByVal valor As Integer)
            Me.BarraCriteriosAltura = valor
        End Set
    End Property

    Private Property BarraCriteriosAltura() As Integer
        Get
            Return m_alturaCriterio
        End Get
        Set(ByVal valor As Integer)
            ' Clamped to at least 80, so 50 becomes 80 while 120 is kept. Each set re-lays out the
            ' grid.
            If valor > 80 Then
                m_alturaCriterio = valor
            Else
                m_alturaCriterio = 80
            End If
            Try
                ' Antes essa variável era uma altura fixa, agora depende do conteúdo definido no ide do VS.
                ' Tem que ser dinâmica
                Me.AjustaAlturaCriterio()


            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private ReadOnly Property BarraCriteriosLargura() As Integer
        Get
            ' If any button is shown on the right, or the list is used as a dialog, the bar ends
            ' before btnFechar. Otherwise it runs to the control's width less the margin and 1
            ' pixel.
            If Me.mbBotoesFecharAjuda Or mbBotaoLocalizarVisible Or gbDialogo Or m_BotoesLaterais Then
                Return (Me.btnFechar.Location.X - miMargemPadrao - 1)
            Else
                Return (Me.Width - miMargemPadrao - 1)
            End If
        End Get
    End Property

    Private ReadOnly Property LarguraDoGrid() As Integer
        Get
            ' VB gives Not precedence over And, and And over Or. So the grid stops at btnFechar
            ' only when side buttons are on and either they are forced or there are no criteria
            ' and the close/help buttons are shown.
            If m_BotoesLaterais And (Me.mbPrefForcarBotoesLaterais Or Not Me.TemCriterios And BotoesFecharAjuda) Then
                Return (btnFechar.Location.X - panelGrid.Location.X - miMargemPadrao)
            Else
                Return (Me.Width - panelGrid.Location.X - miMargemPadrao)
            End If
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Puts the grid 5 pixels plus the margin below the criteria bar and stretches it down to the
    ''' status reference line. Example: bar 80, margin 5, BarraStatus on with status top 400 gives
    ''' alturaTemp 395, grid Y 90 and height 305, so it ends at 395.
    ''' </summary>
    Private Sub AjustaAlturaCriterio()
        Dim alturaTemp As Integer
        Try
            ' A altura referente pode ser o painel ou o topo da barra status
            alturaTemp = IIf(BarraStatus, (lblStbItensNaLista.Top - miMargemPadrao), (lblStbItensNaLista.Top + lblStbItensNaLista.Height - miMargemPadrao))
            panelGrid.Location = New Point(panelGrid.Location.X, Me.BarraCriteriosAltura + miMargemPadrao + 5)
            panelGrid.Height = alturaTemp - Me.BarraCriteriosAltura - miMargemPadrao - 5
            ' Como precisa do espaço do botão de fechar, sempre será preciso verificar a situação da larguara
            AtualizaBotoesLaterais()
            dgvLista.Refresh()
            If moFrameSubLista IsNot Nothing Then
                moFrameSubLista.location = panelGrid.Location
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Event MenuClick As MenuClickEventHandler

    Public Event Valida As ValidaEventHandler

    Public Event ValidaCelula As ValidaCelulaEventHandler

    ''' <summary>
    ''' Only editable columns are checked. Summed or numeric-tagged columns reject non-empty,
    ''' non-numeric text by cancelling and throwing, so Trataerro shows the message and ValidaCelula
    ''' isn't raised. Otherwise subscribers may cancel through ValidaCelula, and menu items are
    ''' enabled only if the edit is still accepted.
    ''' </summary>
    Private Sub dgvLista_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvLista.CellValidating
        Try
            If Me.moColunasED(dgvLista.Columns(e.ColumnIndex).Name).ReadOnly = False Then

                If (Me.moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Somatorio Or (Me.moColunasED(dgvLista.Columns(e.ColumnIndex).Name).Tag.Equals(BaseColunaED.enTypeTag.Numero))) And _
                   Not (e.FormattedValue Is Nothing) AndAlso Not (e.FormattedValue.Equals("")) AndAlso Not IsNumeric(e.FormattedValue) Then
                    e.Cancel = True
                    Throw New Exception("O valor digitado é inválido!")
                End If
                RaiseEvent ValidaCelula(Me, e)


                If e.Cancel = False Then
                    HabilitarItensMenuEvento()
                End If
            End If
        Catch ex As System.Exception
            Trataerro(ex)
        End Try
    End Sub

#Region "Cell Content Click"
#End Region

    ''' <summary>
    ''' Runs BotaoLocalizar and sends any error to Trataerro instead of letting it leave the click
    ''' handler.
    ''' </summary>
    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        Try
            BotaoLocalizar()
        Catch ex As Exception
            Trataerro(ex)
        End Try
    End Sub

#End Region

#Region "EventArgs"

#End Region

End Class
