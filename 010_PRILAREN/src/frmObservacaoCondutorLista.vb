' Shows the observations recorded for one individual and lets the user add, view, edit or
' deactivate them through a web service. CarregaForm stores the individual code, fetches that
' individual's records into prLstObs and displays the form. Menu clicks then open the detail form
' and write its result back into the list. The button states are recomputed after each change.
' Each service call opens its own client, applies session data to it and closes it in Finally.
Imports JalsaRia.CFunGen
Imports ZALVORO.CGpnGen

Public Class frmObservacaoCondutorLista

#Region "Objetos locais"

	''' <summary>
	''' Individual whose observations are listed; kept so that a record created from the menu is
	''' linked to the same individual.
	''' </summary>
	Private miCodIndiv As Integer

#End Region

#Region "Funções de carga"

	Public Sub CarregaForm(ByVal iCodIndiv As Integer, Optional ByVal bModal As Boolean = False)
		Dim obsCondutorED() As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
		Dim obsCondutorED1 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
		Dim obsCondutorLPL As ZALVORO.GpnObservacaoCondutorWS.propriedadesLista
		Dim clienteGpnWs As ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImplClient = Nothing

		Try
			' A fresh client is built per call and receives session data before any request is
			' made.
			clienteGpnWs = New ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnObservacaoCondutor"))
			ZALVORO.CGpnGen.gSubSetaDadosSessao(clienteGpnWs)

			obsCondutorED1 = New ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
			obsCondutorLPL = New ZALVORO.GpnObservacaoCondutorWS.propriedadesLista

			miCodIndiv = iCodIndiv
			obsCondutorED1.codIndivKgid251 = iCodIndiv
			' Setting the Specified flag marks the filter as present; without it the generated
			' proxy leaves the field out of the request.
			obsCondutorED1.codIndivKgid251Specified = True

			obsCondutorED = clienteGpnWs.lista(obsCondutorED1, obsCondutorLPL)
			' A Nothing result leaves the list empty, but the form is still shown.
			If Not obsCondutorED Is Nothing Then
				prLstObs.AddElemento(obsCondutorED, True)
			End If

			' Button states depend on whether a row is selected, so they are set only after the
			' list is filled.
			HabilitaBotoes()

			Call Modulo.goGeral.ShowForm(CType(Me, System.Windows.Forms.Form), bModal)
		Catch ex As Exception
			Call JalsaRia.CFunGen.TrataErro(ex)
		Finally
			ZALVORO.CGpnGen.FechaCliente(clienteGpnWs)
		End Try
	End Sub

#End Region

#Region "Eventos de lista"

	''' <summary>
	''' texto holds the menu item name, and each branch passes its own mode letter to the detail
	''' form; a Nothing return from that form means there is nothing to apply.
	''' </summary>
	Private Sub prLista_MenuClick(ByRef texto As String) Handles prLstObs.MenuClick
		Dim obsCondutorFrm As frmObservacaoCondutor
		Dim obsCondutorED As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED

		Try
			obsCondutorFrm = New frmObservacaoCondutor
			obsCondutorED = New ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED

			Select Case texto
				Case "btnNovo"
					obsCondutorED.codIndivKgid251 = miCodIndiv
					obsCondutorED.codIndivKgid251Specified = True
					obsCondutorED = obsCondutorFrm.CarregaForm(obsCondutorED, "I")
					If Not obsCondutorED Is Nothing Then
						' A new record is appended only when the detail form returns one.
						prLstObs.AddElemento(obsCondutorED, True)
						prLstObs.AjustaColunas()
						HabilitaBotoes()
					End If
				Case "btnDetalhes"
					If Not prLstObs.ItemEDSelecionado Is Nothing Then
						obsCondutorED = prLstObs.ItemED(prLstObs.LinhaSelecionada())
					End If
					obsCondutorED = obsCondutorFrm.CarregaForm(obsCondutorED, "D")
				Case "btnEditar"
					If Not prLstObs.ItemEDSelecionado Is Nothing Then
						obsCondutorED = prLstObs.ItemED(prLstObs.LinhaSelecionada())
					End If
					obsCondutorED = obsCondutorFrm.CarregaForm(obsCondutorED, "A")
					If Not obsCondutorED Is Nothing Then
						' The returned record replaces the row that is selected when the detail
						' form returns.
						prLstObs.AtualizaElemento(obsCondutorED, prLstObs.LinhaSelecionada(), True)
						prLstObs.AjustaColunas()
						HabilitaBotoes()
					End If
				Case "btnExcluir"
					If Not prLstObs.ItemEDSelecionado Is Nothing Then
						obsCondutorED = prLstObs.ItemED(prLstObs.LinhaSelecionada())
					End If
					' Deactivation happens only after the user answers Yes.
					If MsgBox("Deseja desativar o registro selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
						BotaoExcluir(obsCondutorED)
					End If
			End Select
		Catch ex As Exception
			Call JalsaRia.CFunGen.TrataErro(ex)
		End Try
	End Sub

#End Region

#Region "Funções auxiliares"

	''' <summary>
	''' Each button is enabled by its own permission letter on "OBS-CONDUTOR", and every button
	''' except btnNovo also needs a selected row.
	''' </summary>
	Private Sub HabilitaBotoes()
		Dim bTemSelecao As Boolean

		Try
			bTemSelecao = Not prLstObs.ItemEDSelecionado Is Nothing

			prLstObs.ItemMenu("btnNovo").Enabled = Modulo.goGeral.PossuiPerm("GPN", "OBS-CONDUTOR", "I", Nothing)
			prLstObs.ItemMenu("btnDetalhes").Enabled = Modulo.goGeral.PossuiPerm("GPN", "OBS-CONDUTOR", "C", Nothing) And bTemSelecao
			prLstObs.ItemMenu("btnExcluir").Enabled = Modulo.goGeral.PossuiPerm("GPN", "OBS-CONDUTOR", "E", Nothing) And bTemSelecao
			prLstObs.ItemMenu("btnEditar").Enabled = Modulo.goGeral.PossuiPerm("GPN", "OBS-CONDUTOR", "A", Nothing) And bTemSelecao
			prLstObs.AjustaColunas()
		Catch ex As Exception
			' The error is rethrown wrapped, so the calling method's TrataErro reports it.
			Throw New System.Exception(ex.Message, ex)
		End Try
	End Sub

	Private Sub BotaoExcluir(ByVal obsCondutorED As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED)
		Dim obsCondutorED1 As ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED
		Dim clienteGpnWs As ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImplClient = Nothing

		Try
			clienteGpnWs = New ZALVORO.GpnObservacaoCondutorWS.GpnObservacaoCondutorRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnObservacaoCondutor"))
			ZALVORO.CGpnGen.gSubSetaDadosSessao(clienteGpnWs)

			obsCondutorED1 = New ZALVORO.GpnObservacaoCondutorWS.observacaoCondutorED

			obsCondutorED = clienteGpnWs.exclui(obsCondutorED)
			If Not obsCondutorED Is Nothing Then
				' The row is replaced with the returned record rather than removed, so a
				' deactivated observation stays in the list.
				prLstObs.AtualizaElemento(obsCondutorED, prLstObs.LinhaSelecionada(), True)
			End If
		Catch ex As Exception
			Call JalsaRia.CFunGen.TrataErro(ex)
		Finally
			ZALVORO.CGpnGen.FechaCliente(clienteGpnWs)
		End Try
	End Sub

#End Region

End Class
