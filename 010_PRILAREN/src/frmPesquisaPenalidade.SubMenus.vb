' Prepares the submenus of the penalty-process list and keeps its menu and criteria tabs in step.
' Before a submenu opens, the handler asks a web service which actions apply to the selected
' process and turns the returned flags into Enabled states. The edital branch also records
' document numbers in moNotEdital. Each branch creates a client and applies session data with
' gSubSetaDadosSessao before its service call, and the clients are handed to FechaCliente
' afterwards. List refreshes re-enable buttons unless mbPesquisando is set, and switching criteria
' tabs clears the list and moves focus.
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports ZALVORO.CGpnPenalidade
Imports ZALVORO.CGpnAutenticacao
Imports JalsaRia.CFunGen

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

#Region " Procedimentos que tratam eventos do objeto prLista"

    ''' <summary>
    ''' Runs with the name of the submenu about to open. Each branch sends the selected process code
    ''' to a service and copies the returned flags onto that submenu's items. Any exception is shown
    ''' through TrataErro, and every item of that submenu is disabled so no state from an earlier
    ''' selection stays enabled. Names not matched by a Case change nothing.
    ''' </summary>
    Private Sub prLista_AntesAbrirSubMenu(ByVal sToolName As String) Handles prLista.AntesAbrirSubMenu

        ' Starts as Nothing so the FechaCliente call after the Select receives Nothing when a
        ' branch never builds this client, as with the edital branch or an unmatched name.
        Dim oRNWS As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = Nothing
        Dim oAcao As GpnProcessoPenalidadeWS.acaoBotaoJulgamentoED
        Dim oProcesso As GpnProcessoPenalidadeWS.processoPenalidadeED

        Select Case sToolName
            Case "btnJulgamento"
                Try


                    ' A new client is built for every opening, bound to the endpoint registered as
                    ' "GpnProcessoPenalidade".
                    oRNWS = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))
                    ' Session data must be applied before the service call, which is why it comes
                    ' straight after construction.
                    gSubSetaDadosSessao(oRNWS)

                    oProcesso = New GpnProcessoPenalidadeWS.processoPenalidadeED
                    ' The selected item must be a pesquisaProcessoED. With no selection, CType
                    ' yields Nothing and reading codProcessoPenalidade throws. A different item
                    ' type makes the cast throw. Either way the catch disables the menu.
                    oProcesso.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    ' In the XML-serialized proxy pattern, a value type is only sent when its
                    ' Specified companion is True, so without this the code would not reach the
                    ' service.
                    oProcesso.codProcessoPenalidadeSpecified = True

                    Me.Cursor = Cursors.WaitCursor

                    ' The wait cursor covers only the remote call. The catch also restores the
                    ' default cursor, because an exception here would skip the reset on the next
                    ' line.
                    oAcao = oRNWS.consultaAcaoBotao(oProcesso)

                    Me.Cursor = Cursors.Default

                    ' Only this branch treats a null reply as an error. The other branches just
                    ' disable their items when the reply is null.
                    If Not oAcao Is Nothing Then
                        prLista.ItemMenu("btnExecutarJulg").Enabled = oAcao.executarJulgamento
                        prLista.ItemMenu("btnConfDefer").Enabled = oAcao.confirmarDeferimento
                        prLista.ItemMenu("btnDetalhesJulg").Enabled = oAcao.consultarJulgamento
                        prLista.ItemMenu("btnEditarJulg").Enabled = oAcao.alterarJulgamento
                        prLista.ItemMenu("btnReveliaJulg").Enabled = oAcao.executarJulgamentoRevelia
                        prLista.ItemMenu("btnCancJulg").Enabled = oAcao.cancelarJulgamento
                        prLista.ItemMenu("btnCancJulgRevelia").Enabled = oAcao.cancelarJulgamentoRevelia
                        prLista.ItemMenu("btnJulgImpRel").Enabled = oAcao.imprimirRelatorioJulgamento
                    Else
                        prLista.ItemMenu("btnExecutarJulg").Enabled = False
                        prLista.ItemMenu("btnConfDefer").Enabled = False
                        prLista.ItemMenu("btnDetalhesJulg").Enabled = False
                        prLista.ItemMenu("btnEditarJulg").Enabled = False
                        prLista.ItemMenu("btnReveliaJulg").Enabled = False
                        prLista.ItemMenu("btnCancJulg").Enabled = False
                        prLista.ItemMenu("btnCancJulgRevelia").Enabled = False
                        prLista.ItemMenu("btnJulgImpRel").Enabled = False

                        ' The exception is caught by the Catch below, which reports it through
                        ' TrataErro and disables the same eight items again.
                        Throw New Exception("A consulta de ações do botão 'Julgamento' retornou um objeto nulo")
                    End If

                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)
                    prLista.ItemMenu("btnExecutarJulg").Enabled = False
                    prLista.ItemMenu("btnConfDefer").Enabled = False
                    prLista.ItemMenu("btnDetalhesJulg").Enabled = False
                    prLista.ItemMenu("btnEditarJulg").Enabled = False
                    prLista.ItemMenu("btnReveliaJulg").Enabled = False
                    prLista.ItemMenu("btnCancJulg").Enabled = False
                    prLista.ItemMenu("btnCancJulgRevelia").Enabled = False
                    prLista.ItemMenu("btnJulgImpRel").Enabled = False
                End Try

            ' Emission submenu: five items follow the flags of acaoBotaoEmissaoED. A null reply
            ' disables them without reporting anything.
            Case "btnEmiNotPessoal"
                Dim oAcaoNP As GpnProcessoPenalidadeWS.acaoBotaoEmissaoED

                Try

                    oRNWS = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))
                    gSubSetaDadosSessao(oRNWS)

                    oProcesso = New GpnProcessoPenalidadeWS.processoPenalidadeED
                    oProcesso.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    oProcesso.codProcessoPenalidadeSpecified = True

                    Me.Cursor = Cursors.WaitCursor

                    oAcaoNP = oRNWS.habilitaBotaoEmissao(oProcesso)

                    Me.Cursor = Cursors.Default

                    If Not oAcaoNP Is Nothing Then
                        prLista.ItemMenu("btnEmissao").Enabled = oAcaoNP.executaEmissao
                        prLista.ItemMenu("btn2ViaInstauracao").Enabled = oAcaoNP.executaSegundaViaInstauracao
                        prLista.ItemMenu("btn2ViaImposicao").Enabled = oAcaoNP.executaSegundaViaImposicao
                        prLista.ItemMenu("btnCancelaInstauracao").Enabled = oAcaoNP.cancelaSegundaViaInstauracao
                        prLista.ItemMenu("btnCancelaImposicao").Enabled = oAcaoNP.cancelaSegundaViaImposicao
                    Else
                        prLista.ItemMenu("btnEmissao").Enabled = False
                        prLista.ItemMenu("btn2ViaInstauracao").Enabled = False
                        prLista.ItemMenu("btn2ViaImposicao").Enabled = False
                        prLista.ItemMenu("btnCancelaInstauracao").Enabled = False
                        prLista.ItemMenu("btnCancelaImposicao").Enabled = False
                    End If

                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)
                    prLista.ItemMenu("btnEmissao").Enabled = False
                    prLista.ItemMenu("btn2ViaInstauracao").Enabled = False
                    prLista.ItemMenu("btn2ViaImposicao").Enabled = False
                    prLista.ItemMenu("btnCancelaInstauracao").Enabled = False
                    prLista.ItemMenu("btnCancelaImposicao").Enabled = False
                End Try

            ' Early-request submenu: same flow as the emission branch, with JARI and CETRAN
            ' second-copy and cancel items driven by acaoBotaoRequerimentoED.
            Case "btnReqAntecipado"
                Dim oAcaoReqAnt As GpnProcessoPenalidadeWS.acaoBotaoRequerimentoED

                Try
                    Me.Cursor = Cursors.Default

                    oRNWS = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))
                    gSubSetaDadosSessao(oRNWS)

                    oProcesso = New GpnProcessoPenalidadeWS.processoPenalidadeED
                    oProcesso.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    oProcesso.codProcessoPenalidadeSpecified = True

                    Me.Cursor = Cursors.WaitCursor

                    oAcaoReqAnt = oRNWS.habilitaBotaoRequerimentoAntecipado(oProcesso)

                    Me.Cursor = Cursors.Default

                    If Not oAcaoReqAnt Is Nothing Then
                        prLista.ItemMenu("btnEmissaoReqAntecipacao").Enabled = oAcaoReqAnt.executaEmissao
                        prLista.ItemMenu("btnReqAntecipacao2Jari").Enabled = oAcaoReqAnt.executaSegundaViaJari
                        prLista.ItemMenu("btnReqAntecipacao2CETRAN").Enabled = oAcaoReqAnt.executaSegundaViaCetran
                        prLista.ItemMenu("btnReqAntecipadoCancelaJARI").Enabled = oAcaoReqAnt.cancelaSegundaViaJari
                        prLista.ItemMenu("btnReqAntecipadoCancelaCETRAN").Enabled = oAcaoReqAnt.cancelaSegundaViaCetran
                    Else
                        prLista.ItemMenu("btnEmissaoReqAntecipacao").Enabled = False
                        prLista.ItemMenu("btnReqAntecipacao2Jari").Enabled = False
                        prLista.ItemMenu("btnReqAntecipacao2CETRAN").Enabled = False
                        prLista.ItemMenu("btnReqAntecipadoCancelaJARI").Enabled = False
                        prLista.ItemMenu("btnReqAntecipadoCancelaCETRAN").Enabled = False
                    End If


                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)
                    prLista.ItemMenu("btnEmissaoReqAntecipacao").Enabled = False
                    prLista.ItemMenu("btnReqAntecipacao2Jari").Enabled = False
                    prLista.ItemMenu("btnReqAntecipacao2CETRAN").Enabled = False
                    prLista.ItemMenu("btnReqAntecipadoCancelaJARI").Enabled = False
                    prLista.ItemMenu("btnReqAntecipadoCancelaCETRAN").Enabled = False
                End Try

            ' The four postal-notice submenus share one branch. The tool name picks both a name
            ' suffix and the stage code sent to the service. For example, "btnNotPostalJARI" gives
            ' sCom "JARI" and codEtapa 4, so the items updated are btnNotPostalEmissaoJARI,
            ' btnNotPostalReemissaoJARI and btnNotPostalCancelarJARI.
            Case "btnNotPostalInstauracao", "btnNotPostalImposicao", "btnNotPostalJARI", "btnNotPostalCETRAN"
                Dim oAcaoEmisPostal As GpnProcessoPenalidadeWS.acaoBotaoEmissaoPostalED

                Try
                    Me.Cursor = Cursors.WaitCursor

                    oRNWS = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))
                    gSubSetaDadosSessao(oRNWS)

                    oProcesso = New GpnProcessoPenalidadeWS.processoPenalidadeED
                    oProcesso.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    oProcesso.codProcessoPenalidadeSpecified = True

                    Dim sCom As String = String.Empty

                    ' The final Else can only mean "btnNotPostalCETRAN", because the Case admits
                    ' just these four names.
                    If sToolName = "btnNotPostalInstauracao" Then
                        sCom = "Instauracao"
                        oProcesso.codEtapa = 1
                    ElseIf sToolName = "btnNotPostalImposicao" Then
                        sCom = "Imposicao"
                        oProcesso.codEtapa = 3
                    ElseIf sToolName = "btnNotPostalJARI" Then
                        sCom = "JARI"
                        oProcesso.codEtapa = 4
                    Else
                        sCom = "CETRAN"
                        oProcesso.codEtapa = 5
                    End If

                    ' Without this flag, the stage code would be omitted from the request, just
                    ' like the process code.
                    oProcesso.codEtapaSpecified = True

                    oAcaoEmisPostal = oRNWS.habilitaBotaoEmissaoPostal(oProcesso)

                    If Not oAcaoEmisPostal Is Nothing Then
                        ' Item names are built by concatenation, so each menu item must be named
                        ' exactly "btnNotPostal" + action + sCom.
                        prLista.ItemMenu("btnNotPostalEmissao" & sCom).Enabled = oAcaoEmisPostal.solicitaEmissao
                        prLista.ItemMenu("btnNotPostalReemissao" & sCom).Enabled = oAcaoEmisPostal.solicitaReemissao
                        prLista.ItemMenu("btnNotPostalCancelar" & sCom).Enabled = oAcaoEmisPostal.cancelar
                    Else
                        prLista.ItemMenu("btnNotPostalEmissao" & sCom).Enabled = False
                        prLista.ItemMenu("btnNotPostalReemissao" & sCom).Enabled = False
                        prLista.ItemMenu("btnNotPostalCancelar" & sCom).Enabled = False
                    End If

                    ' Unlike the other branches, this one restores the cursor only after the menu
                    ' items have been updated.
                    Me.Cursor = Cursors.Default

                Catch ex As Exception
                    ' The catch disables all twelve postal items of all four stages, not only
                    ' those of the submenu being opened.
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)
                    prLista.ItemMenu("btnNotPostalEmissaoInstauracao").Enabled = False
                    prLista.ItemMenu("btnNotPostalReemissaoInstauracao").Enabled = False
                    prLista.ItemMenu("btnNotPostalCancelarInstauracao").Enabled = False
                    prLista.ItemMenu("btnNotPostalEmissaoImposicao").Enabled = False
                    prLista.ItemMenu("btnNotPostalReemissaoImposicao").Enabled = False
                    prLista.ItemMenu("btnNotPostalCancelarImposicao").Enabled = False
                    prLista.ItemMenu("btnNotPostalEmissaoJARI").Enabled = False
                    prLista.ItemMenu("btnNotPostalReemissaoJARI").Enabled = False
                    prLista.ItemMenu("btnNotPostalCancelarJARI").Enabled = False
                    prLista.ItemMenu("btnNotPostalEmissaoCETRAN").Enabled = False
                    prLista.ItemMenu("btnNotPostalReemissaoCETRAN").Enabled = False
                    prLista.ItemMenu("btnNotPostalCancelarCETRAN").Enabled = False
                End Try

            ' Edital submenu: this branch uses the separate GpnEdital service with its own client,
            ' and it closes that client itself.
            Case "btnNotEdital"

                Dim oRNWSEdital As GpnEditalWS.GpnEditalRNImplClient = Nothing
                Dim oRetEditais As GpnEditalWS.editaisProcessoED
                Dim oProcessoEdital As GpnEditalWS.processoPenalidadeED

                Try
                    Me.Cursor = Cursors.Default
                    ' Cleared on every opening, so the collection holds document numbers only for
                    ' the process selected now. Each key is added at most once per opening.
                    moNotEdital.Clear()

                    oRNWSEdital = New GpnEditalWS.GpnEditalRNImplClient(GetBind(), GetEndpointAddress("GpnEdital"))
                    gSubSetaDadosSessao(oRNWSEdital)

                    oProcessoEdital = New GpnEditalWS.processoPenalidadeED
                    ' The selection is still read as the process-penalty search type. Only its
                    ' code is copied into the edital service's own processoPenalidadeED.
                    oProcessoEdital.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    oProcessoEdital.codProcessoPenalidadeSpecified = True

                    Me.Cursor = Cursors.WaitCursor

                    oRetEditais = oRNWSEdital.listaEditaisDoProcesso(oProcessoEdital)

                    Me.Cursor = Cursors.Default

                    If Not oRetEditais Is Nothing Then

                        ' A document number above zero enables the item and stores the number
                        ' under the button's name. For example, nroIntDocArmEditalJari = 0 leaves
                        ' btnNotEditalJARI disabled and adds no key for it.
                        If oRetEditais.nroIntDocArmEditalInstauracao > 0 Then
                            prLista.ItemMenu("btnNotEditalInstauracao").Enabled = True
                            moNotEdital.Add("btnNotEditalInstauracao", oRetEditais.nroIntDocArmEditalInstauracao)
                        Else
                            prLista.ItemMenu("btnNotEditalInstauracao").Enabled = False
                        End If

                        If oRetEditais.nroIntDocArmEditalImposicao > 0 Then
                            prLista.ItemMenu("btnNotEditalImposicao").Enabled = True
                            moNotEdital.Add("btnNotEditalImposicao", oRetEditais.nroIntDocArmEditalImposicao)
                        Else
                            prLista.ItemMenu("btnNotEditalImposicao").Enabled = False
                        End If

                        If oRetEditais.nroIntDocArmEditalJari > 0 Then
                            prLista.ItemMenu("btnNotEditalJARI").Enabled = True
                            moNotEdital.Add("btnNotEditalJARI", oRetEditais.nroIntDocArmEditalJari)
                        Else
                            prLista.ItemMenu("btnNotEditalJARI").Enabled = False
                        End If

                        If oRetEditais.nroIntDocArmEditalCetran > 0 Then
                            prLista.ItemMenu("btnNotEditalCETRAN").Enabled = True
                            moNotEdital.Add("btnNotEditalCETRAN", oRetEditais.nroIntDocArmEditalCetran)
                        Else
                            prLista.ItemMenu("btnNotEditalCETRAN").Enabled = False
                        End If

                        ' The fifth item follows the same rule, using the number in
                        ' nroIntDocArmComunCumpr.
                        If oRetEditais.nroIntDocArmComunCumpr > 0 Then
                            prLista.ItemMenu("btnNotEditalComCump").Enabled = True
                            moNotEdital.Add("btnNotEditalComCump", oRetEditais.nroIntDocArmComunCumpr)
                        Else
                            prLista.ItemMenu("btnNotEditalComCump").Enabled = False
                        End If
                    Else

                        ' With a null reply, nothing is added to moNotEdital, because it was
                        ' already cleared above.
                        prLista.ItemMenu("btnNotEditalInstauracao").Enabled = False
                        prLista.ItemMenu("btnNotEditalImposicao").Enabled = False
                        prLista.ItemMenu("btnNotEditalJARI").Enabled = False
                        prLista.ItemMenu("btnNotEditalCETRAN").Enabled = False
                        prLista.ItemMenu("btnNotEditalComCump").Enabled = False
                    End If

                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)

                    prLista.ItemMenu("btnNotEditalInstauracao").Enabled = False
                    prLista.ItemMenu("btnNotEditalImposicao").Enabled = False
                    prLista.ItemMenu("btnNotEditalJARI").Enabled = False
                    prLista.ItemMenu("btnNotEditalCETRAN").Enabled = False
                    prLista.ItemMenu("btnNotEditalComCump").Enabled = False
                End Try
                ' Closed here because the shared FechaCliente call after the Select only receives
                ' oRNWS. If the constructor threw, this is still Nothing.
                FechaCliente(oRNWSEdital)
            ' Acknowledgement-term submenu: three items follow the emission, re-emission and
            ' cancellation flags. A null reply disables them without reporting anything.
            Case "btnTermoCiencia"
                Dim oAcaoTermoCien As GpnProcessoPenalidadeWS.acaoBotaoEmissaoTermoCienciaED

                Try

                    oRNWS = New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidade"))
                    gSubSetaDadosSessao(oRNWS)

                    oProcesso = New GpnProcessoPenalidadeWS.processoPenalidadeED
                    oProcesso.codProcessoPenalidade = CType(prLista.ItemEDSelecionado, GpnProcessoPenalidadeWS.pesquisaProcessoED).codProcessoPenalidade
                    oProcesso.codProcessoPenalidadeSpecified = True

                    Me.Cursor = Cursors.WaitCursor

                    oAcaoTermoCien = oRNWS.habilitaBotaoEmissaoTermoCiencia(oProcesso)

                    Me.Cursor = Cursors.Default

                    If Not oAcaoTermoCien Is Nothing Then
                        prLista.ItemMenu("btnTermoCienciaEmi").Enabled = oAcaoTermoCien.executaEmissao
                        prLista.ItemMenu("btnTermoCienciaReemi").Enabled = oAcaoTermoCien.executaReemissao
                        prLista.ItemMenu("btnTermoCienciaCancela").Enabled = oAcaoTermoCien.executaCancelamento
                    Else
                        prLista.ItemMenu("btnTermoCienciaEmi").Enabled = False
                        prLista.ItemMenu("btnTermoCienciaReemi").Enabled = False
                        prLista.ItemMenu("btnTermoCienciaCancela").Enabled = False
                    End If

                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    TrataErro(ex)
                    prLista.ItemMenu("btnTermoCienciaEmi").Enabled = False
                    prLista.ItemMenu("btnTermoCienciaReemi").Enabled = False
                    prLista.ItemMenu("btnTermoCienciaCancela").Enabled = False
                End Try

        End Select

        ' One close call serves every branch that uses the process-penalty client. It receives
        ' Nothing when the chosen branch never created one.
        FechaCliente(oRNWS)

    End Sub

