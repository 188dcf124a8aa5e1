' Draws and hit-tests the checkbox column and checkbox headers of the dgvLista grid inside
' prLista, searches and sorts its rows, and offers get_/set_ accessors for cells, columns, tags
' and selection. Painting and the mouse handler compute the checkbox image's vertical offset by
' the same alignment rule, and a click inside that area flips pItemChecado. Row and column numbers
' from callers go through AjustaIndex(…, True) before reaching the grid, and grid positions handed
' back go through AjustaIndex(…, False). A search either selects the next match and returns the
' row to resume from, or moves every match to the top of the grid.
Imports System.ComponentModel

Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

#Region "Variáveis Privadas"

#End Region

#Region "Propriedades de Design"

    ''' <summary>
    ''' Setting True also moves focus to btnLocalizar before the flag is stored; the control is then
    ''' repainted.
    ''' </summary>
    Public Property BotaoLocalizarDefault() As Boolean
        Get
            Return Me.bBotaoLocalizarDefault
        End Get
        Set(ByVal value As Boolean)
            If value = True Then btnLocalizar.Focus()
            bBotaoLocalizarDefault = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Message 258 is the Windows WM_CHAR message, whose WParam holds the typed character code, so
    ''' Enter and Escape are caught as characters before child controls see them.
    ''' </summary>
    Protected Overrides Function ProcessKeyPreview(ByRef m As System.Windows.Forms.Message) As Boolean

        If m.Msg = 258 Then
            If m.WParam.ToInt32 = Keys.Enter Then
                ' Enter runs the search button's action whether or not BotaoLocalizarDefault is
                ' set.
                Me.BotaoLocalizar()
            End If
            If m.WParam.ToInt32 = Keys.Escape Then
                Me.Remover_txtSelLinha()
            End If

        End If

        ' The base call still runs after Enter or Escape is handled, so the key is not swallowed.
        Return MyBase.ProcessKeyPreview(m)
    End Function
    ''' <summary>
    ''' Builds a caption from ContadorPlural. For example, "Clientes listados" becomes "clientes "
    ''' after lower-casing and removing "listados", giving "Lista de clientes ". A new line and
    ''' moTrataMenu's permission text are added only when that text is not empty.
    ''' </summary>
    Public Function InfoPermissao() As String
        Dim sInfoTemp As String
        Dim sInfoPermissao As String
        sInfoTemp = Me.ContadorPlural.ToLower().Replace("listados", "")
        sInfoTemp = "Lista de " & sInfoTemp
        sInfoPermissao = moTrataMenu.InfoPermissao()
        If sInfoPermissao <> "" Then
            sInfoTemp = sInfoTemp & vbCrLf & sInfoPermissao
        End If
        Return sInfoTemp
    End Function
#End Region


#Region "Manipuladores de Eventos do Controle"

    ''' <summary>
    ''' Toggles a row's check only when the click lands inside the checkbox image of column 0, and
    ''' only if checkboxes are enabled. The hit area starts 2 pixels from the cell's left edge and
    ''' is one image wide. Its top depends on the default alignment: bottom-aligned styles use
    ''' height − font height − 2, middle-aligned styles use (height − font height) \ 2, and
    ''' top-aligned styles use 2. For example, a 22-pixel row with a 13-pixel font and middle
    ''' alignment gives a top of 4.
    ''' </summary>
    Private Sub dgvLista_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvLista.CellMouseUp
        Dim iInicial, iLargura, iTop, iFinal, iDif As Integer
        Dim [Rectangle] As Rectangle

        If mbCheckBoxes = False Then Exit Sub

        If e.ColumnIndex = 0 Then
            iInicial = 2
            Dim oImg As Image = My.Resources.imgMarcarGridView
            iLargura = iInicial + oImg.Width
            Rectangle = dgvLista.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            iDif = Rectangle.Height - dgvLista.DefaultCellStyle.Font.Height - 2
            If dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter _
                Or dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft _
                Or dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight _
            Then
                Rectangle = dgvLista.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
                iDif = (Rectangle.Height - dgvLista.DefaultCellStyle.Font.Height) \ 2
            ElseIf dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopCenter _
                Or dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopLeft _
                Or dgvLista.DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight _
            Then
                iDif = 2
            End If
            iTop = iDif
            iFinal = iTop + oImg.Height
            ' The image is fetched only for its size and is released right after.
            oImg.Dispose()
            If e.Location.X >= iInicial And e.Location.X <= iLargura And e.Location.Y >= iTop And e.Location.Y <= iFinal Then
                ' The click position is relative to the cell, which is why the bounds above start
                ' near 0 rather than at the cell's screen rectangle.
                Me.pItemChecado(e.RowIndex) = Not Me.pItemChecado(e.RowIndex)
                dgvLista.PerformLayout()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Routes header cells of CheckBox-typed columns to DesenhaItensCabecalho and data cells of
    ''' column 0 to DesenhaItensChecked when checkboxes are on.
    ''' </summary>
    Private Sub dgvLista_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgvLista.CellPainting
        Dim [Rectangle] As Rectangle
        If e.ColumnIndex >= 0 Then
            If e.RowIndex = -1 AndAlso Colunas(AjustaIndex(e.ColumnIndex, False)).Type = BaseColunaED.enTypeColunm.CheckBox Then
                DesenhaItensCabecalho(sender, e)
            ElseIf e.ColumnIndex = 0 And e.RowIndex >= 0 And mbCheckBoxes = True Then
                DesenhaItensChecked(sender, e)
            End If
            ' With a multi-line header, only the lower half of each header cell is repainted, and
            ' the default painting is suppressed. For a 40-pixel header, the rectangle moves down
            ' 20 and is 20 high. This runs after the checkbox header drawing, so it paints over
            ' that drawing's lower half.
            If Me.CabecalhoMultiLinha = True Then
                If e.RowIndex = -1 Then
                    Rectangle = e.CellBounds
                    Rectangle.Y += e.CellBounds.Height / 2
                    Rectangle.Height = e.CellBounds.Height / 2
                    e.PaintBackground(Rectangle, True)
                    e.PaintContent(Rectangle)
                    e.Handled = True
                End If
            End If
        End If
    End Sub
#End Region

#Region "Subs e Funções Privadas"

    ''' <summary>
    ''' Paints a header cell with a check/uncheck image chosen by mbMarcar, followed by the header
    ''' text. The cell's default parts are painted first without the content foreground, so the
    ''' grid's own header text does not appear under the custom text.
    ''' </summary>
    Private Sub DesenhaItensCabecalho(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)
        Dim iLeft, iTop As Integer
        Dim img As Image
        Dim r1, r2 As Rectangle
        Dim oTexto As Object
        Dim oColED As ColunaED
        If mbMarcar Then
            img = CType(My.Resources.ResourceManager.GetObject("imgMarcarGridView"), Image)
        Else
            img = CType(My.Resources.ResourceManager.GetObject("imgDesmarcarGridView"), Image)
        End If

        e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not (DataGridViewPaintParts.ContentForeground))

        r1 = e.CellBounds
        r1.Width = img.Width
        r1.Height = img.Height
        r2 = e.CellBounds

        ' VB's / gives a Double that is rounded on assignment. A 24-pixel cell with a 13-pixel
        ' image gives 12 − 6.5 = 5.5, which is stored as 6.
        iTop = e.CellBounds.Height / 2
        iTop = iTop - (r1.Height / 2)
        r1.Y = iTop
        r2.Y = iTop

        oColED = Colunas(AjustaIndex(e.ColumnIndex, False))

        ' This is a rough estimate of 5 pixels per character. When the text looks too wide for the
        ' cell, the text box is raised 5 pixels.
        If oColED.HeaderText.Length * 5 > r2.Width Then r2.Y = iTop - 5

        r2.Height = r2.Height - r1.Y
        ' When the header has no text, the image alone is placed by the column's horizontal
        ' alignment: centred on the cell, 3 pixels from the right edge, or 3 pixels from the left.
        ' When there is text, the image always sits 3 pixels from the left with the text after it.
        If oColED.HeaderText.Trim = String.Empty Then
            r2.Width = 0
            If oColED.Alinhamento = DataGridViewContentAlignment.BottomCenter Or oColED.Alinhamento = DataGridViewContentAlignment.MiddleCenter Or oColED.Alinhamento = DataGridViewContentAlignment.TopCenter Then
                iLeft = e.CellBounds.Left + (e.CellBounds.Width / 2)
                iLeft = iLeft - ((r1.Width + r2.Width) / 2)
            ElseIf oColED.Alinhamento = DataGridViewContentAlignment.BottomRight Or oColED.Alinhamento = DataGridViewContentAlignment.MiddleRight Or oColED.Alinhamento = DataGridViewContentAlignment.TopRight Then
                iLeft = e.CellBounds.Left + e.CellBounds.Width
                iLeft = iLeft - r1.Width - r2.Width - 3
            Else
                iLeft = e.CellBounds.Left + 3
            End If
        Else
            iLeft = e.CellBounds.Left + 3
        End If

        r1.X = iLeft
        ' The text starts 5 pixels after the image and is narrowed by the image width plus 3.
        r2.X = r1.X + r1.Width + 5
        r2.Width = r2.Width - r1.Width - 3

        ' Text is drawn only when the cell is at least 20 pixels wider than the image. Otherwise
        ' the image is moved to the left edge.
        If e.CellBounds.Width >= (r1.Width + 20) Then
            oTexto = New SolidBrush(e.CellStyle.ForeColor)
            e.Graphics.DrawString(oColED.HeaderText, e.CellStyle.Font, oTexto, r2)
            CType(oTexto, SolidBrush).Dispose()
        Else
            r1.X = e.CellBounds.Left + 3
        End If

        If e.CellBounds.Width >= (r1.Width + 5) Then e.Graphics.DrawImage(img, r1)
        img.Dispose()

        e.Handled = True
    End Sub

    ''' <summary>
    ''' Paints a checkbox data cell entirely by hand: background, optional grid lines, check image
    ''' and truncated text. The background uses e.CellStyle.BackColor in both selection states, and
    ''' only the text brush switches to SelectionForeColor for selected cells.
    ''' </summary>
    Private Sub DesenhaItensChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)

        Dim oWindowColor, oForeColor As SolidBrush
        Dim oLinePen As Pen
        Dim oDefaultCellStyle As DataGridViewCellStyle
        Dim ajustaAlinhamento As Integer
        Dim [Rectangle] As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 4, e.CellBounds.Height - 4)

        oWindowColor = New SolidBrush(Me.dgvLista.GridColor)

        If (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then
            oDefaultCellStyle = e.CellStyle
            oForeColor = New SolidBrush(e.CellStyle.SelectionForeColor)
        Else
            oDefaultCellStyle = e.CellStyle
            oForeColor = New SolidBrush(e.CellStyle.ForeColor)
        End If

        oLinePen = New Pen(oWindowColor)

        Try
            Using oBackColor As New SolidBrush(oDefaultCellStyle.BackColor)
                e.Graphics.FillRectangle(oBackColor, e.CellBounds)
            End Using
            ' Only the bottom and right edges are drawn in GridColor, so neighbouring cells supply
            ' the other two.
            If Me.m_GridLines Then
                e.Graphics.DrawLine(oLinePen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(oLinePen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
            End If

            ' The default is bottom placement, which middle- and top-aligned styles override. This
            ' is the same rule the mouse handler uses to find the image.
            ajustaAlinhamento = e.CellBounds.Y + e.CellBounds.Height - e.CellStyle.Font.Height - 2
            If e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Or e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft Or e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then
                ajustaAlinhamento = e.CellBounds.Y + (e.CellBounds.Height - e.CellStyle.Font.Height) \ 2
            ElseIf e.CellStyle.Alignment = DataGridViewContentAlignment.TopCenter Or e.CellStyle.Alignment = DataGridViewContentAlignment.TopLeft Or e.CellStyle.Alignment = DataGridViewContentAlignment.TopRight Then
                ajustaAlinhamento = e.CellBounds.Y + 2
            End If


            If e.ColumnIndex <> 0 Then Stop
            Dim bItemSelecionado As Boolean = pItemChecado(e.RowIndex)
            ' Leaving here still runs the Finally block, so the brushes and pen are disposed.
            If e.ColumnIndex <> 0 Then Exit Sub
            If bItemSelecionado Then
                Using oImg As Image = My.Resources.imgMarcarGridView
                    e.Graphics.DrawImage(oImg, e.CellBounds.X + 2, ajustaAlinhamento)
                End Using
            Else
                Using oImg As Image = My.Resources.imgDesmarcarGridView
                    e.Graphics.DrawImage(oImg, e.CellBounds.X + 2, ajustaAlinhamento)
                End Using
            End If

            If e.Value IsNot Nothing Then
                Dim sTexto As String
                Dim tamanhoTexto As SizeF
                sTexto = CStr(e.Value)
                tamanhoTexto = e.Graphics.MeasureString(sTexto, e.CellStyle.Font)
                ' The checkbox takes the first 18 pixels, so the text is cut two characters at a
                ' time until it plus "..." fits the remaining width, or fewer than two are left.
                If tamanhoTexto.Width > e.CellBounds.Width - 18 Then
                    Do While sTexto.Length >= 2
                        sTexto = sTexto.Substring(0, sTexto.Length - 2)
                        tamanhoTexto = e.Graphics.MeasureString(sTexto & "...", e.CellStyle.Font)
                        If tamanhoTexto.Width <= e.CellBounds.Width - 18 Then
                            sTexto = sTexto & "..."
                            Exit Do
                        End If
                    Loop
                End If
                e.Graphics.DrawString(sTexto, e.CellStyle.Font, oForeColor, e.CellBounds.X + 18, ajustaAlinhamento)
            End If

            ' Marking the event handled keeps the grid from painting the cell again over this
            ' drawing.
            e.Handled = True
        Finally
            oLinePen.Dispose()
            oWindowColor.Dispose()
            oForeColor.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Exceptions are passed to CFunGen.TrataErro, so they do not escape the grid's event.
    ''' </summary>
    Private Sub dgvLista_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles dgvLista.Scroll
        Try
            subRepintar()
        Catch oEx As Exception
            Call CFunGen.TrataErro(oEx)
        End Try
    End Sub

    ''' <summary>
    ''' The multi-line header relies on a full refresh after layout so its halves are repainted.
    ''' </summary>
    Private Sub dgvLista_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles dgvLista.Layout
        Try
            If Me.CabecalhoMultiLinha = True Then
                dgvLista.Refresh()
            End If
        Catch oEx As Exception
            Call CFunGen.TrataErro(oEx)
        End Try
    End Sub

    ''' <summary>
    ''' Normalises both strings in the same order (accents removed, then upper-cased) before a
    ''' substring test. Wrapping both in "#" turns the test into a whole-cell match. For example,
    ''' "ana" against "Ana Maria" matches by default, but with bPalavraInteira "#ANA#" is not found
    ''' in "#ANA MARIA#". A "#" inside the cell text can still act as a boundary.
    ''' </summary>
    Private Function CompararTextoDaPesquisa(ByVal sPesquisa As String, ByVal sCelula As String, ByVal bPalavraInteira As Boolean, ByVal bDifMaiusMinus As Boolean, ByVal bConsiderarAcentos As Boolean) As Boolean
        Try
            If bConsiderarAcentos = False Then
                sPesquisa = TiraAcentoTexto(sPesquisa)
                sCelula = TiraAcentoTexto(sCelula)
            End If
            If bDifMaiusMinus = False Then
                sPesquisa = sPesquisa.ToUpper()
                sCelula = sCelula.ToUpper()
            End If
            If bPalavraInteira = True Then
                sPesquisa = "#" & sPesquisa & "#"
                sCelula = "#" & sCelula & "#"
            End If

            Return sCelula.Contains(sPesquisa)
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Function

#End Region

#Region "Métodos de Pesquisa"
    ''' <summary>
    ''' Searches every column from the first row.
    ''' </summary>
    Public Function PesquisarItem(ByVal sPesquisa As String) As Object
        Return PesquisarItem(sPesquisa, "TODAS AS COLUNAS")
    End Function

    ''' <summary>
    ''' Converts the caller's column number to the grid column's name. The start row stays in the
    ''' caller's numbering and is converted inside the main overload.
    ''' </summary>
    Public Function PesquisarItem(ByVal sPesquisa As String, ByVal iColuna As Integer, Optional ByVal bDiferenciarMaiuscMinusc As Boolean = False, Optional ByVal bProcurarConteudoInteiro As Boolean = False, Optional ByVal bConsideraAcentos As Boolean = False, Optional ByVal iApartirItem As Long = 0) As Object
        ValidaColuna(iColuna)
        Return PesquisarItem(sPesquisa, Me.dgvLista.Columns(AjustaIndex(iColuna, True)).Name.ToString(), bProcurarConteudoInteiro, bDiferenciarMaiuscMinusc, bConsideraAcentos, False, iApartirItem)
    End Function

    Public Function PesquisarItem(ByVal sPesquisa As String, ByVal sColuna As String) As Object
        ' AjustaIndex(0, False) expresses the grid's first row in the caller's numbering, which
        ' the main overload converts back.
        Return PesquisarItem(sPesquisa, sColuna, False, False, False, False, AjustaIndex(0, False))
    End Function

    ' The flags without a start row: the search starts at the first row, as above.
    Public Function PesquisarItem(ByVal sPesquisa As String, ByVal sColuna As String, ByVal bPalavraInteira As Boolean, Optional ByVal bDifMaiusMinus As Boolean = False, Optional ByVal bConsiderarAcentos As Boolean = False, Optional ByVal bAgrupar As Boolean = False) As Boolean
        Return PesquisarItem(sPesquisa, sColuna, bPalavraInteira, bDifMaiusMinus, bConsiderarAcentos, bAgrupar, AjustaIndex(0, False))
    End Function

    ''' <summary>
    ''' In single mode, the first matching row at or after iLinhaInicial is selected alone, and
    ''' iLinhaInicial is advanced past it so the next call continues from there. In grouped mode,
    ''' every matching row is collected, once per row, and moved to the top. A column name of "TODAS
    ''' AS COLUNAS", in any case, checks every cell. Search text and cell text are both trimmed. A
    ''' single-mode search with no match returns False and leaves iLinhaInicial unchanged.
    ''' </summary>
    Public Function PesquisarItem(ByVal sPesquisa As String, ByVal sColuna As String, ByVal bPalavraInteira As Boolean, ByVal bDifMaiusMinus As Boolean, ByVal bConsiderarAcentos As Boolean, ByVal bAgrupar As Boolean, ByRef iLinhaInicial As Integer) As Boolean
        Dim iIndex As Integer
        Dim LstIndex As List(Of Integer)
        Dim oGridLn As DataGridViewRow
        Dim oGridCell As DataGridViewCell
        Try
            ' Stops the selection timer first so a pending timed selection does not override the
            ' row this search selects.
            miLinhaTimerSelecao = -1
            Me.Timer1.Stop()

            LstIndex = New List(Of Integer)
            For iIndex = AjustaIndex(iLinhaInicial, True) To Me.ContaItens() - 1
                oGridLn = Me.dgvLista.Rows(iIndex)
                If sColuna.ToUpper() <> "TODAS AS COLUNAS" Then
                    If oGridLn.Cells(sColuna).Value IsNot Nothing AndAlso CompararTextoDaPesquisa(sPesquisa.Trim(), oGridLn.Cells(sColuna).Value.ToString().Trim(), bPalavraInteira, bDifMaiusMinus, bConsiderarAcentos) Then
                        If bAgrupar Then
                            LstIndex.Add(oGridLn.Index)
                        Else
                            Me.LimparSelecaoLinhas()
                            Me.SelecionarLinha(oGridLn.Index)
                            iLinhaInicial = AjustaIndex(iIndex + 1, False)
                            Return True
                        End If
                    End If
                Else
                    For Each oGridCell In oGridLn.Cells
                        If oGridCell.Value IsNot Nothing Then
                            If CompararTextoDaPesquisa(sPesquisa.Trim(), oGridCell.Value.ToString().Trim(), bPalavraInteira, bDifMaiusMinus, bConsiderarAcentos) Then
                                If bAgrupar Then
                                    LstIndex.Add(oGridLn.Index)
                                    Exit For
                                Else
                                    Me.LimparSelecaoLinhas()
                                    Me.SelecionarLinha(oGridLn.Index)
                                    iLinhaInicial = AjustaIndex(iIndex + 1, False)
                                    Return True
                                End If
                            End If
                        End If
                    Next
                End If
            Next
            If bAgrupar Then
                ' After a grouped search, the start row is set to the caller's form of grid index
                ' −1.
                iLinhaInicial = AjustaIndex(-1, False)
                If LstIndex.Count > 0 Then
                    Return AgruparPesquisa(LstIndex)
                Else
                    Return False
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Moves the listed rows to the top in list order. With ascending indexes [3, 5], row 3 is
    ''' removed and inserted at 0, which leaves row 5 in place; row 5 is then moved to 1. This holds
    ''' only while the indexes ascend, as the search produces them.
    ''' </summary>
    Private Function AgruparPesquisa(ByVal lstIndex As List(Of Integer)) As Boolean
        Dim i As Integer
        Dim oGridLn As DataGridViewRow
        Dim iIndex As Integer
        Try
            i = 0
            For Each iIndex In lstIndex
                oGridLn = Me.dgvLista.Rows(iIndex)
                Me.dgvLista.Rows.RemoveAt(iIndex)
                Me.dgvLista.Rows.Insert(i, oGridLn)
                i = i + 1
            Next
            Me.LimparSelecaoLinhas()
            ' With multi-select, the whole block of moved rows is selected; otherwise only the
            ' first row is.
            If Me.MultiSelect = True Then
                Me.SelecionarLinha(0, lstIndex.Count - 1)
            Else
                Me.SelecionarLinha(0)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub OrdenarColuna(ByVal iIndex As Integer, Optional ByVal bAscendente As Boolean = True)
        Try
            ' IIf returns Object, which is converted to ListSortDirection for Sort.
            Me.dgvLista.Sort(Me.dgvLista.Columns(AjustaIndex(iIndex, True)), _
                             IIf(bAscendente, ListSortDirection.Ascending, ListSortDirection.Descending))
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub OrdenarColuna(ByVal sName As String, Optional ByVal bAscendente As Boolean = True)
        Try
            ' The name's position in moColunasED is turned into the caller's numbering, which the
            ' integer overload converts back to a grid column.
            OrdenarColuna(AjustaIndex(Me.moColunasED.IndexOf(sName), False), bAscendente)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    Public Event AntesDeRemoverItem As AntesDeRemoverItemEventHandler
    Public Event BotaoMaisClick As BotaoMaisClickEventHandler

    'novos métodos
    Public Sub set_ListItem(ByVal iLinha As Integer, ByVal iColuna As Integer, ByVal sValor As String)
        ' The method takes the row first, but the default indexer takes the column first.
        Me(iColuna, iLinha) = sValor
    End Sub

    Public Sub set_ListItem(ByVal iLinha As Integer, ByVal sColuna As String, ByVal sValor As String)
        Me(sColuna, iLinha) = sValor
    End Sub

    Public Sub set_ListItem(ByVal iLinha As Integer, ByVal iColuna As Integer, ByVal dValor As Double)
        ' Numbers are stored as text through ToString, which uses the current culture's
        ' formatting.
        Me(iColuna, iLinha) = dValor.ToString()
    End Sub

    Public Sub set_ListItem(ByVal iLinha As Integer, ByVal iColuna As Integer, ByVal iValor As Long)
        Me(iColuna, iLinha) = iValor.ToString()
    End Sub

    Public Function get_ListItem(ByVal iLinha As Integer, Optional ByVal iColuna As Integer = -1) As String
        ' A negative column means the first column in the caller's numbering: 0 when
        ' LinhaColunaBaseZERO is set, otherwise 1.
        If iColuna < 0 Then
            If Me.LinhaColunaBaseZERO Then
                iColuna = 0
            Else
                iColuna = 1
            End If
        End If
        Return Me(iColuna, iLinha)
    End Function

    Public Function get_ListItem(ByVal iLinha As Integer, ByVal sColuna As String) As String
        Return Me(sColuna, iLinha)
    End Function

    ''' <summary>
    ''' Refuses to change the totals row. Otherwise it gives the cell a new font built from the
    ''' grid's default font as either Bold or Regular, so other style flags of that font are
    ''' dropped.
    ''' </summary>
    Public Sub set_ListItemBold(ByVal iLinha As Integer, ByVal iColuna As Integer, ByVal bValor As Boolean)
        If VerificarLinhaTotalizador(AjustaIndex(iLinha, True)) = True Then
            Throw New System.Exception("Não é permitido modificar a linha de totalização!")
        Else
            Me.dgvLista.Item(AjustaIndex(iColuna, True), AjustaIndex(iLinha, True)).Style.Font = New System.Drawing.Font(Me.dgvLista.DefaultCellStyle.Font, CType(IIf(bValor, FontStyle.Bold, FontStyle.Regular), FontStyle))
        End If
    End Sub

    Public Function get_ListItemBold(ByVal iLinha As Integer, ByVal iColuna As Integer) As Boolean
        ' Reads InheritedStyle, so boldness set on the row, the column or the grid's default also
        ' counts.
        Return Me.dgvLista.Item(AjustaIndex(iColuna, True), AjustaIndex(iLinha, True)).InheritedStyle.Font.Bold
    End Function

    Public Sub set_ListSelected(ByVal iColuna As Integer, ByVal sValor As String)
        ' Works on the row returned by LinhaSelecionada.
        Me(iColuna, Me.LinhaSelecionada()) = sValor
    End Sub

    Public Function get_ListSelected(ByVal iColuna As Integer) As String
        Return Me(iColuna, Me.LinhaSelecionada())
    End Function

    Public Sub set_ListItemTag(ByVal iLinha As Integer, ByVal iColuna As Integer, ByVal sValor As String)
        Me.dgvLista.Item(AjustaIndex(iColuna, True), AjustaIndex(iLinha, True)).Tag = CType(sValor, Object)
    End Sub

    Public Function get_ListItemTag(ByVal iLinha As Integer, ByVal iColuna As Integer) As String
        ' The tag is cast to String, so a cell whose Tag holds another type throws here.
        Return CType(Me.dgvLista.Item(AjustaIndex(iColuna, True), AjustaIndex(iLinha, True)).Tag, String)
    End Function

    Public Sub set_TipoMenuPersonalizado(ByVal iTipoMenu As enumTipoMenuPersonalizado)
        'Implementação obsoleta, mantida por motivos de compatibilidade
    End Sub

    Public Sub set_IconePreDefinido(ByVal iLinha As Long, ByVal iColuna As Integer, ByVal iIcone As enumIconesPreDefinidos)
        'Implementação obsoleta, mantida por motivos de compatibilidade
    End Sub

    ''' <summary>
    ''' Without a key, the name becomes "Coluna" plus the count + 1 (with 3 columns, "Coluna4").
    ''' iAlign uses HorizontalAlignment values; anything other than Right or Center gives
    ''' MiddleLeft. The width is given in twips (1440 per inch) and converted with the control's
    ''' horizontal DPI, so 1440 at 96 DPI gives 96 pixels. A negative iInd appends the column, and
    ''' any other value inserts it at the converted position.
    ''' </summary>
    Public Sub set_ColunaAdiciona( _
            Optional ByVal iInd As Integer = -1, _
            Optional ByVal sKey As String = "", _
            Optional ByVal sText As String = "", _
            Optional ByVal iWidth As Integer = 0, _
            Optional ByVal iAlign As Short = 0, _
            Optional ByVal sTAG As String = "", _
            Optional ByVal bVisivel As Boolean = True, _
            Optional ByVal bPodeOrdenar As Boolean = True _
        )
        Dim oColumnED As New ColunaED
        If sKey = "" Then
            sKey = "Coluna" & (Me.moColunasED.Count + 1).ToString()
        End If

        oColumnED.Name = sKey
        Select Case iAlign
            Case HorizontalAlignment.Right
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleRight
            Case HorizontalAlignment.Center
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleCenter
            Case Else
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleLeft
        End Select
        oColumnED.HeaderText = sText
        oColumnED.Mascara = sTAG
        oColumnED.Ordenavel = bPodeOrdenar
        Using oGraphics As Graphics = Me.CreateGraphics()
            oColumnED.Width = CInt(oGraphics.DpiX * iWidth / 1440)
        End Using
        oColumnED.Visible = bVisivel

        If iInd < 0 Then
            Me.moColunasED.Add(oColumnED)
        Else
            Me.moColunasED.Insert(AjustaIndex(iInd, True), oColumnED)
        End If
    End Sub

    ''' <summary>
    ''' The key can only be confirmed, not changed. An empty key is accepted. Every other argument
    ''' is applied even when left at its default, so omitted text, width or mask reset those fields
    ''' to empty or zero.
    ''' </summary>
    Public Sub set_ColunaAltera( _
            ByVal iInd As Integer, _
            Optional ByVal sKey As String = "", _
            Optional ByVal sText As String = "", _
            Optional ByVal iWidth As Integer = 0, _
            Optional ByVal iAlign As Short = 0, _
            Optional ByVal sTAG As String = "", _
            Optional ByVal bVisivel As Boolean = True, _
            Optional ByVal bPodeOrdenar As Boolean = True _
        )
        Dim oColumnED As ColunaED = Me.moColunasED(AjustaIndex(iInd, True))

        If sKey <> "" And sKey <> oColumnED.Name Then
            Throw New System.Exception("A chave da coluna (" & sKey & ") não pode ser alterada no prLista.NET. O código-fonte deve ser corrigido para não realizar essa alteração de chave.")
        End If

        Select Case iAlign
            Case HorizontalAlignment.Right
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleRight
            Case HorizontalAlignment.Center
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleCenter
            Case Else
                oColumnED.Alinhamento = DataGridViewContentAlignment.MiddleLeft
        End Select
        oColumnED.HeaderText = sText
        oColumnED.Mascara = sTAG
        oColumnED.Ordenavel = bPodeOrdenar
        Using oGraphics As Graphics = Me.CreateGraphics()
            oColumnED.Width = CInt(oGraphics.DpiX * iWidth / 1440)
        End Using
        oColumnED.Visible = bVisivel
    End Sub

    ''' <summary>
    ''' Returns False and leaves the array untouched when no row is selected. Otherwise the array
    ''' gets SelectedRows.Count + 2 slots, and the selected rows, in the caller's numbering, are
    ''' written from slot 1 in the order SelectedRows lists them.
    ''' </summary>
    Public Function get_IndicesSelecionados(ByRef iIndices() As Integer) As Boolean
        If dgvLista.SelectedRows.Count = 0 Then
            Return False
        Else
            ReDim iIndices(dgvLista.SelectedRows.Count + 1)
            For i As Integer = 0 To dgvLista.SelectedRows.Count - 1
                iIndices(i + 1) = AjustaIndex(dgvLista.SelectedRows.Item(i).Index, False)
            Next
        End If
        Return True
    End Function

    Private Sub prBtnMovimCima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles prBtnMovimCima.Click
        Try
            ' False moves the selected row up, and True moves it down in the handler below.
            Me.MoveLinha(Me.LinhaSelecionada(), False)
        Catch oEx As Exception
            Call CFunGen.TrataErro(oEx)
        End Try
    End Sub

    Private Sub prBtnMovimBaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles prBtnMovimBaixo.Click
        Try
            Me.MoveLinha(Me.LinhaSelecionada(), True)
        Catch oEx As Exception
            Call CFunGen.TrataErro(oEx)
        End Try
    End Sub


    ''' <summary>
    ''' When the width changes, btnFechar is shifted left by the increase so its right edge stays in
    ''' place. For example, going from 75 to 100 moves it 25 pixels left. The height is fixed at 23,
    ''' and the other side buttons copy the new size before AtualizaBotoesLaterais is called.
    ''' </summary>
    Public Property LaguraBotoesLaterais() As enLarguraBotoesLaterais
        Get
            Return miLaguraBotoesLaterais
        End Get
        Set(ByVal Value As enLarguraBotoesLaterais)
            Try
                Dim deslocamento As Integer
                If miLaguraBotoesLaterais <> Value Then
                    deslocamento = -(Value - miLaguraBotoesLaterais)
                    miLaguraBotoesLaterais = Value
                    Me.btnFechar.Size = New Size(miLaguraBotoesLaterais, 23)
                    Me.btnFechar.Left += deslocamento

                    Me.btnAjuda.Size = Me.btnFechar.Size
                    Me.btnLocalizar.Size = Me.btnFechar.Size
                    Me.btnCancelar.Size = Me.btnFechar.Size
                    AtualizaBotoesLaterais()
                End If
            Catch oEx As Exception
                Throw New Exception(oEx.Message, oEx)
            End Try
        End Set
    End Property

    Public Property OrientacaoImpressao() As enOrientacaoImpressao
        Get
            Return miOrientacaoImpressao
        End Get
        Set(ByVal value As enOrientacaoImpressao)
            miOrientacaoImpressao = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this only stores the flag; nothing is redrawn or recalculated here.
    ''' </summary>
    Public Property TotalizacaoAtiva() As Boolean
        Get
            Return mbTotalizacaoAtiva
        End Get
        Set(ByVal value As Boolean)
            mbTotalizacaoAtiva = value
        End Set
    End Property

End Class
