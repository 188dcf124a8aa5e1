' Implements the item-level operations of a grid-based list control: reading and writing cells by
' column index, column name or header text, and adding, inserting, updating and moving rows that
' hold domain objects or string arrays. Every public index passes through AjustaIndex, with True
' mapping the caller's index to a grid index and False mapping back, so callers can work in zero-
' or one-based numbering. Writes go through AdicionaRegistro, and AtualizaElemento restarts Timer1
' so that Timer1_Tick selects the last touched row later. The flags mbExecutaEventoSelectChange,
' m_habilitandoItensMenu and mbAddElementoArray are raised around each batch of grid changes and
' cleared in Finally blocks.
Imports System.ComponentModel
Imports ObveTra
Imports System.Windows.Forms

Partial Public Class prLista
	Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' Selects several rows at once and scrolls so the first listed row is shown at the first
	''' visible column. An empty array fails at iLinhas(0) and surfaces as a wrapped exception.
	''' </summary>
	Public Sub SelecionarLinha(ByVal iLinhas As Integer())

		Try

			If Not MultiSelect Then Throw New Exception("O componente não está configurado para seleção de múltiplas linhas.")

			' The flag is true only while ClearSelection runs. The Finally block clears it again
			' in case ClearSelection throws.
			mbExecutandoClearSelection = True
			dgvLista.ClearSelection()
			mbExecutandoClearSelection = False

			Dim iItemAtual As Integer
			For Each iItemAtual In iLinhas

				dgvLista.Rows(AjustaIndex(iItemAtual, True)).Selected = True

			Next

			' Scrolling uses the first visible column because assigning a hidden cell to
			' FirstDisplayedCell is not accepted by the grid.
			dgvLista.FirstDisplayedCell = dgvLista.Rows(AjustaIndex(iLinhas(0), True)).Cells(funPrimeiraColunaVisivel())

		Catch ex As Exception
			' Every catch in this class rethrows a new Exception with the same message and keeps
			' the original as InnerException.
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutandoClearSelection = False
		End Try

	End Sub

	''' <summary>
	''' Returns the grid index of the first visible column in display-collection order, or 0 when no
	''' column is visible, because the Integer starts at its default.
	''' </summary>
	Private Function funPrimeiraColunaVisivel() As Integer

		Dim iColumn As Integer

		Try

			Dim iCol As DataGridViewColumn
			For Each iCol In dgvLista.Columns

				If iCol.Visible Then

					iColumn = iCol.Index
					Exit For

				End If

			Next

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

		Return iColumn

	End Function

	''' <summary>
	''' The loop runs from iInicio up to the value of iQuantidade inclusive, and both are used
	''' directly as grid row indexes without AjustaIndex.
	''' </summary>
	Public Sub SelecionarLinha(ByVal iInicio As Integer, ByVal iQuantidade As Integer)

		Try

			If Not MultiSelect Then Throw New Exception("O componente não está configurado para seleção de múltiplas linhas.")

			mbExecutandoClearSelection = True
			dgvLista.ClearSelection()
			mbExecutandoClearSelection = False

			For iLin As Integer = iInicio To iQuantidade

				dgvLista.Rows(iLin).Selected = True

			Next

			dgvLista.FirstDisplayedCell = dgvLista.Rows(iInicio).Cells(funPrimeiraColunaVisivel())

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutandoClearSelection = False
		End Try

	End Sub

	''' <summary>
	''' Validates the numeric column, then resolves it to the grid column Name and delegates to the
	''' string overload, so both overloads share one read path and one write path.
	''' </summary>
	Default Public Property Item(ByVal coluna As Integer, ByVal linha As Integer) As String
		Get

			Try

				ValidaColuna(coluna)
				Return Item(dgvLista.Columns(AjustaIndex(coluna, True)).Name, linha)

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Get
		Set(ByVal value As String)

			Try

				' When the grid has no columns, the setter does nothing instead of throwing.
				If dgvLista.Columns.Count > 0 Then

					ValidaColuna(coluna)
					Item(dgvLista.Columns(AjustaIndex(coluna, True)).Name, linha) = value

				End If

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Set
	End Property

	Default Public Property Item(ByVal coluna As String, ByVal linha As Integer) As String
		Get
			Try

				' ValidaColuna may replace coluna with the matching column Name, so the grid
				' lookups below always use a Name.
				ValidaColuna(coluna)
				ValidaLinha(linha)

				If dgvLista.Item(coluna, AjustaIndex(linha, True)) IsNot Nothing Then
					Return CStr(dgvLista.Item(coluna, AjustaIndex(linha, True)).Value)
				Else
					Return ""
				End If

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Get
		Set(ByVal value As String)

			Try

				If dgvLista.Columns.Count > 0 Then

					ValidaColuna(coluna)

					' When totals are active and the column is summed, the old cell value is sent
					' negated to AtualizarTotalColuna before the new value is written. For
					' example, an old value of 5 is passed as -5.
					If mbTotalizacaoAtiva Then

						Dim bVerifLinhaTotalizador As Boolean
						bVerifLinhaTotalizador = VerificarLinhaTotalizador(AjustaIndex(linha, True))

						If bVerifLinhaTotalizador Then

						End If

						If dgvLista.RowCount > 0 And Me.moColunasED.Item(coluna).Somatorio Then

							AtualizarTotalColuna(CDbl(dgvLista.Item(coluna, AjustaIndex(linha, True)).Value) * -1, coluna)

						End If

					End If

					AdicionaRegistro(coluna, linha, value)

				End If

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Set
	End Property

	''' <summary>
	''' Reads or writes one column of the currently selected row. It throws when no row is selected.
	''' </summary>
	Public Property ItemSelecionadoPorColuna(ByVal coluna As String) As String
		Get

			Try

				ValidaColuna(coluna)
				If LinhaSelecionada() < 0 Then
					Throw New Exception("Nenhuma linha selecionada!")
				End If

				Return Item(coluna, LinhaSelecionada())

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Get
		Set(ByVal value As String)

			Try

				ValidaColuna(coluna)
				If LinhaSelecionada() < 0 Then
					Throw New Exception("Nenhuma linha selecionada!")
				End If

				If mbTotalizacaoAtiva Then

					Dim bVerifLinhaTotalizador As Boolean
					bVerifLinhaTotalizador = VerificarLinhaTotalizador(AjustaIndex(LinhaSelecionada(), True))

					' Unlike the indexed setter, this path refuses to write to the totals row.
					If bVerifLinhaTotalizador Then

						Throw New Exception("Não é permitido modificar a linha de totalização!")

					End If

					If dgvLista.RowCount > 0 And Me.moColunasED.Item(coluna).Somatorio Then

						AtualizarTotalColuna(CDbl(dgvLista.Item(coluna, AjustaIndex(LinhaSelecionada(), True)).Value) * -1, coluna)

					End If

				End If

				AdicionaRegistro(coluna, LinhaSelecionada(), value)

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Set
	End Property

	Public Property ItemSelecionadoPorColuna(ByVal index As Integer) As String
		Get
			Try

				ValidaColuna(index)
				Return ItemSelecionadoPorColuna(dgvLista.Columns(AjustaIndex(index, True)).Name)

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Get
		Set(ByVal value As String)
			Try

				ValidaColuna(index)
				ItemSelecionadoPorColuna(dgvLista.Columns(AjustaIndex(index, True)).Name) = value

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Set

	End Property

	''' <summary>
	''' Resolves the column Name to its grid index and reuses the integer overload.
	''' </summary>
	Public Function GetRowIndex(ByVal sValor As String, ByVal sColuna As String) As Integer
		Try

			Return GetRowIndex(sValor, dgvLista.Columns.Item(sColuna).Index)

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Function

	''' <summary>
	''' Scans the grid rows in order and returns the caller-side index of the first row whose cell
	''' text equals sValor exactly, case included. Empty cells are skipped, and -1 means no match.
	''' </summary>
	Public Function GetRowIndex(ByVal sValor As String, ByVal iColuna As Integer) As Integer
		Dim i As Integer

		Try

			For i = 0 To dgvLista.Rows.Count - 1
				If Not dgvLista.Item(iColuna, i).Value Is Nothing Then
					If dgvLista.Item(iColuna, i).Value.ToString = sValor Then
						Return AjustaIndex(i, False)
					End If
				End If
			Next

			Return -1

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Function

	''' <summary>
	''' ByRef. A Name or header text matched without regard to case (Mono's Contains minds it)
	''' replaces the caller's value with the column Name, so later grid lookups use the Name.
	''' </summary>
	Private Sub ValidaColuna(ByRef coluna As String)
		Dim i As Integer
		Try
			If dgvLista.Columns.Contains(coluna) = False Then
				For i = 0 To dgvLista.Columns.Count - 1
					If dgvLista.Columns.Item(i).HeaderText.ToUpper = coluna.ToUpper OrElse dgvLista.Columns.Item(i).Name.ToUpper = coluna.ToUpper Then
						coluna = dgvLista.Columns.Item(i).Name
						Exit Sub
					End If
				Next
				Throw New Exception("Coluna inválida: " & coluna)
			End If
		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Sub
	''' <summary>
	''' An index outside the collection makes the indexer itself throw, and the catch rewraps that
	''' exception, so both invalid paths end in an exception.
	''' </summary>
	Private Sub ValidaColuna(ByVal coluna As Integer)
		Try

			If dgvLista.Columns.Item(AjustaIndex(coluna, True)) Is Nothing Then
				Throw New Exception("Coluna inválida: " & AjustaIndex(coluna, True))
			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub
	''' <summary>
	''' As with columns, an out-of-range row makes Rows.Item throw before the Nothing test is
	''' reached.
	''' </summary>
	Private Sub ValidaLinha(ByVal linha As Integer)
		Try

			If dgvLista.Rows.Item(AjustaIndex(linha, True)) Is Nothing Then
				Throw New Exception("Linha inválida: " & linha)
			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Registers only a column definition in moColunasED, using titulo as both Name and header. Its
	''' DataPropertyName is what AtualizaElemento later uses to fill the column.
	''' </summary>
	Public Sub AdicionaColuna(ByVal titulo As String, ByVal visivel As Boolean)

		Try

			Dim oNovaColuna As New ColunaED
			oNovaColuna.Name = titulo
			oNovaColuna.HeaderText = titulo
			oNovaColuna.Visible = visivel
			moColunasED.Add(oNovaColuna)

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try

	End Sub

	''' <summary>
	''' Resetting miLinhaTimerSelecao to -1 and stopping Timer1 keeps a pending tick from
	''' reselecting a row after the selection was cleared.
	''' </summary>
	Public Sub LimparSelecaoLinhas()
		Try

			miLinhaTimerSelecao = -1
			Timer1.Stop()
			dgvLista.ClearSelection()

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' The getter returns the Tag of the selected row, or Nothing when no row is selected. The
	''' setter rewrites the selected row from the object and stores the object in its Tag.
	''' </summary>
	Public Property ItemEDSelecionado() As Object
		Get

			If LinhaSelecionada() > -1 Then
				Return dgvLista.Rows(AjustaIndex(LinhaSelecionada(), True)).Tag
			Else
				'O tratamento deve ser feito na tela, utilizando como base se o retorno é NULL.
			End If

		End Get
		Set(ByVal value As Object)

			If LinhaSelecionada() > -1 Then AtualizaElemento(value, LinhaSelecionada(), True)

		End Set

	End Property

	Public Property ItemED(ByVal iIndex As Integer) As Object
		Get

			' The totals row carries no domain object, so Nothing is returned for it.
			If Not VerificarLinhaTotalizador(AjustaIndex(iIndex, True)) Then

				Return dgvLista.Rows(AjustaIndex(iIndex, True)).Tag

			Else

				Return Nothing

			End If

		End Get
		Set(ByVal oElem As Object)

			AtualizaElemento(oElem, iIndex, True)

		End Set

	End Property

	''' <summary>
	''' Builds a new list of row Tags, skipping the totals row. Rows that were filled without
	''' keeping the element in their Tag contribute Nothing.
	''' </summary>
	Public ReadOnly Property ItemED() As List(Of Object)
		Get

			Try

				Dim ElemsED As New List(Of Object)
				Dim oRow As DataGridViewRow

				For Each oRow In dgvLista.Rows

					If Not VerificarLinhaTotalizador(oRow.Index) Then
						ElemsED.Add(oRow.Tag)
					End If

				Next

				Return ElemsED

			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try

		End Get
	End Property

	''' <summary>
	''' Counts the rows before adding so the first new row can be selected afterwards. With three
	''' existing rows and one-based numbering, iUltLinha becomes 4, which is the first added row.
	''' With zero-based numbering it stays 3.
	''' </summary>
	Public Sub AddElemento(ByVal oElem() As Object, Optional ByVal bGuardarElementoNoRowTag As Boolean = False)

		Dim iUltLinha As Integer = ContaItens()

		Try

			Dim oElemED As Object
			' While this flag is True, Timer1_Tick skips its reselection, so the rows added one by
			' one do not each trigger a select.
			mbAddElementoArray = True
			For Each oElemED In oElem

				AddElemento(oElemED, bGuardarElementoNoRowTag)

			Next

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True
			mbAddElementoArray = False
			LimparSelecaoLinhas()
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False

			If ContaItens() > 0 Then

				If Not LinhaColunaBaseZERO Then
					iUltLinha += 1
				End If

				SelecionarLinha(iUltLinha)

			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub
	''' <summary>
	''' iIndex moves forward with each inserted element, so iIndex - oElem.Length gives back the
	''' original position, and the first inserted row is selected.
	''' </summary>
	Public Sub InsertElemento(ByVal iIndex As Integer, ByVal oElem() As Object, Optional ByVal bGuardarElementoNoRowTag As Boolean = False)

		Try

			Dim oElemED As Object
			mbAddElementoArray = True
			For Each oElemED In oElem

				InsertElemento(iIndex, oElemED, bGuardarElementoNoRowTag)
				iIndex += 1

			Next

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True
			mbAddElementoArray = False
			LimparSelecaoLinhas()
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False

			If ContaItens() > 0 Then

				SelecionarLinha(iIndex - oElem.Length)

			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub
	''' <summary>
	''' Appends either a two-dimensional string array or a domain object after the current last
	''' item.
	''' </summary>
	Public Sub AddElemento(ByVal oElem As Object, Optional ByVal bGuardarElementoNoRowTag As Boolean = False)

		Try

			Dim UltLinha As Integer = ContaItens()
			Dim iColumn As Integer
			Dim sArray(,) As String
			Dim bAddElementoArray As Boolean = False
			Dim coluna, Iniciocoluna As Integer

			' When the grid allows user-added rows, appending is routed through InsertElemento at
			' the current item count.
			If dgvLista.AllowUserToAddRows = True Then
				InsertElemento(AjustaIndex(ContaItens(), False), oElem, bGuardarElementoNoRowTag)
				Exit Sub
			End If

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True

			' TypeName gives text such as "String(,)" for string arrays, so any string array takes
			' this branch.
			If TypeName(oElem).ToUpper.IndexOf("STRING(") >= 0 Then

				bAddElementoArray = True
				sArray = CType(oElem, String(,))

				' With one-based numbering, index 0 of each array dimension is skipped.
				If m_linhaColunaBaseZERO Then
					Iniciocoluna = 0
				Else
					Iniciocoluna = 1
				End If

				' The first dimension is the column and the second is the row offset after
				' UltLinha. For example, String(2,3) with zero-based numbering fills 3 columns of
				' 4 new rows.
				For iColumn = Iniciocoluna To sArray.GetLength(0) - 1
					For coluna = Iniciocoluna To sArray.GetLength(1) - 1
						AdicionaRegistro(iColumn, coluna + UltLinha, sArray(iColumn, coluna))
					Next coluna
				Next iColumn

			Else

				' A domain object is written into the row just past the last item, with the grid
				' index converted back to the caller's numbering.
				AtualizaElemento(oElem, AjustaIndex(ContaItens(), False), bGuardarElementoNoRowTag)

			End If

			If bAddElementoArray Then

				LimparSelecaoLinhas()
				mbExecutaEventoSelectChange = False
				m_habilitandoItensMenu = False

				If ContaItens() > 0 Then

					If Not LinhaColunaBaseZERO Then
						UltLinha += 1
					End If

					SelecionarLinha(UltLinha)

				End If

			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbAddElemento = False
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub
	''' <summary>
	''' Inserts at iIndex, shifting the existing rows down. A string array creates one row per
	''' second-dimension index. An object gets one blank row, which AtualizaElemento then fills.
	''' </summary>
	Public Sub InsertElemento(ByVal iIndex As Integer, ByVal oElem As Object, Optional ByVal bGuardarElementoNoRowTag As Boolean = False)

		Try

			Dim iColumn, Coluna, Iniciocoluna As Integer
			Dim sArray(,) As String
			Dim bAddElementoArray As Boolean = False

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True

			If TypeName(oElem).ToUpper.IndexOf("STRING(") >= 0 Then

				bAddElementoArray = True
				sArray = oElem

				If m_linhaColunaBaseZERO Then
					Iniciocoluna = 0
				Else
					Iniciocoluna = 1
				End If

				' Each pass inserts its row before filling it, so a later pass lands below the
				' earlier ones.
				For Coluna = Iniciocoluna To sArray.GetLength(1) - 1

					'Adiciona uma nova linha no DataGrid
					InsereLinha(Coluna + AjustaIndex(iIndex, True))

					For iColumn = Iniciocoluna To sArray.GetLength(0) - 1
						AdicionaRegistro(iColumn, Coluna + AjustaIndex(iIndex, True), sArray(iColumn, Coluna))
					Next iColumn

				Next Coluna

			Else

				'Adiciona uma nova linha no DataGrid
				InsereLinha(iIndex)

				AtualizaElemento(oElem, iIndex, bGuardarElementoNoRowTag)

			End If

			If bAddElementoArray Then

				LimparSelecaoLinhas()
				mbExecutaEventoSelectChange = False
				m_habilitandoItensMenu = False

				If ContaItens() > 0 Then

					SelecionarLinha(iIndex)

				End If

			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub
	''' <summary>
	''' Writes one row. A one-dimensional string array fills column i with element i. An object
	''' fills every ColunaED that has a DataPropertyName.
	''' </summary>
	Public Sub AtualizaElemento(ByVal oElem As Object, ByVal iLinha As Integer, Optional ByVal bGuardarElementoNoRowTag As Boolean = False)

		Try

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True

			If TypeName(oElem).ToUpper.IndexOf("STRING(") >= 0 Then

				Dim sArray() As String
				sArray = oElem

				Dim i As Integer
				Dim iColuna As Integer

				If m_linhaColunaBaseZERO Then
					iColuna = 0
				Else
					iColuna = 1
				End If

				For i = iColuna To sArray.Length - 1

					AdicionaRegistro(i, iLinha, sArray(i))

				Next

			Else

				Dim oElementoFormatado As Object = Nothing
				Dim bAtualizado As Boolean = False
				Dim sDataPropertyName As String = ""
				Dim oColunas As ColunaED

				For Each oColunas In moColunasED

					sDataPropertyName = oColunas.DataPropertyName
					If Not sDataPropertyName.Equals("") Then

						' A DataPropertyName containing an apostrophe is passed with the column
						' mask to PropriedadeFormatada. Otherwise ObtemValor resolves it, using
						' the column's domain table settings and moTrataBD.
						If oColunas.DataPropertyName.Contains("'") Then
							oElementoFormatado = PropriedadeFormatada(oElem, sDataPropertyName, oColunas.Mascara.Trim)
						Else
							oElementoFormatado = ObtemValor(sDataPropertyName, oElem, oColunas.Tabela_Dominio, oColunas.Mostrar_Codigo_Dominio, moTrataBD)
						End If

						If oColunas.Mascara <> "" Then
							' Numeric results are formatted with the mask. For example, the mask
							' "0.00" turns 3.5 into "3.50", using the current culture's decimal
							' separator.
							If IsNumeric(oElementoFormatado) Then
								oElementoFormatado = Format(CDbl(oElementoFormatado), oColunas.Mascara)
							End If
						End If

						AdicionaRegistro(oColunas.Name, iLinha, oElementoFormatado.ToString)

						bAtualizado = True

					End If

				Next

				' The exception is raised only when no column was filled and the target row does
				' not yet exist in the grid.
				If Not bAtualizado Then

					If AjustaIndex(iLinha, True) > (dgvLista.Rows.Count - 1) Then

						Throw New Exception("Nenhum DataPropertyName do Objeto foi encontrado nas Colunas da Lista!")

					End If

				End If

			End If

			If bGuardarElementoNoRowTag Then
				dgvLista.Rows(AjustaIndex(iLinha, True)).Tag = oElem
			End If

			' Stopping and then starting the timer restarts its interval, so several quick updates
			' lead to one reselection of the last row written.
			Timer1.Stop()
			miLinhaTimerSelecao = iLinha
			Timer1.Start()

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub

	Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

		' Guards against a tick running again while a previous tick is still in progress.
		If mbExecEventoTimerSelecao Then Exit Sub

		mbExecEventoTimerSelecao = True

		' The row is copied before LimparSelecaoLinhas resets miLinhaTimerSelecao to -1.
		Dim iUltLinhaSelecionada As Integer = miLinhaTimerSelecao

		Try

			' Stopping the timer first makes each Start act as a single-shot delay.
			Timer1.Stop()

			If Not mbAddElementoArray And miLinhaTimerSelecao >= 0 Then

				mbExecutaEventoSelectChange = True
				m_habilitandoItensMenu = True

				LimparSelecaoLinhas()

				mbExecutaEventoSelectChange = False
				m_habilitandoItensMenu = False

				If iUltLinhaSelecionada < ContaItens() Then
					SelecionarLinha(iUltLinhaSelecionada)
				End If

			End If

		Catch ex As Exception
			' No caller can catch an exception raised on a timer tick, so the error is wrapped
			' with the row number and reported through CFunGen.TrataErro instead of being
			' rethrown.
			Dim oEx As Exception = New D1Exception(ex.Message & " (linha " & iUltLinhaSelecionada.ToString & ")", _
																					D1Exception.enumTipoMensagem.MsgErro, ex)
			CFunGen.TrataErro(oEx)
		Finally
			mbExecEventoTimerSelecao = False
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try

	End Sub

	''' <summary>
	''' Moves a row one position by inserting a copy and removing the original. Cell values and Tags
	''' and the row Tag are copied. AntesDeMoverItem is raised before the move and before the
	''' upper-bound check.
	''' </summary>
	Private Sub MoveLinha(ByVal iLinAtual As Integer, ByVal bBaixo As Boolean)

		Try

			Dim oRowAtual As DataGridViewRow
			Dim iDestino As Integer
			Dim iUltLinha As Integer

			mbExecutaEventoSelectChange = True
			m_habilitandoItensMenu = True

			If bBaixo Then
				iDestino = iLinAtual + 1
			Else
				iDestino = iLinAtual - 1
			End If

			RaiseEvent AntesDeMoverItem(iLinAtual, iDestino)

			If AjustaIndex(iDestino, True) < 0 Then Exit Sub

			' Insert places a row before the given index. Moving row 2 down gives a destination of
			' 3, then 4, so the copy lands after row 3. Removing row 2 leaves the copy at 3, the
			' row that gets selected. Moving row 2 up inserts at 1, which pushes the source to 3,
			' so iLinAtual is bumped.
			If iDestino >= iLinAtual Then
				iDestino += 1
				bBaixo = True
			Else
				iLinAtual += 1
				bBaixo = False
			End If

			iDestino = AjustaIndex(iDestino, True)
			iLinAtual = AjustaIndex(iLinAtual, True)

			'Move linha
			oRowAtual = New DataGridViewRow
			dgvLista.Rows.Insert(iDestino, oRowAtual)
			For iUltLinha = 0 To dgvLista.Rows(iLinAtual).Cells.Count - 1
				dgvLista.Rows(iDestino).Cells(iUltLinha).Value = dgvLista.Rows(iLinAtual).Cells(iUltLinha).Value
				dgvLista.Rows(iDestino).Cells(iUltLinha).Tag = dgvLista.Rows(iLinAtual).Cells(iUltLinha).Tag
			Next

			'move elemento de dominio
			If dgvLista.Rows(iLinAtual).Tag IsNot Nothing Then
				dgvLista.Rows(iDestino).Tag = dgvLista.Rows(iLinAtual).Tag
			End If

			' RemoveRegistro takes a caller-side index, so the grid index is converted back first.
			RemoveRegistro(AjustaIndex(iLinAtual, False))

			LimparSelecaoLinhas()
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False

			' After a downward move the removal shifts the copy up by one, which is why 1 is
			' subtracted.
			SelecionarLinha(AjustaIndex(iDestino - IIf(bBaixo, 1, 0), False))

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		Finally
			mbExecutaEventoSelectChange = False
			m_habilitandoItensMenu = False
		End Try
	End Sub

	''' <summary>
	''' Appends blank rows until the target index exists. For example, a 3-row grid with target grid
	''' index 5 gets 3 more rows. An index inside the grid inserts one blank row there instead.
	''' </summary>
	Public Sub InsereLinha(ByVal linha As Integer)
		Try

			Dim oRowAtual As DataGridViewRow

			'Adiciona uma nova linha no DataGridView caso necessite
			If AjustaIndex(linha, True) > (dgvLista.RowCount - 1) Then
				While AjustaIndex(linha, True) > (dgvLista.RowCount - 1)
					dgvLista.Rows.Add()
				End While
			Else
				oRowAtual = New DataGridViewRow
				dgvLista.Rows.Insert(AjustaIndex(linha, True), oRowAtual)
			End If

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

	''' <summary>
	''' Resolves the numeric column to its grid Name and then writes through the string overload.
	''' </summary>
	Public Sub AdicionaRegistro(ByVal coluna As Integer, ByVal linha As Integer, ByVal conteudo As String)
		Try

			ValidaColuna(coluna)

			AdicionaRegistro(dgvLista.Columns(AjustaIndex(coluna, True)).Name, linha, conteudo)

		Catch ex As Exception
			Throw New Exception(ex.Message, ex)
		End Try
	End Sub

End Class
