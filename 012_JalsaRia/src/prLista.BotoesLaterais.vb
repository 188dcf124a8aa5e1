' Lays out the list control's side column of buttons and its footer around the grid, and provides
' grid helpers for clearing, counting, selecting and sorting rows. AtualizaBotoesLaterais first
' places the movement buttons and footer labels according to m_botoesMovimentoItens. It then
' places the criteria buttons and the stack of close/OK, cancel, help and search buttons, and
' carries a running Y into AtualizaBotoesLateraisInterno. That helper stacks the menu-generated
' buttons from three collections in a fixed order. LimpaLista and the SelectionChanged handler
' share mbExecutandoClearSelection, so selection logic is skipped while rows are being removed.
' Row indices exchanged with callers pass through AjustaIndex before touching the grid.
Imports System.Drawing.Printing
Imports System.Math
Imports JalsaRia.CFun
Imports JalsaRia.CClassExtend


Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

#Region "Propriedades Privadas"
    ''' <summary>
    ''' The order of steps matters. btnFechar is positioned first because its X is reused by the
    ''' criteria buttons, the dialog stack and every menu button. Both movement buttons are hidden
    ''' up front and made visible again only in the two side modes, so NaoMostrar leaves them
    ''' hidden.
    ''' </summary>
    Private Sub AtualizaBotoesLaterais()
        Try

            Dim iAlturaBtnMovCima As Integer = AlturaBtnMovCima()
            ' The down button's Y is derived from the up button's Y, so the two heights must be
            ' computed in this order.
            Dim iAlturaBtnMovBaixo As Integer = AlturaBtnMovBaixo(iAlturaBtnMovCima)
            ' The side column is the up button's width plus a 5-pixel gap. For example, a 24-pixel
            ' button reserves 29 pixels, which is subtracted from the grid on the right side or
            ' added to its left offset.
            Dim iLarguraDosBotoesLaterais As Integer = prBtnMovimCima.Width + 5
            ' Keeps the close button 5 pixels from the control's right edge, at the fixed height
            ' miAlturaBtnFechar.
            btnFechar.Location = New Point(Me.Width - btnFechar.Size.Width - 5,  miAlturaBtnFechar)
            prBtnMovimBaixo.Visible = False
            prBtnMovimCima.Visible = False

            With Me
                Select Case m_botoesMovimentoItens
                    Case enBotoesMovimentoItens.NaoMostrar
                        panelGrid.Location = New Point(miMargemPadrao,  panelGrid.Location.Y)
                        panelGrid.Width = LarguraDoGrid
                        lblStbItensNaLista.Left = miMargemPadrao
                        lblStbInfoStatus.Location = New Point(miMargemPadrao + lblStbItensNaLista.Width,  lblStbItensNaLista.Location.Y)
                        ' The info label takes whatever width is left after the item counter, the
                        ' close button, a 12-pixel gap and the side-column width. For example, a
                        ' 600 grid with margin 8, counter 100, close 75 and side 29 gives 600 -
                        ' (8+100+75+12+29) = 376.
                        lblStbInfoStatus.Width = panelGrid.Width - (miMargemPadrao + lblStbItensNaLista.Width + btnFechar.Size.Width + 12 + iLarguraDosBotoesLaterais)
                        ' The footer buttons are chained left to right: the button strip starts 2
                        ' pixels after the info label, print sits 2 pixels inside it, and "more"
                        ' follows print 1 pixel later.
                        lblStbBotoes.Location = New Point(lblStbInfoStatus.Left + lblStbInfoStatus.Width + 2,  lblStbBotoes.Location.Y)
                        btnImprimirRodape.Location = New Point(lblStbBotoes.Location.X + 2,  btnImprimirRodape.Location.Y)
                        btnMaisRodape.Location = New Point(btnImprimirRodape.Location.X + btnImprimirRodape.Width + 1,  btnMaisRodape.Location.Y)
                    Case enBotoesMovimentoItens.BotoesNaDireita
                        prBtnMovimCima.Location = New Point(miMargemPadrao + panelGrid.Width + 5,  iAlturaBtnMovCima)
                        panelGrid.Location = New Point(miMargemPadrao,  panelGrid.Location.Y)
                        ' The grid gives up the side-column width, so the buttons below land 5
                        ' pixels right of its new edge. With margin 8, LarguraDoGrid 600 and side
                        ' 29, the grid is 571 wide and the buttons sit at X 584.
                        panelGrid.Width = LarguraDoGrid - iLarguraDosBotoesLaterais

                        prBtnMovimBaixo.Location = New Point(miMargemPadrao + panelGrid.Width + 5,  iAlturaBtnMovBaixo)
                        prBtnMovimCima.Location = New Point(miMargemPadrao + panelGrid.Width + 5,  iAlturaBtnMovCima)

                        ' Anchoring top-right keeps the buttons beside the grid's right edge when
                        ' the control is resized between layout passes.
                        prBtnMovimBaixo.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                        prBtnMovimCima.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                        lblStbItensNaLista.Location = New Point(panelGrid.Location.X,  lblStbItensNaLista.Location.Y)
                        lblStbInfoStatus.Location = New Point(lblStbItensNaLista.Location.X + lblStbItensNaLista.Width + 2,  lblStbItensNaLista.Location.Y)
                        ' Same footer formula as the no-buttons case, but with a 16-pixel gap
                        ' instead of 12.
                        lblStbInfoStatus.Width = panelGrid.Width - (miMargemPadrao + lblStbItensNaLista.Width + btnFechar.Size.Width + 16 + iLarguraDosBotoesLaterais)
                        lblStbBotoes.Location = New Point(lblStbInfoStatus.Location.X + lblStbInfoStatus.Width + 2,  lblStbBotoes.Location.Y)
                        btnImprimirRodape.Location = New Point(lblStbBotoes.Location.X + 2,  btnImprimirRodape.Location.Y)
                        btnMaisRodape.Location = New Point(btnImprimirRodape.Location.X + btnImprimirRodape.Width + 1,  btnMaisRodape.Location.Y)

                        prBtnMovimBaixo.Visible = True
                        prBtnMovimCima.Visible = True

                    Case enBotoesMovimentoItens.BotoesNaEsquerda
                        ' In left mode the grid keeps the full LarguraDoGrid width and is shifted
                        ' right by the side column, so the buttons sit at the plain margin.
                        panelGrid.Location = New Point(miMargemPadrao + iLarguraDosBotoesLaterais,  panelGrid.Location.Y)
                        prBtnMovimBaixo.Location = New Point(miMargemPadrao, iAlturaBtnMovBaixo)
                        prBtnMovimCima.Location = New Point(miMargemPadrao, iAlturaBtnMovCima)
                        prBtnMovimBaixo.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        prBtnMovimCima.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                        panelGrid.Width = LarguraDoGrid
                        ' The footer labels start at the grid's shifted X, so they stay aligned
                        ' with the grid rather than with the buttons.
                        lblStbItensNaLista.Location = New Point(panelGrid.Location.X,  lblStbItensNaLista.Location.Y)
                        lblStbInfoStatus.Location = New Point(lblStbItensNaLista.Location.X + lblStbItensNaLista.Width + 2,  lblStbItensNaLista.Location.Y)
                        lblStbInfoStatus.Width = panelGrid.Width - (miMargemPadrao + lblStbItensNaLista.Width + btnFechar.Size.Width + 16 + iLarguraDosBotoesLaterais)
                        lblStbBotoes.Location = New Point(lblStbInfoStatus.Location.X + lblStbInfoStatus.Width + 2,  lblStbBotoes.Location.Y)
                        btnImprimirRodape.Location = New Point(lblStbBotoes.Location.X + 2,  btnImprimirRodape.Location.Y)
                        btnMaisRodape.Location = New Point(btnImprimirRodape.Location.X + btnImprimirRodape.Width + 1,  btnMaisRodape.Location.Y)
                        prBtnMovimBaixo.Visible = True
                        prBtnMovimCima.Visible = True
                End Select

            End With

            ' The three criteria buttons are only placed when criteria exist; otherwise all of
            ' them are hidden.
            If TemCriterios Then
                ' VB gives And higher precedence than Or, so this reads ((close/help Or search)
                ' And bar visible) Or dialog Or side buttons. When it holds, the side column is
                ' occupied, so the show-criteria button goes left of btnFechar instead of at the
                ' control's right edge.
                If (mbBotoesFecharAjuda Or mbBotaoLocalizarVisible) And mbBarraCriteriosVisivel Or gbDialogo Or m_BotoesLaterais Then
                    btnMostraCriterios.Location = New Point(btnFechar.Location.X - btnMostraCriterios.Size.Width - miMargemPadrao,  lblPainelCriterio.Location.Y)
                    If m_botoesMovimentoItens = enBotoesMovimentoItens.BotoesNaEsquerda Then
                        ' The X is the gap between the close button and the left side column (the
                        ' up button here, the grid below), minus 2 and the button's width. The Y
                        ' bottom-aligns the hide button with BarraCriteriosAltura, and btnLimpar
                        ' sits 2 pixels to its left.
                        btnEscondeCriterios.Location = New Point(btnFechar.Location.X - prBtnMovimCima.Location.X - 2 - btnEscondeCriterios.Size.Width,  BarraCriteriosAltura - btnEscondeCriterios.Size.Height)
                        btnLimpar.Location = New Point(btnEscondeCriterios.Location.X - btnLimpar.Size.Width - 2,  btnEscondeCriterios.Location.Y)
                    Else
                        btnEscondeCriterios.Location = New Point(btnFechar.Location.X - panelGrid.Location.X - 4 - btnEscondeCriterios.Size.Width,  BarraCriteriosAltura - btnEscondeCriterios.Size.Height)
                        btnLimpar.Location = New Point(btnEscondeCriterios.Location.X - btnLimpar.Size.Width - 2,  btnEscondeCriterios.Location.Y)
                    End If
                Else
                    btnMostraCriterios.Location = New Point(Me.Width - btnMostraCriterios.Size.Width - miMargemPadrao,  lblPainelCriterio.Location.Y)
                    If m_botoesMovimentoItens = enBotoesMovimentoItens.BotoesNaEsquerda Then
                        ' Both modes use the same formula in this branch: the button is measured
                        ' from the control's right edge with an extra 4-pixel inset.
                        btnEscondeCriterios.Location = New Point(Me.Width - btnEscondeCriterios.Width - miMargemPadrao - 4,  BarraCriteriosAltura - btnEscondeCriterios.Size.Height)
                        btnLimpar.Location = New Point(btnEscondeCriterios.Location.X - btnLimpar.Size.Width - 2,  btnEscondeCriterios.Location.Y)
                    Else
                        btnEscondeCriterios.Location = New Point(Me.Width - btnEscondeCriterios.Width - miMargemPadrao - 4,  BarraCriteriosAltura - btnEscondeCriterios.Size.Height)
                        btnLimpar.Location = New Point(btnEscondeCriterios.Location.X - btnLimpar.Size.Width - 2,  btnEscondeCriterios.Location.Y)
                    End If
                End If
                ' When moTab is set, the clear and hide buttons are nudged 3 pixels further left.
                If moTab IsNot Nothing Then
                    With btnLimpar
                        .Left = .Left - 3
                    End With

                    With btnEscondeCriterios
                        .Left = .Left - 3
                    End With
                End If
                ' A visible criteria bar shows the hide button and, optionally, the clear button.
                ' A hidden bar shows only the show button.
                If mbBarraCriteriosVisivel Then
                    btnMostraCriterios.Visible = False
                    btnEscondeCriterios.Visible = True
                    btnLimpar.Visible = mbBotaoLimparVisible
                Else
                    btnMostraCriterios.Visible = True
                    btnEscondeCriterios.Visible = False
                    btnLimpar.Visible = False
                End If
            Else
                btnMostraCriterios.Visible = False
                btnEscondeCriterios.Visible = False
                btnLimpar.Visible = False
            End If
            ' iAlturaIni is the Y where the first menu-generated button will go. Each branch below
            ' sets it just under the last fixed button it leaves visible.
            Dim iAlturaIni As Integer
            ' In dialog mode btnFechar acts as OK, with a configurable caption and enabled state,
            ' and Cancel and Help stack beneath it. For example, with btnFechar at Y 10, heights
            ' of 23 and a margin of 6, Cancel lands at 39, Help at 68 and iAlturaIni becomes 97.
            If gbDialogo Then
                btnFechar.Visible = True
                btnFechar.Text = msBotaoOkTitulo
                btnFechar.Enabled = mbBotaoOkEnabled
                btnCancelar.Visible = True
                btnCancelar.Location = New Point(btnFechar.Location.X,  btnFechar.Location.Y + btnFechar.Height + miMargemPadrao)
                If mbBotoesFecharAjuda Then
                    btnAjuda.Visible = True
                    btnAjuda.Location = New Point(btnFechar.Location.X,  btnCancelar.Location.Y + btnCancelar.Height + miMargemPadrao)
                    iAlturaIni = btnAjuda.Location.Y + btnAjuda.Size.Height + miMargemPadrao
                Else
                    btnAjuda.Visible = False
                    iAlturaIni = btnCancelar.Location.Y + btnCancelar.Size.Height + miMargemPadrao
                End If
                If TemCriterios And mbBarraCriteriosVisivel Then
                    If mbBotaoLocalizarVisible Then
                        btnLocalizar.Visible = True
                        ' The search button is stacked 5 pixels below the previous button, and the
                        ' running Y then moves past it.
                        btnLocalizar.Location = New Point(btnFechar.Location.X,  iAlturaIni + 5)
                        iAlturaIni = btnLocalizar.Location.Y + btnLocalizar.Height + miMargemPadrao
                    Else
                        btnLocalizar.Visible = False
                    End If
                Else
                    btnLocalizar.Visible = False
                    ' A dialog with criteria but a hidden criteria bar hides OK, Cancel and Help.
                    ' iAlturaIni still keeps the value computed for them.
                    If TemCriterios And Not mbBarraCriteriosVisivel Then
                        btnCancelar.Visible = False
                        btnFechar.Visible = False
                        btnAjuda.Visible = False
                    End If
                End If
            Else
                ' Outside dialog mode the caption is reset to "Fechar" and Cancel is never shown.
                btnFechar.Text = "Fechar"
                btnCancelar.Visible = False
                If TemCriterios Then
                    If mbBarraCriteriosVisivel Then
                        If BotoesFecharAjuda Then
                            btnFechar.Visible = True
                            btnAjuda.Visible = True
                            btnAjuda.Location = New Point(btnFechar.Location.X,  btnFechar.Location.Y + btnFechar.Height + miMargemPadrao)
                            If mbBotaoLocalizarVisible Then
                                btnLocalizar.Visible = True
                                ' Here the search button is bottom-aligned with the criteria bar,
                                ' offset by miMargemSuperior, rather than stacked under Help.
                                btnLocalizar.Location = New Point(btnFechar.Location.X,  BarraCriteriosAltura - btnLocalizar.Size.Height + miMargemSuperior)
                                iAlturaIni = btnLocalizar.Location.Y + btnLocalizar.Height + miMargemPadrao
                            Else
                                btnLocalizar.Visible = False
                                ' Without a search button, the menu buttons start 5 pixels further
                                ' down than the usual margin below Help.
                                iAlturaIni = btnAjuda.Location.Y + btnAjuda.Height + miMargemPadrao + 5
                            End If

                        Else
                            btnFechar.Visible = False
                            btnAjuda.Visible = False
                            If mbBotaoLocalizarVisible Then
                                btnLocalizar.Visible = True
                                ' With close and help hidden, the search button takes the close
                                ' button's slot.
                                btnLocalizar.Location = New Point(btnFechar.Location.X,  btnFechar.Location.Y)
                                iAlturaIni = btnLocalizar.Location.Y + btnLocalizar.Height + miMargemPadrao
                            Else
                                btnLocalizar.Visible = False
                                ' Nothing fixed is visible, so the first menu button takes the
                                ' close button's position.
                                iAlturaIni = btnFechar.Location.Y
                            End If
                        End If
                    Else
                        btnFechar.Visible = False
                        btnAjuda.Visible = False
                        btnLocalizar.Visible = False
                        iAlturaIni = miMargemPadrao
                    End If
                Else
                    ' Without criteria, close and help appear only when both BotoesFecharAjuda and
                    ' m_BotoesLaterais are set, and a double margin separates them from the menu
                    ' buttons.
                    If BotoesFecharAjuda And m_BotoesLaterais Then
                        btnFechar.Visible = True
                        btnAjuda.Visible = True
                        btnAjuda.Location = New Point(btnFechar.Location.X,  btnFechar.Location.Y + btnFechar.Height + miMargemPadrao)
                        btnLocalizar.Visible = False
                        iAlturaIni = btnAjuda.Location.Y + btnAjuda.Size.Height + miMargemPadrao * 2
                    Else
                        btnFechar.Visible = False
                        btnAjuda.Visible = False
                        btnLocalizar.Visible = False
                        iAlturaIni = miMargemPadrao
                    End If
                End If


            End If
            ' This only pushes the start down to the grid's top; a start already below the grid
            ' top is left as is.
            If m_BotoesAlinharAoTopoDoGrid = True Then
                If iAlturaIni < panelGrid.Top Then
                    iAlturaIni = panelGrid.Top
                End If
            End If

            ' iAlturaIni is passed ByRef, so each call continues where the previous one stopped.
            ' That stacks the top standard menus, then the custom ones, then the bottom standard
            ' ones.
            AtualizaBotoesLateraisInterno(iAlturaIni, moTrataMenu.ColecaoMenusPadraoSuperior)
            AtualizaBotoesLateraisInterno(iAlturaIni, moTrataMenu.ColecaoMenusPersonalizados)
            AtualizaBotoesLateraisInterno(iAlturaIni, moTrataMenu.ColecaoMenusPadraoInferior)

            Me.Refresh()
        Catch ex As Exception

            ' Wraps the error with the same message and keeps the original as InnerException.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only items whose GerarBotao is set are touched; other items' buttons keep their current
    ''' visibility. A shown button gets the shared side width and the item's own height, is aligned
    ''' with btnFechar, and moves posY past itself plus the margin. BeginGroup adds 3 pixels first.
    ''' For example, posY 97, a group start, height 23 and margin 6 place the button at 100 and
    ''' leave posY at 129.
    ''' </summary>
    Private Sub AtualizaBotoesLateraisInterno(ByRef posY As Integer, ByVal listaItemMenu As CItemMenuLista)
        Try
            Dim bGeraBotao As Boolean
            For Each oMenu As CItemMenu In listaItemMenu
                bGeraBotao = oMenu.GerarBotao
                ' Outside design mode the mbPrefForcarBotoesLaterais preference must also allow
                ' it. In the designer the item's own flag decides alone.
                If Not CFunGen.DesignMode Then bGeraBotao = bGeraBotao And mbPrefForcarBotoesLaterais
                If bGeraBotao Then
                    ' Buttons for items that are hidden or lack permission are hidden, as are all
                    ' buttons when side buttons are off, and they do not consume vertical space.
                    If Not (m_BotoesLaterais And oMenu.Visible And oMenu.TemPermissao) Then
                        oMenu.oBotao.Visible = False
                    Else
                        If oMenu.BeginGroup Then
                            posY += 3
                        End If
                        oMenu.oBotao.Visible = True
                        oMenu.oBotao.Size = New Size(miLaguraBotoesLaterais, oMenu.AlturaBotao)
                        oMenu.oBotao.Location = New Point(btnFechar.Location.X,  posY)
                        posY = oMenu.oBotao.Location.Y + oMenu.oBotao.Height + miMargemPadrao
                    End If
                End If
            Next
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' ListCleared is raised before any check, even when the grid is already empty. The flag makes
    ''' the SelectionChanged handler ignore the events raised by Rows.Clear, and Finally resets it
    ''' even if clearing throws. The menu items are re-evaluated only when rows were actually
    ''' removed.
    ''' </summary>
    Public Sub LimpaLista()
        Try
            RaiseEvent ListCleared(Me, New EventArgs)
            If dgvLista.RowCount > 0 Then
                Me.mbExecutandoClearSelection = True
                dgvLista.Rows.Clear()
                Me.mbExecutandoClearSelection = False
                Me.HabilitarItensMenuEvento()
            End If
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        Finally
            Me.mbExecutandoClearSelection = False
        End Try
    End Sub

    Public Sub LimpaLista(ByVal bBotaoEnabled As Boolean)
        Try

            ' Sets the footer button state before clearing, so the ListCleared handlers already
            ' see it.
            Me.BotaoRodapeEnable = bBotaoEnabled
            Me.LimpaLista()
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    Public Property PermitirInclusaoLinhasPeloUsuario() As Boolean
        Get
            Return dgvLista.AllowUserToAddRows
        End Get
        Set(ByVal value As Boolean)
            dgvLista.AllowUserToAddRows = value
        End Set
    End Property
    Public Property PermitirExclusaoLinhasPeloUsuario() As Boolean
        Get
            Return dgvLista.AllowUserToDeleteRows
        End Get
        Set(ByVal value As Boolean)
            dgvLista.AllowUserToDeleteRows = value
        End Set
    End Property
    ''' <summary>
    ''' When users may add rows, the last grid row is the new-row placeholder, and it is counted
    ''' only if some cell holds non-blank text. For example, 5 rows with a blank placeholder count
    ''' as 4. Otherwise a last row tagged "TOTALIZADOR" is excluded while totalization is active.
    ''' </summary>
    Public Function ContaItens() As Integer
        Try
            If dgvLista.AllowUserToAddRows Then
                For Each oCel As DataGridViewCell In dgvLista.Rows(dgvLista.RowCount - 1).Cells
                    If oCel.Value IsNot Nothing Then
                        If oCel.Value.ToString.Trim <> "" Then
                            Return dgvLista.RowCount
                        End If
                    End If
                Next
                Return dgvLista.RowCount - 1
            Else
                If mbTotalizacaoAtiva And dgvLista.RowCount > 0 Then
                    If dgvLista.Rows(dgvLista.RowCount - 1).Tag IsNot Nothing Then
                        If dgvLista.Rows(dgvLista.RowCount - 1).Tag = "TOTALIZADOR" Then
                            Return dgvLista.RowCount - 1
                        End If
                    End If
                End If
                Return dgvLista.RowCount
            End If
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Checks every grid index from 0 to RowCount - 1 with pItemChecado and counts the true
    ''' results.
    ''' </summary>
    Public Function ContaItensChecados() As Long
        Try
            Dim lItemsChecados As Long
            lItemsChecados = 0
            For i As Integer = 0 To dgvLista.RowCount - 1
                If pItemChecado(i) Then lItemsChecados += 1
            Next
            Return lItemsChecados
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Delegates to ContaItens, so the placeholder and totals rows are excluded in the same way.
    ''' </summary>
    Public Function DgvListaNroRegistros() As Integer
        Try
            Return ContaItens()
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Public Property GridLines() As Boolean
        Get
            Return m_GridLines
        End Get
        Set(ByVal value As Boolean)
            ' The flag is stored and mapped straight to the grid's cell border style: Single when
            ' set, None when cleared.
            m_GridLines = value
            If m_GridLines Then
                dgvLista.CellBorderStyle = DataGridViewCellBorderStyle.Single
            Else
                dgvLista.CellBorderStyle = DataGridViewCellBorderStyle.None
            End If
        End Set
    End Property

    ''' <summary>
    ''' Selection events are ignored while LimpaLista clears rows. When selection is disabled, any
    ''' selection is cleared at once. The public SelectionChanged event is raised only when
    ''' mbExecutaEventoSelectChange is false. Errors are reported through TrataErro instead of being
    ''' rethrown from this event handler.
    ''' </summary>
    Private Sub dgvLista_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvLista.SelectionChanged
        Try
            If Me.mbExecutandoClearSelection Then Exit Sub
            If mbSelecaoDesabilitada Then
                dgvLista.ClearSelection()
            Else
                If Not mbExecutaEventoSelectChange Then
                    RaiseEvent SelectionChanged(Me, e)
                End If
            End If
            ' The move buttons are enabled only for a single selection: up when the adjusted index
            ' is above 0, down when it is below the last grid row.
            If Not Me.MultiSelect Or Me.LinhasSelecionadas.Count = 1 Then
                Me.BotaoMovCima = AjustaIndex(LinhaSelecionada(), True) > 0
                Me.BotaoMovBaixo = AjustaIndex(LinhaSelecionada(), True) < dgvLista.RowCount - 1
            Else
                Me.BotaoMovCima = False
                Me.BotaoMovBaixo = False
            End If
            Me.HabilitarItensMenuEvento()
        Catch ex As Exception

            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dgvLista_SortCompare(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles dgvLista.SortCompare
        Try
            Dim isData As Date
            ' Numeric comparison is tried first, then dates, then strings, and each requires both
            ' cells to parse. So "10" vs "9" gives 1 numerically, where a string compare would put
            ' "10" first, while "10" vs "abc" falls through to String.Compare.
            Dim isNumeric As Double

            'Código padrão para comparação quando o item é uma data ou um número numérico
            If Double.TryParse(CStr(e.CellValue1), isNumeric) And Double.TryParse(CStr(e.CellValue2), isNumeric) Then
                If Convert.ToDouble(e.CellValue1) > Convert.ToDouble(e.CellValue2) Then
                    e.SortResult = 1
                ElseIf Convert.ToDouble(e.CellValue1) < Convert.ToDouble(e.CellValue2) Then
                    e.SortResult = -1
                Else
                    e.SortResult = 0
                End If
            ElseIf Date.TryParse(CStr(e.CellValue1), isData) And Date.TryParse(CStr(e.CellValue2), isData) Then
                e.SortResult = DateTime.Compare(CDate(e.CellValue1), CDate(e.CellValue2))
            Else
                e.SortResult = String.Compare(CStr(e.CellValue1), CStr(e.CellValue2))
            End If

            'Verificação se é um totalizador
            ' The totals row stays last: the grid reverses SortResult in a descending sort.
            If VerificarLinhaTotalizador(e.RowIndex1) <> VerificarLinhaTotalizador(e.RowIndex2) Then e.SortResult = IIf(VerificarLinhaTotalizador(e.RowIndex1) Xor dgvLista.SortOrder = SortOrder.Descending, 1, -1)
            ' Marking the event handled makes the grid use SortResult instead of its default
            ' comparison.
            e.Handled = True
        Catch ex As Exception

            CFunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Propriedades Públicas"

    ''' <summary>
    ''' Returns the grid's own collection, whose row Index values are raw grid indices that have not
    ''' gone through AjustaIndex.
    ''' </summary>
    Public Function LinhasSelecionadas() As DataGridViewSelectedRowCollection
        Try
            Return dgvLista.SelectedRows
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns the adjusted index of the first entry in SelectedRows, or -1 when nothing is
    ''' selected.
    ''' </summary>
    Public Function LinhaSelecionada() As Integer
        Try
            If dgvLista.SelectedRows IsNot Nothing Then
                If dgvLista.SelectedRows.Count > 0 Then
                    Return AjustaIndex(dgvLista.SelectedRows.Item(0).Index)
                Else
                    Return -1
                End If
            Else
                Return -1
            End If
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Public Function LinhaSelecionada(ByVal index As Integer) As DataGridViewRow
        Try
            If dgvLista.SelectedRows IsNot Nothing Then
                ' The adjusted index is used as a position within SelectedRows, not within all
                ' grid rows.
                Return dgvLista.SelectedRows.Item(AjustaIndex(index, True))
            Else
                Return Nothing
            End If
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' The selection is cleared first so that only the requested row ends up selected. When that
    ''' row is off screen, setting FirstDisplayedCell to its first visible column scrolls it into
    ''' view.
    ''' </summary>
    Public Sub SelecionarLinha(ByVal iLinha As Integer)
        Try

            LimparSelecaoLinhas()
            dgvLista.Rows.Item(AjustaIndex(iLinha, True)).Selected = True

            If dgvLista.Rows.Item(Me.AjustaIndex(iLinha, True)).Displayed = False Then
                dgvLista.FirstDisplayedCell = dgvLista.Rows.Item(Me.AjustaIndex(iLinha, True)).Cells(funPrimeiraColunaVisivel)
            End If
        Catch ex As Exception

            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

End Class
