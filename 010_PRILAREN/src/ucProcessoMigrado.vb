' Shows the details of a migrated penalty process in a user control and lays out its groups of
' fields. ConsultaDetalhes takes an andamento, asks the penalty-process web service for that
' step's field values, and writes each value into a textbox chosen by its field code, using
' LeValor to turn the typed value into text. AjustaTela runs the group layout steps and then sets
' the control's height from PosicaoGrupo. The occurrence button uses the three SIP fields to
' request a report from a second service and opens it as a PDF in the temp folder. Each service
' client is given session data before use and is closed in a Finally block; the
' ICadastroProcessoManual members return Nothing.
Imports JalsaRia.UtilNET
Imports ObveTra.DominiosHelper
Imports ObveTra.DadosPessoaisHelper
Imports ObveTra.DadosTecnicosHelper
Imports ObveTra.DadosProcedimentosHelper
Imports ObveTra.STECommon
Imports ZALVORO.CGpnGen
Imports ZALVORO.Constantes
Imports ZALVORO.Enums


Partial Public Class ucProcessoMigrado: Implements ICadastroProcessoManual

    ''' <summary>
    ''' PosicaoGrupo is read by AjustaTela after all group adjustments have run, and its Y becomes
    ''' the control's height.
    ''' </summary>
    Private PosicaoControle, PosicaoGrupo As Point

    ''' <summary>
    ''' Lays out the groups in a fixed order from top to bottom, then sizes the control to fit them.
    ''' </summary>
    Private Sub AjustaTela()
        Try
            AjustaGrupoFato()
            AjustaGrupoSIP()
            AjustaGrupoDocumento()
            AjustaGrupoInfracao()
            AjustaGrupoObservacao()
            ' This must stay after the group calls, because it reads the vertical position they
            ' leave in PosicaoGrupo.
            Me.Height = PosicaoGrupo.Y

        Catch ex As Exception
            ' Wraps the error in a new exception with the same message and the original as inner
            ' exception, so the caller gets the full chain; the other private methods follow the
            ' same pattern.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True as soon as any child control of the group has non-blank text, and False for a
    ''' group with no children or only blank ones. It has no As clause and reads Ctrl.text through
    ''' late binding, so the result is an Object holding a Boolean.
    ''' </summary>
    Private Function PossuiDados(ByVal gBox As GroupBox)
        Try
            PossuiDados = False
            For Each Ctrl As Object In gBox.Controls
                If Ctrl.text.trim <> String.Empty Then
                    PossuiDados = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub AjustaGrupoObservacao()
        Try
            ' prObservacao is set up before its group gbObservacao is activated.
            AtivaControle(prObservacao, False)
            AtivaGrupo(gbObservacao)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the screen from one process step. Nothing is changed when the step carries no
    ''' processoPenalidadeED.
    ''' </summary>
    Private Sub ConsultaDetalhes(ByVal AndamentoProcessoED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED)
        Try

            If AndamentoProcessoED.processoPenalidadeED IsNot Nothing Then
                ' The fact type is looked up only for a positive domain code; for zero or less,
                ' prFatoTipo keeps its text.
                If AndamentoProcessoED.processoPenalidadeED.codGddFato > 0 Then
                    prFatoTipo.Text = goTrataBD.DescrDominio("GPNFATO", AndamentoProcessoED.processoPenalidadeED.codGddFato)
                End If
                Dim gpGpnProcessoPenalidadeED As ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient
                gpGpnProcessoPenalidadeED = New ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                Try
                ' Session data must be set on the client before the service call below.
                gSubSetaDadosSessao(gpGpnProcessoPenalidadeED)
                ' Only nroIntAndamento is sent, with its Specified flag set to True so the proxy
                ' includes the value in the request.
                Dim valorCampoED() As ZALVORO.GpnProcessoPenalidadeWS.valorCampoED = gpGpnProcessoPenalidadeED.listaValorCampoPorIntAndamento(New ZALVORO.GpnProcessoPenalidadeWS.andamentoProcessoED() With {.nroIntAndamentoSpecified = True, .nroIntAndamento = AndamentoProcessoED.nroIntAndamento})
                Dim valorcampo As ZALVORO.GpnProcessoPenalidadeWS.valorCampoED
                For Each valorcampo In valorCampoED
                    ' Each field code writes to one textbox, and codes not listed here are
                    ' ignored. If a code appears twice, the later value overwrites the earlier
                    ' one.
                    Select Case valorcampo.nroIntCampoAndamento
                        Case 106
                            prFatoDataHora.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.Data)
                        Case 83
                            ' Code 83 depends on the process type. For example, with codTpProcPenl
                            ' 7 it goes to prInfracaoLocal, with 6 it goes to prFatoLocal, and
                            ' with any other type it is dropped.
                            Select Case AndamentoProcessoED.processoPenalidadeED.codTpProcPenl
                                Case 6
                                    prFatoLocal.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                                Case 1, 7, 11
                                    prInfracaoLocal.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                            End Select
                        Case 60
                            ' Code 60 works the same way: type 2 fills prFatoMunicipio, types 1, 7
                            ' and 11 fill prInfracaoMunicipio, and other types ignore it.
                            Select Case AndamentoProcessoED.processoPenalidadeED.codTpProcPenl
                                Case 2
                                    prFatoMunicipio.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                                Case 1, 7, 11
                                    prInfracaoMunicipio.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                            End Select
                        Case 78
                            prFatoDescricao.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 75
                            prSIPAno.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 91
                            prSIPNumeroOcorrencia.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 94
                            prSIPOrgao.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 88
                            prDocumentoNroDocto.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 89
                            prDocumentoNroLaudo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 90
                            prDocumentoNroPre.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 92
                            prDocumentoNroTermo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 95
                            prDocumentoOrigemDocto.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 98
                            prDocumentoProntuario.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 79
                            prDocumentoNroFicha.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 77
                            prDocumentoCodigoCID.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 96
                            prInfracaoPlacaVeiculo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 104
                            prInfracaoUFVeiculo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 84
                            prInfracaoMarcaVeiculo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 86
                            prInfracaoMunicipioVeiculo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 81
                            prInfracaoLista.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 80
                            prInfracaoComplementares.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 76
                            prInfracaoArtigo.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 82
                            prInfracaoItem.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 103
                            prInfracaoTeorAlcoolico.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 87
                            prInfracaoNroAuto.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 93
                            prInfracaoOrgaoOAT.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 85
                            prInfracaoMatricula.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 101
                            prInfracaoRegistroPRE.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.NUMERICO)
                        Case 102
                            prInfracaoResponsavel.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 105
                            prInfracaoUnidadeMilitar.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                        Case 51
                            prObservacao.Text = LeValor(valorcampo, ZALVORO.Enums.enTipoValor.ALFANUMERICO)
                    End Select
                Next
                Finally
                    ' The client is closed even when the service call or a textbox assignment
                    ' throws.
                    ZALVORO.CGpnGen.FechaCliente(gpGpnProcessoPenalidadeED)
                End Try
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Turns a field value into display text by reading the member that matches the requested type.
    ''' Any type not handled here gives an empty string.
    ''' </summary>
    Private Function LeValor(ByVal valorCampoED As ZALVORO.GpnProcessoPenalidadeWS.valorCampoED, ByVal TipoValor As ZALVORO.Enums.enTipoValor) As String
        Try
            Select Case TipoValor
                Case ZALVORO.Enums.enTipoValor.Data
                    ' Day and month are zero-padded and the time uses a 24-hour clock with
                    ' seconds.
                    Return valorCampoED.valorDth.ToString("dd/MM/yyyy HH:mm:ss")
                Case ZALVORO.Enums.enTipoValor.NUMERICO
                    ' A numeric value of 94 becomes "94".
                    Return valorCampoED.valorNum.ToString
                Case ZALVORO.Enums.enTipoValor.ALFANUMERICO
                    ' A missing text value gives an empty string instead of failing on Trim.
                    If valorCampoED.valorTxt IsNot Nothing Then
                        Return valorCampoED.valorTxt.Trim
                    End If
            End Select
            Return String.Empty
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Checks year, occurrence number and agency in that order and warns only about the first blank
    ''' one. Errors are shown to the user as a warning here instead of being rethrown.
    ''' </summary>
    Private Sub btnRelOcorrPoliciais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelOcorrPoliciais.Click
        Try
            If prSIPAno.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Ano não informado.", Nothing)
            ElseIf prSIPNumeroOcorrencia.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Nº Ocorrência não informado.", Nothing)
            ElseIf prSIPOrgao.Text.Trim = String.Empty Then
                goGeral.FunGen.Aviso("Órgão não informado.", Nothing)
            Else

                Dim gpnOcorrPolicRNImplClient As ZALVORO.GpnIspOcorrenciaWS.GpnIspOcorrenciaRNImplClient
                gpnOcorrPolicRNImplClient = New ZALVORO.GpnIspOcorrenciaWS.GpnIspOcorrenciaRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnIspOcorrencia"))
                Try
                gSubSetaDadosSessao(gpnOcorrPolicRNImplClient)


                Dim ispOcorrenciaPesquisaED As ZALVORO.GpnIspOcorrenciaWS.ispOcorrenciaPesquisaED
                ' CInt throws for non-numeric text, and the outer handler shows that message. Each
                ' Specified flag is set so the proxy sends the matching value.
                ispOcorrenciaPesquisaED = New ZALVORO.GpnIspOcorrenciaWS.ispOcorrenciaPesquisaED() With {.aaRegistroSpecified = True _
                                                                                                         , .aaRegistro = CInt(prSIPAno.Text.Trim) _
                                                                                                         , .nroIntSpecified = True _
                                                                                                         , .nroInt = CInt(prSIPNumeroOcorrencia.Text.Trim) _
                                                                                                         , .orgRegSpecified = True _
                                                                                                         , .orgReg = CInt(prSIPOrgao.Text.Trim)}


                Dim strRelat As String
                Dim strNomePDF As String

                strRelat = gpnOcorrPolicRNImplClient.imprime(ispOcorrenciaPesquisaED)

                ' A blank report string opens nothing, but the client is still closed in Finally.
                If strRelat.Trim <> String.Empty Then

                    ' The file name holds the three search values plus the current tick count, for
                    ' example year 12, occurrence 345 and agency 6 give
                    ' "~OcorPol_12_345_6_<ticks>.pdf". The ticks keep repeated prints from reusing
                    ' a name.
                    strNomePDF = "~OcorPol_" & _
                                 prSIPAno.Text.Trim & "_" & _
                                 prSIPNumeroOcorrencia.Text.Trim & "_" & _
                                 prSIPOrgao.Text.Trim & "_" & _
                                 System.DateTime.Now.Ticks.ToString & ".pdf"

                    ' The report string and the full path under PastaTemp are passed together to
                    ' AbrirArquivo.
                    ZALVORO.CGpnGen.AbrirArquivo(strRelat, strNomePDF, ZALVORO.CGpnGen.PastaTemp & strNomePDF, False)

                End If
                Finally
                    ZALVORO.CGpnGen.FechaCliente(gpnOcorrPolicRNImplClient)
                End Try
            End If
        Catch ex As Exception
            goGeral.FunGen.Aviso(ex.Message, Nothing)
        End Try
    End Sub

#Region "Interface Processo Manual"
    ''' <summary>
    ''' This control supplies no manual process record, and both overloads return Nothing.
    ''' </summary>
    Public Function RecuperarProcessoManual() As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        Return Nothing
    End Function
    ''' <summary>
    ''' verificaAlteracao and iCodTpProc are accepted to satisfy the interface but do not change the
    ''' result.
    ''' </summary>
    Public Function RecuperarProcessoManual(ByVal verificaAlteracao As Boolean, Optional ByVal iCodTpProc As Integer = 0) As ZALVORO.GpnProcessoPenalidadeManualWS.processoPenalidadeManualED Implements ICadastroProcessoManual.RecuperarProcessoManual
        Return Nothing
    End Function
#End Region

End Class
