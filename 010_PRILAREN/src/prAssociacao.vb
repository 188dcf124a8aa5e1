''' <summary>
''' Two lists side by side: the records available (left) and the records associated (right), with
''' buttons that move the selected record from one to the other. The columns are given once for
''' both lists; the records moved since AddElementos are kept in ItensAdicionados/ItensRemovidos.
''' </summary>
Public Class prAssociacao
    Inherits UserControl

    ''' <summary>
    ''' One side of the association.
    ''' </summary>
    Public Class ListaAssociacao
        Inherits JalsaRia.prLista

        ''' <summary>
        ''' The record of row iLinha (the columns name the row's key, which the row's record holds).
        ''' </summary>
        Public Function ItemEDIndice(ByVal aColunas() As String, ByVal iLinha As Integer) As Object
            Return ItemED(iLinha)
        End Function
    End Class

    ''' <summary>
    ''' AdicionarClick is raised only after the record has already moved, and the flag its handler
    ''' sets is not read afterwards. RemoverClick is raised before the move, and a handler that sets
    ''' bCancelarEvento to True keeps the record on the right.
    ''' </summary>
    Public Event AdicionarClick(ByRef bCancelarEvento As Boolean)
    Public Event RemoverClick(ByRef bCancelarEvento As Boolean)
    ''' <summary>
    ''' SelectionChangedDireita passes on the right list's SelectionChanged with this control, not
    ''' the inner list, as sender.
    ''' </summary>
    Public Event SelectionChangedDireita(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' Both lists are created once and never replaced, so ListaEsquerda and ListaDireita always
    ''' return these same instances.
    ''' </summary>
    Private WithEvents moEsquerda As New ListaAssociacao
    Private WithEvents moDireita As New ListaAssociacao
    Private WithEvents btnAdicionar As New Button
    Private WithEvents btnRemover As New Button
    Private ReadOnly lblEsquerda As New Label
    Private ReadOnly lblDireita As New Label
    ''' <summary>
    ''' The caller fills this through Colunas. MontaColunas reads it only once, on the first
    ''' AddElementos, so columns added after that never reach the lists.
    ''' </summary>
    Private ReadOnly moColunas As New List(Of JalsaRia.ColunaAssociacaoED)
    ''' <summary>
    ''' moAdicionados collects records moved from left to right since the last AddElementos, and
    ''' moRemovidos collects those moved from right to left. A record moved and then moved back ends
    ''' up in neither.
    ''' </summary>
    Private ReadOnly moAdicionados As New List(Of Object)
    Private ReadOnly moRemovidos As New List(Of Object)
    Private msCampoChave As String = ""
    Private mbReadOnly As Boolean
    Private mbColunasMontadas As Boolean

    Public Sub New()
        ' Three columns: the two lists share the free width half and half, with a 40-pixel button
        ' strip between them. Row 0 is an 18-pixel label row above the lists.
        Dim oTabela As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 2}
        oTabela.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        oTabela.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 40))
        oTabela.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        oTabela.RowStyles.Add(New RowStyle(SizeType.Absolute, 18))
        oTabela.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        Dim oBotoes As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown}
        btnAdicionar.Text = ">"
        btnAdicionar.Width = 32
        btnRemover.Text = "<"
        btnRemover.Width = 32
        oBotoes.Controls.Add(btnAdicionar)
        oBotoes.Controls.Add(btnRemover)
        moEsquerda.Dock = DockStyle.Fill
        moDireita.Dock = DockStyle.Fill
        lblEsquerda.Dock = DockStyle.Fill
        lblDireita.Dock = DockStyle.Fill
        oTabela.Controls.Add(lblEsquerda, 0, 0)
        oTabela.Controls.Add(lblDireita, 2, 0)
        oTabela.Controls.Add(moEsquerda, 0, 1)
        oTabela.Controls.Add(oBotoes, 1, 1)
        oTabela.Controls.Add(moDireita, 2, 1)
        Controls.Add(oTabela)
    End Sub

    Public ReadOnly Property Colunas() As List(Of JalsaRia.ColunaAssociacaoED)
        Get
            Return moColunas
        End Get
    End Property

    ''' <summary>
    ''' The field of the records that tells one record from another.
    ''' </summary>
    Public Property CampoChave() As String
        Get
            Return msCampoChave
        End Get
        Set(ByVal value As String)
            msCampoChave = value
        End Set
    End Property

    Public Property LabelListaEsquerda() As String
        Get
            Return lblEsquerda.Text
        End Get
        Set(ByVal value As String)
            lblEsquerda.Text = value
        End Set
    End Property

    Public Property LabelListaDireita() As String
        Get
            Return lblDireita.Text
        End Get
        Set(ByVal value As String)
            lblDireita.Text = value
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            ' Only the buttons are disabled; the lists themselves are left as they are.
            mbReadOnly = value
            btnAdicionar.Enabled = Not value
            btnRemover.Enabled = Not value
        End Set
    End Property

    Public ReadOnly Property ListaEsquerda() As ListaAssociacao
        Get
            Return moEsquerda
        End Get
    End Property

    Public ReadOnly Property ListaDireita() As ListaAssociacao
        Get
            Return moDireita
        End Get
    End Property

    ''' <summary>
    ''' Callers get the live lists: AddElementos clears them and Move edits them, so a kept
    ''' reference shows later changes.
    ''' </summary>
    Public ReadOnly Property ItensAdicionados() As List(Of Object)
        Get
            Return moAdicionados
        End Get
    End Property

    Public ReadOnly Property ItensRemovidos() As List(Of Object)
        Get
            Return moRemovidos
        End Get
    End Property

    ''' <summary>
    ''' Fills the lists (either may be Nothing) and starts counting the moves again. A record of
    ''' the left list already on the right (same CampoChave) is left out.
    ''' </summary>
    Public Sub AddElementos(ByVal aEsquerda() As Object, ByVal aDireita() As Object, ByVal bGuardarElementoNoRowTag As Boolean, ByVal bAjustarColunas As Boolean)
        ' Columns are built before any row is added, so the first rows are shown under them.
        MontaColunas()
        moAdicionados.Clear()
        moRemovidos.Clear()
        moEsquerda.LimpaLista()
        moDireita.LimpaLista()
        ' The right side is filled first because EstaNaDireita scans it to filter the left. With
        ' keys 3 and 7 on the right and a left array with keys 3, 5 and 7, only 5 is listed on the
        ' left.
        If aDireita IsNot Nothing Then
            For Each oED As Object In aDireita
                moDireita.AddElemento(oED, True)
            Next
        End If
        If aEsquerda IsNot Nothing Then
            For Each oED As Object In aEsquerda
                If Not EstaNaDireita(oED) Then moEsquerda.AddElemento(oED, True)
            Next
        End If
        If bAjustarColunas Then
            moEsquerda.AjustaColunas()
            moDireita.AjustaColunas()
        End If
    End Sub

    Private Function Chave(ByVal oED As Object) As Object
        ' With no key field, or for Nothing, the record itself is the key. Object.Equals then
        ' compares the records, which means the same instance unless the type overrides Equals.
        If oED Is Nothing OrElse msCampoChave = "" Then Return oED
        ' The property named by CampoChave is read by late binding, so a name the record lacks
        ' throws at run time.
        Return CallByName(oED, msCampoChave, CallType.Get)
    End Function

    Private Function EstaNaDireita(ByVal oED As Object) As Boolean
        ' This is a linear scan for each left record, so filling reads about left-count times
        ' right-count keys.
        For Each oDireita As Object In moDireita.ItemED
            If Object.Equals(Chave(oDireita), Chave(oED)) Then Return True
        Next
        Return False
    End Function

    Private Sub MontaColunas()
        ' Once built, the columns stay; later AddElementos calls reuse them.
        If mbColunasMontadas Then Return
        mbColunasMontadas = True
        For Each oColuna As JalsaRia.ColunaAssociacaoED In moColunas
            ' Each ColunaAssociacaoED gives one column on each side, with the same name, header
            ' and width but a data property and visibility of its own per side.
            moEsquerda.Colunas.Add(NovaColuna(oColuna, oColuna.DataPropertyNameListaEsquerda, oColuna.VisibleListaEsquerda))
            moDireita.Colunas.Add(NovaColuna(oColuna, oColuna.DataPropertyNameListaDireita, oColuna.VisibleListaDireita))
        Next
    End Sub

    Private Function NovaColuna(ByVal oColuna As JalsaRia.ColunaAssociacaoED, ByVal sPropriedade As String, ByVal bVisivel As Boolean) As JalsaRia.ColunaED
        Return New JalsaRia.ColunaED With {.Name = oColuna.Name, .HeaderText = oColuna.HeaderText, .DataPropertyName = sPropriedade,
                                           .Visible = bVisivel, .Width = oColuna.Width, .Alinhamento = oColuna.Alinhamento,
                                           .Type = oColuna.Type, .Tag = oColuna.Tag, .Ordenavel = oColuna.Ordenavel}
    End Function

    ''' <summary>
    ''' Moves the selected record of oOrigem to oDestino; a record moved back where it came from
    ''' is taken off the other count.
    ''' </summary>
    Private Sub Move(ByVal oOrigem As ListaAssociacao, ByVal oDestino As ListaAssociacao, ByVal oMovidos As List(Of Object), ByVal oVoltaram As List(Of Object))
        If oOrigem.LinhaSelecionada < 0 Then Return
        Dim oED As Object = oOrigem.ItemEDSelecionado
        ' The record is read before its row is removed, since after RemoveRegistro the selected
        ' row points at another record or none.
        oOrigem.RemoveRegistro(oOrigem.LinhaSelecionada)
        oDestino.AddElemento(oED, True)
        ' The record is appended last and selected there. For example, a list with 3 rows has 4
        ' after the add, and row 3 is selected.
        oDestino.SelecionarLinha(oDestino.ContaItens - 1)
        ' Remove returns True only when the record was in the opposite list. If X is added, then
        ' removed, moAdicionados gets X on the add and loses it on the remove, and moRemovidos
        ' never gets it. The match uses the record's Equals, not CampoChave.
        If Not oVoltaram.Remove(oED) Then oMovidos.Add(oED)
    End Sub

    Private Sub btnAdicionar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdicionar.Click
        Try
            Dim bCancelar As Boolean = False
            ' This is checked here as well as in Move so that AdicionarClick is not raised when
            ' nothing moved.
            If moEsquerda.LinhaSelecionada < 0 Then Return
            Move(moEsquerda, moDireita, moAdicionados, moRemovidos)
            RaiseEvent AdicionarClick(bCancelar)
        Catch ex As Exception
            ' Failures from the move or from a handler go to TrataErro instead of leaving the
            ' click handler.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemover.Click
        Try
            Dim bCancelar As Boolean = False
            If moDireita.LinhaSelecionada < 0 Then Return
            ' The handler runs while the record is still selected on the right, so it can inspect
            ' it through ListaDireita before vetoing.
            RaiseEvent RemoverClick(bCancelar)
            If Not bCancelar Then Move(moDireita, moEsquerda, moRemovidos, moAdicionados)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moDireita_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles moDireita.SelectionChanged
        RaiseEvent SelectionChangedDireita(Me, e)
    End Sub

End Class
