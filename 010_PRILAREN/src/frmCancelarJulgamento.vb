' Cancels a judgment, a default judgment (revelia), or the execution of a first- or
' second-instance appeal for a penalty process chosen elsewhere. The constructor fills the
' cancellation-reason combo from the reasons service. CarregaForm then copies the search record,
' fixes the mode in miTela, runs that mode's service checks and shows the form. The checks store
' the defense/appeal record in moDefRec, which the OK handler later reads either to send a field
' collection to goGpdReq.CancelaExecucao3 or to call the judgment service's default-judgment
' cancellation. The outcome reaches the caller through mbOK, which CarregaForm returns once
' ShowForm returns.
Imports ZALVORO
Imports ZALVORO.GpnMotivoCancelamentoJulgamentoWS
Imports JalsaRia.CFunGen
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports ZALVORO.GpnDefesaRecursoWS
Imports JalsaRia
Imports ZALVORO.GpnJulgamentoWS
Imports ZALVORO.CGpnGen

Public Class frmCancelarJulgamento

    ''' <summary>
    ''' Mode chosen in CarregaForm; both validations and the OK handler branch on it, and Valida
    ''' derives the appeal type from its numeric value.
    ''' </summary>
    Private miTela As enumTela
    Public Enum enumTela
        enTelaCancelaJulg = 1
        enTelaCancelaJulgRevelia = 2
        enTelaCancelaRec1Instancia = 3
        enTelaCancelaRec2Instancia = 4
    End Enum
    ''' <summary>
    ''' Filled by ClonarObjeto from the caller's record in CarregaForm; it supplies the process
    ''' code, the formatted code and the request number.
    ''' </summary>
    Private moPpED As New pesquisaProcessoED
    ''' <summary>
    ''' Defense/appeal record returned by the validation service; its protocol number and process
    ''' code feed both cancellation paths, so a check must have run before OK is pressed.
    ''' </summary>
    Private moDefRec As GpnDefesaRecursoWS.defesaRecursoED = Nothing
    ''' <summary>
    ''' Result reported to the caller, set only by the OK handler.
    ''' </summary>
    Private mbOK As Boolean = False
    ''' <summary>
    ''' Returns False without showing the form when the mode's check fails; otherwise returns
    ''' whatever the OK handler left in mbOK, so leaving without a successful cancellation yields
    ''' False.
    ''' </summary>
    Public Function CarregaForm(ByVal iTela As enumTela, ByVal oPpED As pesquisaProcessoED) As Boolean

        Try

            ClonarObjeto(moPpED, oPpED)

            txtProcPenal.Text = moPpED.codigoProcessoFormatado
            ' miTela must be set before the checks because ValidaJulgamentoPodeCancelar picks the
            ' defense/appeal type from it.
            miTela = iTela

            Select Case iTela

                Case enumTela.enTelaCancelaJulg
                    Me.Text = "Cancela Julgamento"
                    If Not ValidaJulgamentoPodeCancelar() Then
                        Return False
                    End If

                Case enumTela.enTelaCancelaJulgRevelia
                    Me.Text = "Cancela Julgamento Revelia"
                    If Not ValidaJulgamentoReveliaPodeCancelar() Then
                        Return False
                    End If

                ' For appeals the title embeds moDefRec.nroIntDefesaRecurso, which exists only
                ' after the check has replaced moDefRec, hence the check comes first.
                Case enumTela.enTelaCancelaRec1Instancia
                    If Not ValidaJulgamentoPodeCancelar() Then
                        Return False
                    End If
                    Me.Text = "Cancela Execução de Recurso de PSDD 1ª Instância [" & moDefRec.nroIntDefesaRecurso & "]"

                Case enumTela.enTelaCancelaRec2Instancia
                    If Not ValidaJulgamentoPodeCancelar() Then
                        Return False
                    End If
                    Me.Text = "Cancela Execução de Recurso de PSDD 2ª Instância [" & moDefRec.nroIntDefesaRecurso & "]"

            End Select

            goGeral.ShowForm(Me, True)

            Return mbOK

        Catch ex As Exception

            ' Rewrapping keeps the message and carries the original exception as InnerException;
            ' the other methods follow the same pattern.
            Throw New Exception(ex.Message, ex)

        End Try

    End Function
    ''' <summary>
    ''' Asks the defense/appeal service whether the judgment may be cancelled and keeps its answer
    ''' in moDefRec. When that answer carries a positive request protocol, goGpdReq must also accept
    ''' cancelling that execution. Returns False only from that second check; a null service answer
    ''' raises an exception.
    ''' </summary>
    Private Function ValidaJulgamentoPodeCancelar() As Boolean

        Dim loDefer As GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient = Nothing
        Try

            loDefer = New GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDefesaRecurso"))
            CGpnGen.gSubSetaDadosSessao(loDefer)

            moDefRec = New GpnDefesaRecursoWS.defesaRecursoED
            moDefRec.codProcessoPenalidade = moPpED.codProcessoPenalidade
            ' The Specified flags mark the matching value fields as present in the serialized
            ' request.
            moDefRec.codProcessoPenalidadeSpecified = True

            ' Type code per mode: judgment 1, first-instance appeal 2, second-instance appeal 3.
            Select Case miTela
                Case enumTela.enTelaCancelaJulg
                    moDefRec.codGddTpDefesaRecurso = 1
                Case enumTela.enTelaCancelaRec1Instancia
                    moDefRec.codGddTpDefesaRecurso = 2
                Case enumTela.enTelaCancelaRec2Instancia
                    moDefRec.codGddTpDefesaRecurso = 3
            End Select

            moDefRec.codGddTpDefesaRecursoSpecified = True
            moDefRec = loDefer.validaCondicoesParaAlterarCancelarJulgamento(moDefRec)

            If moDefRec IsNot Nothing Then

                ' A protocol of zero or less skips the execution check, and the method returns
                ' True.
                If moDefRec.nroProtocoloGpd > 0 Then

                    If Not goGpdReq.ValidaCancelaExecucao(moDefRec.nroProtocoloGpd) Then
                        Return False
                    End If

                End If

            Else

                Throw New Exception("A validação de condições para julgamento " & IIf(miTela = enumTela.enTelaCancelaJulg, "da defesa", "do recurso") & " retornou um objeto nulo.")

            End If

            Return True

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            ' Runs on success and failure alike, so the service client is always closed.
            CGpnGen.FechaCliente(loDefer)

        End Try

    End Function
    ''' <summary>
    ''' Runs the default-judgment check. The only way to refuse is an exception from the service or
    ''' client, since every normal return yields True.
    ''' </summary>
    Private Function ValidaJulgamentoReveliaPodeCancelar() As Boolean

        Dim loDefer As GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient = Nothing
        Try

            loDefer = New GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDefesaRecurso"))
            CGpnGen.gSubSetaDadosSessao(loDefer)

            moDefRec = New GpnDefesaRecursoWS.defesaRecursoED
            moDefRec.codProcessoPenalidade = moPpED.codProcessoPenalidade
            moDefRec.codProcessoPenalidadeSpecified = True
            ' The result overwrites moDefRec; CancelamentoJulgRevelia later reads
            ' codProcessoPenalidade from it.
            moDefRec = loDefer.validaCondicoesParaAlterarCancelarJulgamentoRevelia(moDefRec)

            Return True

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            CGpnGen.FechaCliente(loDefer)

        End Try

    End Function
    ''' <summary>
    ''' Loads the active reasons (indAtivo "S"), sorted ascending by descricao, into prMotivoCanc,
    ''' showing descricao and keeping nroIntMotCancJulg as the value. A null or empty list throws,
    ''' so the form cannot be built without reasons.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim loCmb As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImplClient = Nothing
        Try

            loCmb = New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoCancelamentoJulgamento"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(loCmb)

            Dim loPro As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.propriedadesLista
            loPro = New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.propriedadesLista
            ' Room for exactly one sort criterion.
            ReDim loPro.ordenacao(0)

            loPro.ordenacao(0) = New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.ordem
            loPro.ordenacao(0).propriedade = "descricao"
            loPro.ordenacao(0).crescente = True

            Dim loED As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED
            loED = New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED
            loED.indAtivo = "S"

            Dim laED() As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED = loCmb.lista(loED, loPro)

            If laED IsNot Nothing Then

                If laED.Length > 0 Then

                    prMotivoCanc.AddItem(laED)
                    prMotivoCanc.DisplayMember = "descricao"
                    prMotivoCanc.ValueMember = "nroIntMotCancJulg"

                Else

                    Throw New Exception("A pesquisa de motivos de cancelamento de julgamento retornou uma lista vazia.")

                End If

            Else

                Throw New Exception("A pesquisa de motivos de cancelamento de julgamento retornou um objeto nulo.")

            End If

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            ZALVORO.CGpnGen.FechaCliente(loCmb)

        End Try

    End Sub
    ''' <summary>
    ''' Dispatches by mode. Errors go to TrataErro instead of propagating, and mbOK then stays
    ''' False.
    ''' </summary>
    Private Sub PrOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick

        Try

            mbOK = False

            Select Case miTela

                Case enumTela.enTelaCancelaJulg, _
                    enumTela.enTelaCancelaRec1Instancia, _
                    enumTela.enTelaCancelaRec2Instancia

                    mbOK = CancelamentoJulg()

                Case enumTela.enTelaCancelaJulgRevelia

                    mbOK = CancelamentoJulgRevelia()

            End Select

        Catch ex As Exception

            TrataErro(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Builds the late-bound COM field collection sent with CancelaExecucao3. It returns Nothing
    ''' after a warning when no reason is selected, and CancelamentoJulg treats that as an abort.
    ''' </summary>
    Private Function Valida()

        Try

            Dim oJulg As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED
            oJulg = New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED
            Dim vCampo As Object = Nothing
            Dim vCampos As Object = Nothing
            vCampos = CreateObject("PRGPDLIB.DADOSSERVICOED")
            Dim oTrn As Object = CreateObject("ObveTra.CMfTransacao")

            vCampos.campos = oTrn.NewCollection

            If vCampos IsNot Nothing Then

                vCampo = CreateObject("PRGPDLIB.CAMPOED")

                vCampo.nome = "NRO-REQ"
                vCampo.valor = moDefRec.nroProtocoloGpd
                vCampos.campos.Add(vCampo)

                vCampo = CreateObject("PRGPDLIB.CAMPOED")

                vCampo.nome = "COD-PROCESSO"
                ' Separators are stripped, e.g. "12-3/45" becomes "12345".
                vCampo.valor = Replace(Replace(moPpED.nroRequerimentoGpd, "-", ""), "/", "")
                vCampos.campos.Add(vCampo)

                If prMotivoCanc.SelectedIndex < 0 Then
                    goGeral.FunGen.Aviso("Campo Motivo Cancelamento deve ser informado.", Nothing)
                    Return Nothing
                Else

                    vCampo = CreateObject("PRGPDLIB.CAMPOED")

                    vCampo.nome = "NRO-INT-MOT-CANC-JULG"
                    ' Val turns the combo value into a number; non-numeric text gives 0.
                    vCampo.valor = Val(prMotivoCanc.Value)
                    vCampos.campos.Add(vCampo)

                    If miTela = enumTela.enTelaCancelaRec1Instancia Or miTela = enumTela.enTelaCancelaRec2Instancia Then

                        vCampo = CreateObject("PRGPDLIB.CAMPOED")
                        vCampo.nome = "TP-RECURSO"
                        ' Enum arithmetic maps the first-instance mode (3) to 1 and the
                        ' second-instance mode (4) to 2; the field is not sent when cancelling a
                        ' plain judgment.
                        vCampo.valor = miTela - 2
                        vCampos.campos.Add(vCampo)

                    End If

                End If

            End If

            Return vCampos

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function
    ''' <summary>
    ''' Sends the cancellation of the execution identified by moDefRec.nroProtocoloGpd. When Valida
    ''' returns Nothing or CancelaExecucao3 returns False, the function ends without Return, so it
    ''' yields False and the form stays open.
    ''' </summary>
    Private Function CancelamentoJulg() As Boolean

        Try

            Dim vCampos As Object = Nothing

            vCampos = Valida()

            If vCampos IsNot Nothing Then

                If goGpdReq.CancelaExecucao3(moDefRec.nroProtocoloGpd, "", vCampos) Then
                    goGeral.FunGen.Aviso("Julgamento cancelado com sucesso.", Nothing)
                    ' Close runs before Return; the True still reaches PrOk_OKClick and from there
                    ' mbOK.
                    Me.Close()
                    Return True
                End If

            End If

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Function
    ''' <summary>
    ''' Cancels a default judgment directly through the judgment service, using the process code
    ''' from moDefRec and the selected reason. It checks the selection itself because Valida is not
    ''' used on this path.
    ''' </summary>
    Private Function CancelamentoJulgRevelia() As Boolean

        Dim loJulg As ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImplClient = Nothing
        Try

            If prMotivoCanc.SelectedIndex < 0 Then
                goGeral.FunGen.Aviso("Campo Motivo Cancelamento deve ser informado.", Nothing)
                Return False
            End If

            Dim loED As New ZALVORO.GpnJulgamentoWS.julgamentoED
            loJulg = New ZALVORO.GpnJulgamentoWS.GpnJulgamentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnJulgamento"))
            CGpnGen.gSubSetaDadosSessao(loJulg)

            loED.processoPenalidadeED = New ZALVORO.GpnJulgamentoWS.processoPenalidadeED
            loED.processoPenalidadeED.codProcessoPenalidade = moDefRec.codProcessoPenalidade
            loED.processoPenalidadeED.codProcessoPenalidadeSpecified = True
            loED.nroIntMotCancJulg = Val(prMotivoCanc.Value)
            loED.nroIntMotCancJulgSpecified = True

            loJulg.cancelaJulgamentoReveliaManual(loED)

            goGeral.FunGen.Aviso("Julgamento Revelia cancelado com sucesso.", Nothing)

            Me.Close()

            Return True

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally

            ' Closes the judgment client whether or not the call succeeded.
            CGpnGen.FechaCliente(loJulg)

        End Try

    End Function
End Class