#End Region

#Region " Subs suporte para habilitar botões "
    ''' <summary>
    ''' Called when the list asks for its menu items to be enabled. HabilitaBotoes is skipped while
    ''' mbPesquisando is True. Errors are reported through TrataErro and do not reach the list
    ''' control.
    ''' </summary>
    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try

            If Not mbPesquisando Then
                HabilitaBotoes()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Tab changes clear both results and criteria, fill the TPP combo on demand and put focus on
    ''' the first field of the new tab.
    ''' </summary>
    Private Sub tabCriterios_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tabCriterios.SelectedIndexChanged
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Tab 1's combo is filled only while it is empty, so it is loaded on the first visit
            ' and reused on later ones.
            If tabCriterios.SelectedIndex = 1 Then
                If cboTPP.ItensCount = 0 Then
                    goMontaCombo.MontaComboTPP(cboTPP)
                End If
            End If

            ' Clearing on every switch keeps results found with one tab's criteria from being
            ' shown under another tab.
            prLista.LimpaLista()
            prLista.LimpaCriterios()

            ' Tab indexes 0 to 5 each map to one control. Any other index leaves focus where it
            ' was.
            Select Case tabCriterios.SelectedIndex
                Case 0
                    cmbCodProcPen.Focus()
                Case 1
                    txtDtInstInicialCRIT.Focus()
                Case 2
                    prLocalizaOrgao.Focus()
                Case 3
                    txtNroProtocolo.Focus()
                Case 4
                    ucDocumento.SetaFoco()
                Case 5
                    ucInfoPessoais.SetaFoco()
            End Select

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Restored here as well, since an exception from filling the combo or from a Focus
            ' call would skip the reset above.
            Me.Cursor = Cursors.Default
            TrataErro(ex)
        End Try
    End Sub

End Class
