' Lists the records returned by one web service in a combo box and, on request, draws the flow of
' the chosen record as rows of labels, fetched from a second service. The constructor fills the
' combo once. The search handler rebuilds Panel1 from scratch, stacking each stage heading, a
' column header row and one row per event with its result and route. Each service client gets
' session data before its call and is closed through the shared helper afterwards. Changing the
' selection or clearing discards the drawn labels, and printing is enabled only after a flow has
' been drawn.
Imports JalsaRia.CFunGen
Imports JalsaRia.CGen
Imports System.ServiceModel

Public Class frmConsultaFluxoTpProcPen

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' The client uses the shared binding and an endpoint looked up by service name;
            ' session data must be set on it before any call.
            Dim ws As New ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(ws)
            Dim ED As New ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
            Dim propLista As New ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista()

            ' The request carries a new, unfilled filter object and default list properties.
            Dim listaRetorno As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED() = ws.lista(ED, propLista)
            ZALVORO.CGpnGen.FechaCliente(ws)
            If listaRetorno IsNot Nothing Then
                For Each i As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED In listaRetorno
                    ' Inactive entries stay in the list but are marked. For example, description
                    ' "ABC" with flag "N " becomes "ABC (INATIVO)", because Trim removes the
                    ' padding before the comparison.
                    If i.indAtivo.Trim = "N" Then
                        i.descricao = i.descricao + " (INATIVO)"
                    End If
                Next
                cmbTpProcPenalidade.AddItem(listaRetorno)
                cmbTpProcPenalidade.DisplayMember = "Descricao"
                ' Starts with nothing selected, so a search requires an explicit choice.
                cmbTpProcPenalidade.SelectedIndex = -1
            Else
                goGeral.FunGen.Aviso("Nenhum Tipo Processo Penalidade encontrado.")
                ' With no entries there is nothing to search or clear, so both buttons are turned
                ' off.
                btnLocalizar.Enabled = False
                btnLimpar.Enabled = False
            End If
            ' Printing stays off until a search has drawn a flow.
            btnImprimir.Enabled = False

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        ' Declared outside the Try so the Finally block can close it.
        Dim ws As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient = Nothing
        Try
            ws = New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.GpnTipoProcessoPenalidadeEventoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidadeEvento"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(ws)
            Dim tipoProcPenalidadeED As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeED()
            Dim propLista As New ZALVORO.GpnTipoProcessoPenalidadeEventoWS.propriedadesLista()
            Dim rN As New ResultadoRN()

            ' itemY is the running vertical cursor. Stage headings sit at x=10, and the Evento,
            ' Resultado and Rota columns sit at x=30, 370 and 560.
            Dim itemY As Integer = 16
            Dim itemYEts = 10
            Dim itemX As Integer = 30
            Dim itemXRes = 370
            Dim itemXRota = 560

            ' Labels from an earlier search are disposed, then the panel is emptied before new
            ' ones are added.
            LiberaControlesPainel()
            Panel1.Controls.Clear()
            If cmbTpProcPenalidade.SelectedItem IsNot Nothing Then
                tipoProcPenalidadeED.codTpProcPenl = cmbTpProcPenalidade.SelectedItem.codTpProcPenl
                ' The Specified flag marks the code as set, so the serializer sends it.
                tipoProcPenalidadeED.codTpProcPenlSpecified = True

            Else
                goGeral.FunGen.Aviso("Selecione um Tipo Processo Penalidade.")
                ' The Finally block still runs on this early exit and closes the client.
                Exit Sub
            End If
            tipoProcPenalidadeED.indAtivo = "S"

            Dim listaFluxo As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.etapaED() = ws.listaFluxoTipoProcessoPenalidade(tipoProcPenalidadeED)
            If listaFluxo IsNot Nothing Then
                For Each itemFluxo As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.etapaED In listaFluxo
                    'Etapa
                    Dim lbEtapa As New Label()
                    lbEtapa.Text = itemFluxo.codEtapa & " - " & itemFluxo.descricao
                    lbEtapa.Location = New Point(itemYEts, itemY)
                    lbEtapa.AutoSize = True
                    Panel1.Controls.Add(lbEtapa)

                    ' The column header row goes 30 pixels below the stage heading.
                    itemY += 30

                    'Evento
                    Dim lbEvento As New Label()
                    lbEvento.Text = "Evento"
                    lbEvento.Location = New Point(itemX, itemY)
                    lbEvento.AutoSize = True
                    Panel1.Controls.Add(lbEvento)

                    'Resultado
                    Dim lbResultado As New Label()
                    lbResultado.Text = "Resultado"
                    lbResultado.Location = New Point(itemXRes, itemY)
                    lbResultado.AutoSize = True
                    Panel1.Controls.Add(lbResultado)

                    'Rota
                    Dim lbRota As New Label
                    lbRota.Text = "Rota"
                    lbRota.Location = New Point(itemXRota, itemY)
                    lbRota.AutoSize = True
                    Panel1.Controls.Add(lbRota)
                    If itemFluxo.eventoFluxoPenalidadeLista IsNot Nothing Then
                        For Each itemEvento As ZALVORO.GpnTipoProcessoPenalidadeEventoWS.eventoFluxoPenalidadeED In itemFluxo.eventoFluxoPenalidadeLista
                            ' Each event row goes 20 pixels below the previous row. For a first
                            ' stage with two events, the heading is at y=16, the headers at 46 and
                            ' the events at 66 and 86. The step at the end of the stage then puts
                            ' the next stage at 136.
                            itemY += 20
                            Dim listaEtpRota As New Dictionary(Of String, String)
                            Dim listaEvtRota As New Dictionary(Of String, String)

                            'Evento
                            Dim lbEvt As New Label()
                            lbEvt.Text = itemEvento.codigoEvento & " - " & itemEvento.descricao
                            lbEvt.Location = New Point(itemX, itemY)
                            lbEvt.AutoSize = True
                            Panel1.Controls.Add(lbEvt)

                            'Resultado
                            Dim lbRes As New Label()
                            ' The result code is shown as an integer next to the description that
                            ' ResultadoRN.Consulta returns for it.
                            lbRes.Text = CInt(itemEvento.codGddResultOper) & " - " & rN.Consulta(itemEvento.codGddResultOper).Descricao
                            lbRes.Location = New Point(itemXRes, itemY)
                            lbRes.AutoSize = True
                            Panel1.Controls.Add(lbRes)

                            'Rota
                            Dim lbRot As New Label
                            ' The route shows the target stage and the target event, separated by
                            ' " / ".
                            lbRot.Text = itemEvento.codigoEtapaRota & " - " & itemEvento.descricaoEtapaRota & " / " & itemEvento.codigoEventoRota & " - " & itemEvento.descricaoEventoRota
                            lbRot.Location = New Point(itemXRota, itemY)
                            lbRot.AutoSize = True
                            Panel1.Controls.Add(lbRot)

                        Next
                    End If
                    itemY += 50
                Next

                ' Panel1 is added back because the clear handler removes it from GroupBox1.
                GroupBox1.Controls.Add(Panel1)

                btnImprimir.Enabled = True
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado.")
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(ws)
        End Try
    End Sub

    Private Sub LiberaControlesPainel()
        ' Disposing a control removes it from its parent's collection, so walking backwards keeps
        ' the remaining indexes valid.
        For i As Integer = Panel1.Controls.Count - 1 To 0 Step -1
            Panel1.Controls(i).Dispose()
        Next
    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Try
            Me.Close()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            cmbTpProcPenalidade.SelectedIndex = -1
            ' This also removes Panel1 itself from the group box; the next search adds it back.
            GroupBox1.Controls.Clear()
            btnImprimir.Enabled = False
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmbTpProcPenalidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTpProcPenalidade.SelectedIndexChanged
        Try
            ' A new selection drops the flow drawn for the previous one so it cannot be mistaken
            ' for the current one.
            LiberaControlesPainel()
            Panel1.Controls.Clear()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Try
            Dim oImp As New JalsaRia.CImpressao(True)
            ' Prints the form together with the combo box and the panel holding the drawn flow.
            oImp.ImprimirFrames(Me, True, Me.cmbTpProcPenalidade, Me.Panel1)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
