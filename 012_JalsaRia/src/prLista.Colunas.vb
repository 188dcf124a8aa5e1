' Keeps the list control's DataGridView columns in step with its ColunaED collection, paints
' grouped parent titles over the header for multi-line headers, and lays out the status strip with
' its item count. Adding or inserting into moColunasED raises Add_ or Insert_, which AddColunas
' turns into grid columns and then re-checks the totalization menu button. The Colunas setter
' resets each column's grouping fields before refilling the collection, so the tree helpers
' (MontaArvoreCabecalho, AcharNo, BuscaFolhas, SetaColIniFim) can rebuild the parent/child ranges
' from ColunaPai names. AjustaStatusStrip and the RowsAdded/RowsRemoved handlers share the
' singular/plural counter words and the rule that a totals row is not counted.
Option Explicit On

Imports System.Drawing.Printing
Imports System.ComponentModel

Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

#Region "Variaveis Internas"
#End Region

#Region "Propriedades Internas"

#End Region

#Region "Eventos de Edicao"

    ''' <summary>
    ''' Every Add on moColunasED, including those made by the Colunas setter, ends here, so the
    ''' collection drives the grid and a column is never added to dgvLista directly.
    ''' </summary>
    Private Sub moColunasED_Add_(ByVal oColunaED As ColunaED) Handles moColunasED.Add_
        AddColunas(oColunaED)
    End Sub

    ''' <summary>
    ''' Uses the collection's insert position as the grid position, so grid column order follows
    ''' collection order only while both are changed together.
    ''' </summary>
    Private Sub moColunasED_Insert_(ByVal iIndex As Integer, ByVal oColunaED As ColunaED) Handles moColunasED.Insert_
        AddColunas(oColunaED, iIndex)
    End Sub

    ''' <summary>
    ''' Creates one grid column from a ColunaED and places it at iIndex, or at the end when iIndex
    ''' keeps its default of -1; any Type outside the three known ones falls back to a text box
    ''' column.
    ''' </summary>
    Private Sub AddColunas( _
            ByVal oColED As ColunaED, _
            Optional ByVal iIndex As Integer = -1)
        Try
            Dim oColuna As DataGridViewColumn
            Select Case oColED.Type
                Case BaseColunaED.enTypeColunm.CheckBox
                    oColuna = New DataGridViewCheckBoxColumn
                Case BaseColunaED.enTypeColunm.comboBox
                    oColuna = New DataGridViewComboBoxColumn
                Case BaseColunaED.enTypeColunm.TextBox
                    oColuna = New DataGridViewTextBoxColumn
                Case Else
                    oColuna = New DataGridViewTextBoxColumn
            End Select
            oColuna.Name = oColED.Name
            oColuna.HeaderText = oColED.HeaderText
            oColuna.Visible = oColED.Visible
            ' IIf evaluates both branches and returns Object, hence the CType; Ordenavel True
            ' gives Automatic sorting, False gives NotSortable.
            oColuna.SortMode = CType(IIf(oColED.Ordenavel, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable), DataGridViewColumnSortMode)
            oColuna.Width = oColED.Width
            oColuna.ReadOnly = oColED.ReadOnly
            ' With CheckBoxes on, the first column also holds the box (DesenhaItensChecked), which
            ' the grid's sizing to the cells' contents leaves out: it keeps at least its width.
            If mbCheckBoxes AndAlso Me.dgvLista.Columns.Count = 0 Then oColuna.MinimumWidth = oColED.Width
            oColuna.DefaultCellStyle.Alignment = oColED.Alinhamento
            oColuna.Tag = oColED.Tag
            oColuna.DataPropertyName = oColED.DataPropertyName
            ' Any index of 0 or more inserts, so 0 puts the column first; only negative values
            ' append.
            If iIndex > -1 Then
                Me.dgvLista.Columns.Insert(iIndex, oColuna)
            Else
                Me.dgvLista.Columns.Add(oColuna)
            End If
            ' Runs after every single add, so the totalization button reflects the whole set each
            ' time, not just the column just added.
            VerificarColunaComTotalizacao()
            Me.dgvLista.Refresh()
        Catch ex As Exception
            ' Errors are handed to TrataErro instead of propagating back into the collection's
            ' event raiser.
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the totalization button, then shows it if at least one column has Somatorio set; an
    ''' empty collection leaves it hidden.
    ''' </summary>
    Private Sub VerificarColunaComTotalizacao()
        Try
            ' Habilita o botao Totalizacao no menu de processos da lista
            ItemMenu("btnTotalizacao").Visible = False
            For Each oColunaED As ColunaED In Me.moColunasED
                If oColunaED.Somatorio Then
                    ItemMenu("btnTotalizacao").Visible = True
                End If
            Next
        Catch ex As Exception
            ' Rethrows with the same message and the original as inner exception, the pattern used
            ' throughout this file; callers such as AddColunas catch it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Configuracoes da lista"

    ''' <summary>
    ''' Content serialization makes the designer write out the column items instead of a reference,
    ''' and Editor_prList is used to edit them; reading the getter also stores
    ''' enTipoEdicaoPrList.Colunas in the shared gTipoEdicaoPrList as a side effect.
    ''' </summary>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
    Editor(GetType(Editor_prList), _
    GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property Colunas() As ListaColunaED
        Get
            gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas
            Return Me.moColunasED
        End Get
        Set(ByVal Value As ListaColunaED)
            Try
                ' The multi-line flag is taken from the incoming list and applied before the
                ' collection is cleared and refilled.
                Me.CabecalhoMultiLinha = (Value.CabecalhoMultiLinha <> 0)
                Me.moColunasED.Clear()
                For Each oColED As ColunaED In Value
                    ' Resetting ColunaInicial and ColunaFinal to -1 matters because SetaColIniFim
                    ' only recomputes a child whose two fields are both -1; stale ranges from an
                    ' earlier layout would otherwise be kept.
                    oColED.ColunaInicial = -1
                    oColED.ColunaFinal = -1
                    oColED.Nivel = 0
                    ' Each Add raises Add_, so the grid column is created here, one by one, in the
                    ' incoming order.
                    Me.moColunasED.Add(oColED)
                Next
                ' Called once all grid columns exist, so names can be resolved to grid column
                ' indexes.
                MontaCabecalhoMultiLinhas()
                Me.Refresh()
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Builds a new list holding the ColunaED of each visible grid column, in the grid's Columns
    ''' collection order and looked up by column name, with the same base-index setting as the list.
    ''' </summary>
    Public ReadOnly Property ColunasVisiveis() As ListaColunaED
        Get
            Dim oColunasED As ListaColunaED
            Try
                oColunasED = New ListaColunaED
                oColunasED.SetaBaseIndiceZERO(Me.m_linhaColunaBaseZERO)
                For Each oColuna As DataGridViewColumn In Me.dgvLista.Columns
                    If oColuna.Visible Then
                        oColunasED.Add(Me.moColunasED(oColuna.Name))
                    End If
                Next
                Return oColunasED
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    Public Property CabecalhoMultiLinha() As Boolean
        Get
            ' The flag is stored as a Short; any nonzero value reads as True.
            Return (Me.moColunasED.CabecalhoMultiLinha <> 0)
        End Get
        Set(ByVal value As Boolean)
            Try
                ' CShort of a Boolean gives -1 for True and 0 for False, so only those two values
                ' are stored here.
                Me.moColunasED.CabecalhoMultiLinha = CShort(value)
                ' Header height and wrap mode are set first, then the multi-line header is built
                ' on top of them.
                AjustaCabecalhoColunas()
                MontaCabecalhoMultiLinhas()
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Only acts while headers are shown. Multi-line mode fixes the height at
    ''' miAlturaCabecalhoLista times the depth (at least 1), e.g. 20 × 3 = 60 pixels, and turns
    ''' wrapping off; single-line mode lets the header auto-size and wrap.
    ''' </summary>
    Private Sub AjustaCabecalhoColunas()
        If dgvLista.ColumnHeadersVisible Then
            If moColunasED.CabecalhoMultiLinha <> 0 Then
                dgvLista.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                dgvLista.ColumnHeadersHeight = miAlturaCabecalhoLista * CType(IIf(moColunasED.Profundidade > 0, moColunasED.Profundidade, 1), Integer)
                dgvLista.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
            Else
                dgvLista.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
                dgvLista.ColumnHeadersHeight = miAlturaCabecalhoLista
                dgvLista.ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            End If
            ' Not on the stored Short works as a boolean negation for the 0 and -1 the setter
            ' writes: -1 gives 0 (False), so visual styles are off in multi-line mode and the
            ' header cell style colours, which DesenhaColunaPai also paints with, take effect.
            dgvLista.EnableHeadersVisualStyles = CBool(Not moColunasED.CabecalhoMultiLinha)
        End If
    End Sub

    Public Property CabecalhoColunasVisivel() As Boolean
        Get
            Return dgvLista.ColumnHeadersVisible
        End Get

        Set(ByVal value As Boolean)
            ' AjustaCabecalhoColunas is skipped while headers are hidden, so it is re-run whenever
            ' visibility changes.
            dgvLista.ColumnHeadersVisible = value
            AjustaCabecalhoColunas()
        End Set
    End Property

    ''' <summary>
    ''' Only hides selection by giving selected cells the normal window colours and removing row
    ''' headers; the grid's selection itself is not changed here.
    ''' </summary>
    Public Property SelecaoDesabilitada() As Boolean
        Get
            Return Me.mbSelecaoDesabilitada
        End Get
        Set(ByVal value As Boolean)
            Me.mbSelecaoDesabilitada = value
            If (value) Then
                Me.dgvLista.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Window
                Me.dgvLista.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.WindowText
                Me.dgvLista.RowHeadersVisible = False
            Else
                Me.dgvLista.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
                Me.dgvLista.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
                Me.dgvLista.RowHeadersVisible = True
            End If
        End Set
    End Property

#Region "Redimensionamento Colunas Grid"

    ''' <summary>
    ''' Paints one parent title over the header cells of grid columns iColIni to iColFim, in the
    ''' band for iNivel; nothing is drawn unless iColFim is a valid column index.
    ''' </summary>
    Private Sub DesenhaColunaPai(ByVal sTitulo As String, ByVal iColIni As Integer, ByVal iColFim As Integer, ByVal iNivel As Integer, ByVal e As PaintEventArgs)
        Try
            If Me.dgvLista.Columns.Count > iColFim Then
                Dim rIni, rColuna As Rectangle
                Dim iTamTot As Integer
                Dim i As Integer
                Dim iCont As Integer

                i = 0
                ' Row index -1 addresses the header cell, and cutOverflow True returns only its
                ' displayed part, so a scrolled-off or hidden column gives an empty rectangle.
                rIni = Me.dgvLista.GetCellDisplayRectangle(iColIni + i, -1, True)
                If Me.dgvLista.Columns.Count <= iColIni + i Then Exit Sub
                ' Steps right until a column whose header is actually displayed is found, leaving
                ' without drawing if the columns run out.
                Do While rIni.Height <= 0
                    i += 1
                    If Me.dgvLista.Columns.Count <= iColIni + i Then Exit Sub
                    rIni = Me.dgvLista.GetCellDisplayRectangle(iColIni + i, -1, True)
                Loop
                iTamTot = 0
                ' Adds the displayed widths of the remaining columns in the range; columns not on
                ' screen contribute 0.
                For iCont = iColIni + i + 1 To iColFim
                    rColuna = Me.dgvLista.GetCellDisplayRectangle(iCont, -1, True)
                    iTamTot += rColuna.Width
                Next
                rIni.X -= 1
                rIni.Width += iTamTot
                ' Splits the header into equal bands. With a height of 60, Profundidade 3 and
                ' iNivel 1: height becomes 20 and Y moves down 20 × (3 − 1 − 1) = 20, the middle
                ' band; iNivel 0 lands in the bottom band.
                If Me.moColunasED.Profundidade > 0 Then
                    rIni.Height = CType(rIni.Height / Me.moColunasED.Profundidade, Integer)
                    rIni.Y += (rIni.Height * (Me.moColunasED.Profundidade - iNivel - 1))
                Else
                    rIni.Y += (rIni.Height * (iNivel - 1))
                End If
                ' Brushes, pens and the StringFormat are GDI resources, so each is disposed by
                ' Using right after drawing.
                Using oFundo As New System.Drawing.SolidBrush(Me.dgvLista.ColumnHeadersDefaultCellStyle.BackColor)
                    e.Graphics.FillRectangle(oFundo, rIni)
                End Using
                ' The border is drawn in the grid background colour, which separates neighbouring
                ' parent titles.
                Using oBorda As New Pen(Me.dgvLista.BackgroundColor)
                    e.Graphics.DrawRectangle(oBorda, rIni)
                End Using
                Using format As New StringFormat
                    format.Alignment = StringAlignment.Center
                    format.LineAlignment = StringAlignment.Center
                    Using oTexto As New SolidBrush(Me.dgvLista.ColumnHeadersDefaultCellStyle.ForeColor)
                        e.Graphics.DrawString(sTitulo, Me.dgvLista.ColumnHeadersDefaultCellStyle.Font, oTexto, rIni, format)
                    End Using
                End Using
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#Region "TabeladeCabecalho"

    ''' <summary>
    ''' Builds a tree from each column's ColunaPai name under an unnamed root node and stores each
    ''' column's depth in Nivel; Profundidade is the largest depth seen, 0 for an empty collection.
    ''' </summary>
    Private Function MontaArvoreCabecalho() As ArvoreCabecalho
        Try
            Dim oArvore As New TreeNode
            Dim nivel As Integer = 0

            Dim oTreeNode As TreeNode
            For Each oColED As ColunaED In Me.moColunasED
                oTreeNode = New TreeNode
                oTreeNode.Name = oColED.Name
                oTreeNode.Tag = oColED
                oTreeNode.Text = oColED.Name
                If oColED.ColunaPai = "" Then
                    oArvore.Nodes.Add(oTreeNode)
                Else
                    ' The parent is searched only among nodes already added, so a parent must come
                    ' before its children in the collection; if it is not found the child stays
                    ' out of the tree.
                    Dim oTreeNodeParent As TreeNode = AcharNo(oColED.ColunaPai, oArvore.Nodes)
                    If Not oTreeNodeParent Is Nothing Then oTreeNodeParent.Nodes.Add(oTreeNode)
                End If
                ' Nivel is whatever TreeNode.Level reports for the node, including a node that was
                ' left unattached.
                oColED.Nivel = oTreeNode.Level
                If oColED.Nivel > nivel Then nivel = oColED.Nivel
            Next
            Dim oArvoreCabecalho As New ArvoreCabecalho
            oArvoreCabecalho.Arvore = oArvore
            oArvoreCabecalho.Profundidade = nivel
            Return oArvoreCabecalho
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Counts levels from the other end: with Profundidade 3, level 1 maps to 3 and level 3 maps to
    ''' 1.
    ''' </summary>
    Private Function InverteNivel(ByVal iNivel As Integer) As Integer
        Try
            Return (Me.moColunasED.Profundidade - iNivel) + 1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first search by node Name: checks the current collection's keys first, then descends
    ''' into each child in order and stops at the first hit; returns Nothing when no node matches.
    ''' </summary>
    Private Function AcharNo(ByVal sKey As String, ByVal Nodes As TreeNodeCollection) As TreeNode
        Dim objTreeNode As TreeNode = Nothing
        Try
            If Nodes.ContainsKey(sKey) Then
                Return Nodes(sKey)
            Else
                Dim TreeNodeChild As TreeNode
                For Each TreeNodeChild In Nodes
                    If Not TreeNodeChild.Nodes Is Nothing Then
                        objTreeNode = AcharNo(sKey, TreeNodeChild.Nodes)
                        If objTreeNode IsNot Nothing Then Exit For
                    End If
                Next
            End If
            Return objTreeNode
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Collects the leaf ColunaED objects under Node from left to right; a childless node is its
    ''' own leaf if it carries a Tag, so the untagged root alone yields an empty list.
    ''' </summary>
    Private Function BuscaFolhas(ByVal Node As TreeNode) As ListaColunaED
        Try
            Dim oListaColED As New ListaColunaED
            oListaColED.SetaBaseIndiceZERO(Me.m_linhaColunaBaseZERO)
            If Node.Nodes.Count <> 0 Then
                Dim ChildNode As TreeNode
                For Each ChildNode In Node.Nodes
                    oListaColED.AddRange(BuscaFolhas(ChildNode).ToArray)
                Next
            Else
                If Not Node.Tag Is Nothing Then oListaColED.Add(CType(Node.Tag, ColunaED))
            End If
            Return oListaColED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Post-order pass: a leaf takes its grid column index by name for both ends, and a parent
    ''' spans from its first child's start to its last child's end. Example: children at grid
    ''' indexes 2, 3 and 4 give the parent 2 and 4.
    ''' </summary>
    Private Sub SetaColIniFim(ByVal Node As TreeNode)
        Try
            If Node.Nodes.Count > 0 Then
                Dim nodeChild As TreeNode
                For Each nodeChild In Node.Nodes
                    ' And evaluates both sides; only children with both fields still -1 are
                    ' recomputed, which is why the Colunas setter resets them.
                    If CType(nodeChild.Tag, ColunaED).ColunaInicial = -1 And CType(nodeChild.Tag, ColunaED).ColunaFinal = -1 Then
                        SetaColIniFim(nodeChild)
                    End If
                Next
                ' The untagged root gets no range; only tagged parents copy their children's ends.
                If Not Node.Tag Is Nothing Then
                    CType(Node.Tag, ColunaED).ColunaInicial = CType(Node.FirstNode.Tag, ColunaED).ColunaInicial
                    CType(Node.Tag, ColunaED).ColunaFinal = CType(Node.LastNode.Tag, ColunaED).ColunaFinal
                End If
            Else
                If Not Node.Tag Is Nothing Then
                    CType(Node.Tag, ColunaED).ColunaInicial = dgvLista.Columns(CType(Node.Tag, ColunaED).Name).Index
                    CType(Node.Tag, ColunaED).ColunaFinal = dgvLista.Columns(CType(Node.Tag, ColunaED).Name).Index
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region "Eventos Grid"

    ''' <summary>
    ''' Only in multi-line mode: invalidates the top header band (header height divided by depth, or
    ''' the whole header when depth is 0, or nothing when headers are hidden) and repaints at once
    ''' so the grouped titles follow new column widths.
    ''' </summary>
    Private Sub subRepintar()
        Try
            If CabecalhoMultiLinha Then
                Dim oRect = Me.dgvLista.DisplayRectangle
                If dgvLista.ColumnHeadersVisible Then   ' comparação para quando [CabecalhoColunasVisivel] = False
                    If Me.moColunasED.Profundidade > 0 Then
                        oRect.Height = CType(Me.dgvLista.ColumnHeadersHeight / Me.moColunasED.Profundidade, Integer)
                    Else
                        oRect.Height = Me.dgvLista.ColumnHeadersHeight
                    End If
                Else
                    oRect.Height = 0
                End If
                Me.dgvLista.Invalidate(oRect)
                Me.dgvLista.Refresh()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' While mbMudandoWidthColuna is False, the new width is copied back into the matching ColunaED
    ''' by column name and the flag is set, so later changes skip the copy until something clears
    ''' it; the repaint runs on every change.
    ''' </summary>
    Private Sub dgvLista_ColumnWidthChanged(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles dgvLista.ColumnWidthChanged
        Try
            If Not Me.mbMudandoWidthColuna Then
                Me.mbMudandoWidthColuna = True
                Me.moColunasED(e.Column.Name).Width = e.Column.Width
            End If
            subRepintar()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Barra de Status"

    Public Property BarraStatus() As Boolean
        Get
            Return Me.m_BarraStatus
        End Get
        Set(ByVal value As Boolean)
            ' Changing the bar re-runs both the side buttons layout and the strip layout.
            Me.m_BarraStatus = value
            AtualizaBotoesLaterais()
            AjustaStatusStrip()
        End Set
    End Property

    ''' <summary>
    ''' The word shown after a count of exactly one item; a change only relayouts the strip when the
    ''' bar is shown, and AjustaStatusStrip rebuilds the count text with it.
    ''' </summary>
    Public Property ContadorSingular() As String
        Get
            Return msContadorSingular
        End Get
        Set(ByVal value As String)
            Try
                If msContadorSingular <> value Then
                    msContadorSingular = value
                    If BarraStatus Then
                        AjustaStatusStrip()
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same as ContadorSingular, for every count other than one.
    ''' </summary>
    Public Property ContadorPlural() As String
        Get
            Return msContadorPlural
        End Get
        Set(ByVal value As String)
            Try
                If msContadorPlural <> value Then
                    msContadorPlural = value
                    If BarraStatus Then
                        AjustaStatusStrip()
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Public Property InfoStatus() As String
        Get
            Return Me.lblStbInfoStatus.Text
        End Get
        Set(ByVal value As String)
            Me.lblStbInfoStatus.Text = value
        End Set
    End Property

    Public Property BarraCriteriosInfoMsg() As String
        Get
            Return msBarraCriteriosInfoMsg
        End Get
        Set(ByVal value As String)
            ' Tabs are expanded before trimming, so leading and trailing tabs are removed too;
            ' comparing the normalised text means setting the same message again does nothing.
            value = Trim(Replace(value, vbTab, "    "))     ' converte tabulação em 4 espaços
            If value <> msBarraCriteriosInfoMsg Then
                msBarraCriteriosInfoMsg = value
                Me.lblPainelCriterio.Text = value
            End If
        End Set
    End Property

    Public Property CabecalhoTituloImpressao() As String
        Get
            Return msCabecalhoTituloImpressao
        End Get
        Set(ByVal value As String)
            ' Normalised the same way as BarraCriteriosInfoMsg but only stored; no label is
            ' updated here.
            value = Trim(Replace(value, vbTab, "    "))     ' converte tabulação em 4 espaços
            If value <> msCabecalhoTituloImpressao Then
                msCabecalhoTituloImpressao = value
            End If
        End Set
    End Property

#End Region

#Region "Botões Adicionais (Dialogo)"

    Public Property Dialogo() As Boolean
        Get
            Return gbDialogo
        End Get
        Set(ByVal value As Boolean)
            ' gbDialogo is updated, the side buttons are laid out again, and mbResizing is set
            ' before Refresh.
            gbDialogo = value
            AtualizaBotoesLaterais()
            mbResizing = True
            Me.Refresh()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Gives code in the same assembly direct access to the inner grid.
    ''' </summary>
    Friend ReadOnly Property dgv() As DataGridView
        Get
            Return Me.dgvLista
        End Get
    End Property

    Friend ReadOnly Property InfoItensNaLista() As String
        Get
            Return Me.lblStbItensNaLista.Text
        End Get
    End Property

    ''' <summary>
    ''' True only when the list has items and the "btnRodape" menu item is enabled and titled
    ''' "Mais", compared trimmed and case-insensitive.
    ''' </summary>
    Friend Function ListagemParcial() As Boolean
        Dim bRet As Boolean = False
        Dim oItemMenu As CItemMenu
        If ContaItens() > 0 Then
            oItemMenu = ItemMenu("btnRodape")
            If oItemMenu.Titulo.Trim.ToUpper = "Mais".ToUpper And oItemMenu.Enabled Then
                bRet = True
            End If
        End If
        Return bRet
    End Function

    ''' <summary>
    ''' Lays out the status strip. The buttons area is sized to the visible buttons, each width plus
    ''' 2 (two 24-pixel buttons give 52), right-aligned with panelGrid and placed 3 pixels above the
    ''' control's bottom.
    ''' </summary>
    Private Sub AjustaStatusStrip()
        Try
            Me.lblStbItensNaLista.Visible = Me.m_BarraStatus
            Me.lblStbInfoStatus.Visible = Me.m_BarraStatus
            Me.lblStbBotoes.Visible = Me.m_BarraStatus
            Dim iWidth As Integer
            If Me.m_BarraStatus Then
                Me.btnImprimirRodape.Visible = Me.mbBotaoImprimirVisible
                Me.btnMaisRodape.Visible = Me.mbBotaoRodapeVisible
                iWidth = 0
                If BotaoImprimirVisible Then
                    iWidth += Me.btnImprimirRodape.Size.Width + 2
                End If
                If BotaoRodapeVisible Then
                    iWidth += Me.btnMaisRodape.Size.Width + 2
                End If
                Me.lblStbBotoes.Size = New System.Drawing.Size(iWidth, Me.lblStbBotoes.Size.Height)
                Me.lblStbBotoes.Location = New System.Drawing.Point(Me.panelGrid.Location.X + Me.panelGrid.Size.Width - Me.lblStbBotoes.Size.Width, Me.Size.Height - Me.lblStbBotoes.Height - 3)

                Me.lblStbInfoStatus.Top = Me.lblStbBotoes.Top
                ' The info label stretches from its own left edge to 2 pixels before the buttons
                ' area.
                Me.lblStbInfoStatus.Size = New System.Drawing.Size(Me.lblStbBotoes.Location.X - Me.lblStbInfoStatus.Location.X - 2, Me.lblStbInfoStatus.Size.Height)
                Me.lblStbItensNaLista.Top = Me.lblStbBotoes.Top

                ' When totalization is on, the last row holds totals and is not counted as an
                ' item, with a floor of 0 as in RowsRemoved.
                If TotalizacaoAtiva Then
                    ' Example: 5 rows with totalization on shows "4 " plus the plural word; a
                    ' single totals row shows 0.
                    Me.lblStbItensNaLista.Text = ((Math.Max(Me.dgvLista.Rows.Count - 1, 0)).ToString & " ") &
                                                 IIf((Me.dgvLista.Rows.Count - 1) = 1, msContadorSingular, msContadorPlural)
                Else
                    Me.lblStbItensNaLista.Text = ((Me.dgvLista.Rows.Count).ToString & " ") &
                                                 IIf(Me.dgvLista.Rows.Count = 1, msContadorSingular, msContadorPlural)
                End If

                If BotaoRodapeVisible Then
                    ' The "Mais" button sits 2 pixels inside the right end of the buttons area;
                    ' the print button goes 1 pixel to its left, or takes the right end itself
                    ' when "Mais" is hidden.
                    Me.btnMaisRodape.Location = New Point(Me.lblStbBotoes.Location.X + Me.lblStbBotoes.Size.Width - Me.btnMaisRodape.Size.Width - 2, Me.lblStbBotoes.Location.Y + 2)
                End If
                If BotaoImprimirVisible Then
                    If BotaoRodapeVisible Then
                        Me.btnImprimirRodape.Location = New System.Drawing.Point(Me.btnMaisRodape.Location.X - Me.btnImprimirRodape.Size.Width - 1, Me.lblStbBotoes.Location.Y + 2)
                    Else
                        Me.btnImprimirRodape.Location = New System.Drawing.Point(Me.lblStbBotoes.Location.X + Me.lblStbBotoes.Size.Width - Me.btnImprimirRodape.Width - 2, Me.lblStbBotoes.Location.Y + 2)
                    End If
                End If
                ' The grid panel ends 5 pixels above the status strip; without the bar it extends
                ' to the control's bottom.
                Me.panelGrid.Size = New System.Drawing.Size(Me.panelGrid.Size.Width, Me.lblStbBotoes.Location.Y - Me.panelGrid.Location.Y - 5)
            Else
                Me.panelGrid.Size = New System.Drawing.Size(Me.panelGrid.Size.Width, Me.Size.Height - Me.panelGrid.Location.Y)
                Me.btnImprimirRodape.Visible = False
                Me.btnMaisRodape.Visible = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub dgvLista_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles dgvLista.RowsAdded
        ' Any exception in this handler is caught and ignored, so a failure here does not reach
        ' the code adding rows.
        Try
            ' The new-row placeholder shown when AllowUserToAddRows is on is not counted. Example:
            ' RowCount 6 with placeholder and totalization on gives 5, then the label shows 4.
            Dim iTotal = CInt(IIf(dgvLista.AllowUserToAddRows, dgvLista.RowCount - 1, dgvLista.RowCount))

            If TotalizacaoAtiva Then
                Me.lblStbItensNaLista.Text = ((iTotal - 1).ToString & " ") &
                                             IIf((Me.dgvLista.Rows.Count - 1) = 1, msContadorSingular, msContadorPlural)
            Else
                Me.lblStbItensNaLista.Text = ((iTotal).ToString & " ") &
                                             IIf(Me.dgvLista.Rows.Count = 1, msContadorSingular, msContadorPlural)
            End If

            ' The lower menu and the event-driven menu items are refreshed after every count
            ' change, since their state can depend on the number of rows.
            Me.moTrataMenu.RefreshListaMenuInferior()
            Me.HabilitarItensMenuEvento()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dgvLista_RowsRemoved(ByVal sender As Object, ByVal e As DataGridViewRowsRemovedEventArgs) Handles dgvLista.RowsRemoved
        Try

            ' Counted like RowsAdded, except that with totalization on the result is kept at 0 or
            ' more.
            Dim iTotal = CInt(IIf(dgvLista.AllowUserToAddRows, dgvLista.RowCount - 1, dgvLista.RowCount))
            If TotalizacaoAtiva Then
                iTotal -= 1
                If iTotal < 0 Then iTotal = 0
                Me.lblStbItensNaLista.Text = ((iTotal).ToString & " ") &
                                             IIf(Me.dgvLista.Rows.Count - 1 = 1, msContadorSingular, msContadorPlural)
            Else
                Me.lblStbItensNaLista.Text = ((iTotal).ToString & " ") &
                                             IIf(Me.dgvLista.Rows.Count = 1, msContadorSingular, msContadorPlural)
            End If

            Me.moTrataMenu.RefreshListaMenuInferior()
            Me.HabilitarItensMenuEvento()
        Catch ex As Exception
        End Try
    End Sub

End Class
