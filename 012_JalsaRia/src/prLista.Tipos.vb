Imports System.Drawing.Printing

Partial Public Class prLista
    Inherits System.Windows.Forms.UserControl

#Region " Delegates dos eventos"

    Public Delegate Sub SelectionChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub ItemCheckBoxChangedEventHandler(ByVal sender As Object, ByVal e As LinhaEventArgs)
    Public Delegate Sub BotaoLocalizarEnviaEventHandler()
    Public Delegate Sub HabilitaItensMenuListaEventHandler()
    ''' <summary>
    ''' A handler that sets the flag keeps the parent form open.
    ''' </summary>
    Public Delegate Sub BotaoOKClickEventHandler(ByRef bCancelaUnloadAutomatico As Boolean)
    ''' <summary>
    ''' A handler that sets the flag has handled the click, and the parent form stays open.
    ''' </summary>
    Public Delegate Sub BotaoCancelarClickEventHandler(ByRef bTratado As Boolean)
    Public Delegate Sub AntesAbrirSubMenuEventHandler(ByVal sToolName As String)
    ''' <summary>
    ''' A handler that sets the flag stops the printing before the preview opens.
    ''' </summary>
    Public Delegate Sub AntesIniciarImpressaoEventHandler(ByRef bCancelar As Boolean)
    Public Delegate Sub AntesDeMoverItemEventHandler(ByVal iLinhaOrigem As Integer, ByVal iLinhaDestino As Integer)
    Public Delegate Sub ListaDragLeaveEventHandler(ByVal sender As Object, ByVal e As ListaDragLeaveEventArgs)
    Public Delegate Sub ListaDragDropEventHandler(ByVal sender As Object, ByVal e As ListaDragEventArgs)
    Public Delegate Sub ListaDragOverEventHandler(ByVal sender As Object, ByVal e As ListaDragEventArgs)
    Public Delegate Sub ListClearedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub MenuClickEventHandler(ByRef texto As String)
    ''' <summary>
    ''' A handler that sets the flag to False cancels the search.
    ''' </summary>
    Public Delegate Sub ValidaEventHandler(ByRef validou As Boolean)
    Public Delegate Sub ValidaCelulaEventHandler(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
    Public Delegate Sub AntesDeRemoverItemEventHandler(ByRef bCancelar As Boolean, ByVal iLinha As Integer)
    Public Delegate Sub BotaoMaisClickEventHandler()

#End Region

#Region " Tipos"

    ''' <summary>
    ''' Obsolete settings of the list; the methods that take them do nothing.
    ''' </summary>
    Public Enum enumTipoMenuPersonalizado
        Nenhum = 0
    End Enum

    Public Enum enumIconesPreDefinidos
        Nenhum = 0
    End Enum

    ''' <summary>
    ''' An entry for AdicionaMenuArray; an entry with an empty Nome is skipped.
    ''' </summary>
    Public Structure CItemMenuStruct
        Public Nome As String
        Public ItemMenu As CItemMenu
    End Structure

    ''' <summary>
    ''' The column tree of the multi-line header and its depth.
    ''' </summary>
    Public Class ArvoreCabecalho
        Public Arvore As TreeNode
        Public Profundidade As Integer
    End Class

    ''' <summary>
    ''' A row given in the caller's numbering.
    ''' </summary>
    Public Class LinhaEventArgs
        Inherits EventArgs

        Private miLinha As Integer

        Public Sub New(ByVal iLinha As Integer)
            miLinha = iLinha
        End Sub

        Public ReadOnly Property Linha() As Integer
            Get
                Return miLinha
            End Get
        End Property
    End Class

    ''' <summary>
    ''' What a drag out of the list carries: the grid indexes of the dragged rows and the list they
    ''' come from. The drop side reads it under the format "JalsaRia.prLista+ListaDragInfo".
    ''' </summary>
    Public Class ListaDragInfo
        Private moItens As ArrayList
        Private moLista As prLista

        Public Sub New(ByVal oItens As ArrayList, ByVal oLista As prLista)
            moItens = oItens
            moLista = oLista
        End Sub

        Public ReadOnly Property Itens() As ArrayList
            Get
                Return moItens
            End Get
        End Property

        Public ReadOnly Property Lista() As prLista
            Get
                Return moLista
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A drag over or a drop on the list. The grid's own arguments go along, so a handler can set
    ''' their Effect.
    ''' </summary>
    Public Class ListaDragEventArgs
        Inherits EventArgs

        Private moDragEventArgs As DragEventArgs
        Private moInfo As ListaDragInfo

        Public Sub New(ByVal e As DragEventArgs, ByVal oInfo As ListaDragInfo)
            moDragEventArgs = e
            moInfo = oInfo
        End Sub

        Public ReadOnly Property DragEventArgs() As DragEventArgs
            Get
                Return moDragEventArgs
            End Get
        End Property

        Public ReadOnly Property Info() As ListaDragInfo
            Get
                Return moInfo
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Raised when a drag is about to leave the list. The drag starts with AllowedEffects, which a
    ''' handler may narrow.
    ''' </summary>
    Public Class ListaDragLeaveEventArgs
        Inherits EventArgs

        Private moInfo As ListaDragInfo
        Private miAllowedEffects As DragDropEffects

        Public Sub New(ByVal oInfo As ListaDragInfo, ByVal iAllowedEffects As DragDropEffects)
            moInfo = oInfo
            miAllowedEffects = iAllowedEffects
        End Sub

        Public ReadOnly Property Info() As ListaDragInfo
            Get
                Return moInfo
            End Get
        End Property

        Public Property AllowedEffects() As DragDropEffects
            Get
                Return miAllowedEffects
            End Get
            Set(ByVal value As DragDropEffects)
                miAllowedEffects = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The drag prepared by MouseDown and started by the next MouseMove. A structure, so the list
    ''' holds it without creating it.
    ''' </summary>
    Private Structure ListaDragDropMouseMove
        Public info As ListaDragInfo
        Public evArgs As ListaDragLeaveEventArgs
        Public used As Boolean

        Public Sub Clear()
            info = Nothing
            evArgs = Nothing
            used = False
        End Sub
    End Structure

#End Region

#Region "Totalizacao"

    Private Const LINHA_TOTALIZADOR As String = "TOTALIZADOR"

    ''' <summary>
    ''' True when the grid row holds the totals, which is marked by the Tag "TOTALIZADOR". An
    ''' index outside the grid gives False.
    ''' </summary>
    Private Function VerificarLinhaTotalizador(ByVal iIndex As Integer) As Boolean
        If iIndex < 0 Or iIndex >= dgvLista.RowCount Then Return False
        Dim oTag As Object = dgvLista.Rows(iIndex).Tag
        Return TypeOf oTag Is String AndAlso CStr(oTag) = LINHA_TOTALIZADOR
    End Function

    ''' <summary>
    ''' Takes any totals row off, and, with totalization on, appends a new one with the sum of
    ''' every Somatorio column. Cells that are not numeric count as zero.
    ''' </summary>
    Private Sub TotalizarLista()
        Try
            For iLinha As Integer = dgvLista.RowCount - 1 To 0 Step -1
                If VerificarLinhaTotalizador(iLinha) Then dgvLista.Rows.RemoveAt(iLinha)
            Next

            If Not mbTotalizacaoAtiva Or ContaItens() = 0 Or dgvLista.ColumnCount = 0 Then Exit Sub

            Dim iLinhaTotal As Integer = dgvLista.Rows.Add()
            Dim oLinhaTotal As DataGridViewRow = dgvLista.Rows(iLinhaTotal)
            oLinhaTotal.Tag = LINHA_TOTALIZADOR
            oLinhaTotal.ReadOnly = True
            oLinhaTotal.DefaultCellStyle.Font = New Font(dgvLista.Font, FontStyle.Bold)

            For Each oColuna As ColunaED In moColunasED
                If oColuna.Somatorio And dgvLista.Columns.Contains(oColuna.Name) Then
                    Dim dTotal As Double = 0
                    For iLinha As Integer = 0 To iLinhaTotal - 1
                        Dim oValor As Object = dgvLista(oColuna.Name, iLinha).Value
                        If oValor IsNot Nothing AndAlso IsNumeric(oValor) Then dTotal += CDbl(oValor)
                    Next
                    oLinhaTotal.Cells(oColuna.Name).Value = FormatarConteudo(CStr(dTotal), oColuna.Name)
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the value to the column's total; a negative value takes it off. Without a totals row
    ''' the whole list is totalized again.
    ''' </summary>
    Private Sub AtualizarTotalColuna(ByVal valor As Object, ByVal coluna As Object)
        Try
            Dim iLinhaTotal As Integer = -1
            For iLinha As Integer = dgvLista.RowCount - 1 To 0 Step -1
                If VerificarLinhaTotalizador(iLinha) Then
                    iLinhaTotal = iLinha
                    Exit For
                End If
            Next
            If iLinhaTotal < 0 Then
                TotalizarLista()
                Exit Sub
            End If

            Dim oCelula As DataGridViewCell = dgvLista.Rows(iLinhaTotal).Cells(coluna)
            Dim dTotal As Double = 0
            If oCelula.Value IsNot Nothing AndAlso IsNumeric(oCelula.Value) Then dTotal = CDbl(oCelula.Value)
            If valor IsNot Nothing AndAlso IsNumeric(valor) Then dTotal += CDbl(valor)
            oCelula.Value = FormatarConteudo(CStr(dTotal), dgvLista.Columns(oCelula.ColumnIndex).Name)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Numbers of a currency column get two decimals and thousand separators; numbers of a column
    ''' with a Mascara get that mask. Anything else, and text that is not numeric, stays as it is.
    ''' </summary>
    Private Function FormatarConteudo(ByVal conteudo As String, ByVal coluna As Object) As String
        Try
            Dim sNome As String = If(TypeOf coluna Is String, CStr(coluna), dgvLista.Columns(CInt(coluna)).Name)
            If Not moColunasED.Contains(sNome) Or Not IsNumeric(conteudo) Then Return conteudo

            Dim oColuna As ColunaED = moColunasED(sNome)
            Select Case oColuna.Tag
                Case BaseColunaED.enTypeTag.Moeda, BaseColunaED.enTypeTag.Moeda_V99,
                     BaseColunaED.enTypeTag.Currency, BaseColunaED.enTypeTag.Currency_V99
                    Return Format(CDbl(conteudo), "#,##0.00")
                Case Else
                    If oColuna.Mascara <> "" Then Return Format(CDbl(conteudo), oColuna.Mascara)
            End Select
            Return conteudo
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Impressao"

    ''' <summary>
    ''' Opens the print preview of the list. Automatico prints landscape when the visible columns
    ''' are wider than the printable width of a portrait page.
    ''' </summary>
    Public Sub ImprimirLista()
        Try
            Dim bCancelar As Boolean = False
            RaiseEvent AntesIniciarImpressao(bCancelar)
            If bCancelar Then Exit Sub

            Dim bPaisagem As Boolean
            Select Case miOrientacaoImpressao
                Case enOrientacaoImpressao.Retrato
                    bPaisagem = False
                Case enOrientacaoImpressao.Paisagem
                    bPaisagem = True
                Case Else
                    Dim iLargura As Integer = 0
                    For Each oColuna As DataGridViewColumn In dgvLista.Columns
                        If oColuna.Visible Then iLargura += oColuna.Width
                    Next
                    Dim oPagina As PageSettings = PrintDocument1.DefaultPageSettings
                    bPaisagem = iLargura > oPagina.PaperSize.Width - oPagina.Margins.Left - oPagina.Margins.Right
            End Select
            PrintDocument1.DefaultPageSettings.Landscape = bPaisagem

            Dim oPreview As New PrintPreviewDialog
            With oPreview
                .Document = PrintDocument1
                .WindowState = FormWindowState.Normal
                .Text = "Impressão de " & IIf(msCabecalhoTituloImpressao <> "", msCabecalhoTituloImpressao, Me.Name)
                .ShowDialog()
            End With
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
