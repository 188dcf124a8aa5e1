' Declares bit-flag enums that list which fields each group of letter types requires on the Geral,
' Parâmetros and Processo tabs, and validates each tab against the masks held in opcoesGeral,
' opcoesParametros and opcoesProcesso. Each validation function tests the flags in a fixed order
' and stops at the first required control that is blank, calling MoveFocoControle with a message,
' the tab and the control, so the user is shown one problem at a time. prePreencherCampos copies a
' received oficioED into the controls and the ms* fields, then calls
' PopulaVariaveisParaEventoLeave once everything is filled. The button handlers pass moOficioED to
' the e-mail form, fetch its stored PDF from the document web service, or reopen it in a new
' instance of this form.
Imports JalsaRia
Imports ZALVORO
Imports ZALVORO.CGpnGen

Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

#Region "Declarações"

    ''' <summary>
    ''' Each single field is a distinct power of two, so fields combine with Or into one mask and
    ''' are tested one bit at a time with And. The composite members are masks for groups of letter
    ''' types; for example OficioCondJudEOdjsGeral is 1+2+4+8+4096+8192+16384+32768+65536 = 126991.
    ''' </summary>
    Private Enum enumTabGeral
        Nenhum = 0
        Condutor = 1
        BotaoCondutor = 2
        OficioPara = 4
        OrgaoOficial = 8
        Endereco = 16
        Municipio = 32
        UF = 64
        CEP = 128
        UFDestino = 256
        UFCondutor = 512
        RGCondutor = 1024
        UFIdentidade = 2048
        Assunto = 4096
        Assinatura = 8192
        Iniciais = 16384
        DestinatarioVocativo = 32768
        DestinatarioOficio = 65536
        CPFCondutor = 131072

        ' Fields of each group of letter types (LigaControlesTabGeral).
        OficioCondJudEOdjsGeral = Condutor Or BotaoCondutor Or OficioPara Or OrgaoOficial Or Assunto Or _
                                  Assinatura Or Iniciais Or DestinatarioVocativo Or DestinatarioOficio
        OficioPadraoVariasOpcoes = OficioCondJudEOdjsGeral
        ''' <summary>
        ''' 126991 Or 256 = 127247, so only this group makes ValidaAbaGeral require UF Destino.
        ''' </summary>
        OficioTransUf = OficioCondJudEOdjsGeral Or UFDestino
        ''' <summary>
        ''' 126991 + 1024 + 512 + 131072 = 259599, adding RG, UF of the RG and CPF of the driver to
        ''' the general mask.
        ''' </summary>
        OficioDadosComp = OficioCondJudEOdjsGeral Or RGCondutor Or UFCondutor Or CPFCondutor
        ''' <summary>
        ''' 126991 + 1024 + 512 + 2048 = 130575. UFIdentidade has no check in ValidaAbaGeral, so of
        ''' these three flags only RG and UF of the RG are validated.
        ''' </summary>
        OficioImpRedUF = OficioCondJudEOdjsGeral Or RGCondutor Or UFCondutor Or UFIdentidade
        OficioSolComCNL = OficioCondJudEOdjsGeral
        OficioMedidaAdmBPrev = OficioCondJudEOdjsGeral
        OficioMedidaAdmDJud = OficioCondJudEOdjsGeral
        OficioMedidaAdmDen = OficioCondJudEOdjsGeral
    End Enum

    ''' <summary>
    ''' Same power-of-two scheme for the Parâmetros tab; the composite members group the fields each
    ''' letter type asks for.
    ''' </summary>
    Private Enum enumTabParametros
        Nenhum = 0
        OficioRequerente = 1
        DataSolicitada = 2
        SPD = 4
        AutosProcesso = 8
        NrTermoCircunstanciado = 16
        DI = 32
        Sedex = 64
        PEC = 128

        ' Fields of each group of letter types (LigaControlesTabParametros).
        OApplNaoHab_ODJCasPad_OdevCNH_OdjCauRecic_Decisao_OificoReq_Ass = OficioRequerente Or DataSolicitada
        ''' <summary>
        ''' PEC alone (128); ValidaAbaParametros then checks only prPEC, using the "process number"
        ''' message.
        ''' </summary>
        NroProcPenalidades_Ass = PEC
        ''' <summary>
        ''' 64 Or 2 = 66, so ValidaAbaParametros checks only the date and the SEDEX number.
        ''' </summary>
        Sedex_Ass = Sedex Or DataSolicitada
        ''' <summary>
        ''' 1+128+16+8+32+2 = 187. AutosProcesso (8) is part of the mask but ValidaAbaParametros has
        ''' no check for it.
        ''' </summary>
        NroProTermoCircunAutosDI_DthSolicitada_Ass = OficioRequerente Or PEC Or NrTermoCircunstanciado Or AutosProcesso Or DI Or DataSolicitada
        NroProTermoCircunAutosDi_PrazoRecurso_Ass = NroProTermoCircunAutosDI_DthSolicitada_Ass
        AssinaturaDados = OApplNaoHab_ODJCasPad_OdevCNH_OdjCauRecic_Decisao_OificoReq_Ass
    End Enum

    ''' <summary>
    ''' Flags for the Processo tab; JUCEMG is an alias that carries the same value as Solicitacao
    ''' (4).
    ''' </summary>
    Private Enum enumTabProcesso
        Nenhum = 0
        CodigoProcesso = 1
        BO = 2
        Solicitacao = 4

        JUCEMG = Solicitacao
    End Enum

    ''' <summary>
    ''' Tab identifiers passed to MoveFocoControle to say which tab holds the control that failed.
    ''' </summary>
    Private Enum enumAbas
        Nenhum = 0
        Geral = 1
        Parametros = 2
        Processo = 4
    End Enum

    ''' <summary>
    ''' Form modes numbered 1 to 3 in sequence rather than as flags, so a value is compared as a
    ''' whole, never combined.
    ''' </summary>
    Private Enum enumOperacao
        Novo = 1
        Detalhes = 2
        Editar = 3
    End Enum

#End Region

#Region "Validações"
    ''' <summary>
    ''' Returns True only when every check whose flag is set in opcoesGeral passes; the order of the
    ''' blocks decides which blank field the user is sent to first. If an exception is caught,
    ''' TrataErro runs and the function ends without a Return, so it yields False.
    ''' </summary>
    Private Function ValidaAbaGeral() As Boolean
        Try
            ' (mask And flag) = flag isolates one bit: with opcoesGeral = 127247 (OficioTransUf),
            ' 127247 And 1 = 1, so the driver name is required.
            If ((opcoesGeral And enumTabGeral.Condutor) = enumTabGeral.Condutor) Then
                If txtCondutor.Text.Trim = String.Empty Then
                    MoveFocoControle("Informe um Condutor.", enumAbas.Geral, txtCondutor)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.OficioPara) = enumTabGeral.OficioPara) Then
                ' This checks for a selection rather than text; SelectedIndex is -1 when nothing
                ' is chosen.
                If prTipoOrgao.SelectedIndex = -1 Then
                    MoveFocoControle("Selecione um Tipo Órgão Oficial.", enumAbas.Geral, prTipoOrgao)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.OrgaoOficial) = enumTabGeral.OrgaoOficial) Then
                If prOrgaoOficial.Text.Trim = String.Empty Then
                    MoveFocoControle("Selecione um Órgão Oficial.", enumAbas.Geral, prOrgaoOficial)
                    Return False
                End If
            End If

            ' None of the composite masks in enumTabGeral include Endereco, Municipio, UF or CEP,
            ' so these four checks run only when those bits are set into opcoesGeral individually.
            If ((opcoesGeral And enumTabGeral.Endereco) = enumTabGeral.Endereco) Then
                If prEndereco.Text.Trim = String.Empty Then
                    MoveFocoControle("Endereço deve ser informado.", enumAbas.Geral, prEndereco)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.Municipio) = enumTabGeral.Municipio) Then
                If prMunicipio.Text.Trim = String.Empty Then
                    MoveFocoControle("Município deve ser informado.", enumAbas.Geral, prMunicipio)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.UF) = enumTabGeral.UF) Then
                If prUf.Text.Trim = String.Empty Then
                    MoveFocoControle("UF deve ser informada.", enumAbas.Geral, prUf)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.CEP) = enumTabGeral.CEP) Then
                If prCep.Text.Trim = String.Empty Then
                    MoveFocoControle("CEP deve ser informado.", enumAbas.Geral, prCep)
                    Return False
                End If
            End If

            ' With the general mask 126991, 126991 And 256 = 0, so this check is skipped; with
            ' 127247 it runs.
            If ((opcoesGeral And enumTabGeral.UFDestino) = enumTabGeral.UFDestino) Then
                If PrUFDestino.Text.Trim = String.Empty Then
                    MoveFocoControle("UF Destino deve ser informada.", enumAbas.Geral, PrUFDestino)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.UFCondutor) = enumTabGeral.UFCondutor) Then
                If PrUFCondutor.Text.Trim = String.Empty Then
                    MoveFocoControle("UF do RG do Condutor deve ser informada.", enumAbas.Geral, PrUFCondutor)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.RGCondutor) = enumTabGeral.RGCondutor) Then
                If PrRG.Text.Trim = String.Empty Then
                    MoveFocoControle("RG Condutor deve ser informado.", enumAbas.Geral, PrRG)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.CPFCondutor) = enumTabGeral.CPFCondutor) Then
                If prCPFCondutor.Text.Trim = String.Empty Then
                    MoveFocoControle("CPF deve ser informado.", enumAbas.Geral, prCPFCondutor)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.Assinatura) = enumTabGeral.Assinatura) Then
                If prAssinatura.Text.Trim = String.Empty Then
                    MoveFocoControle("Deve ser selecionado um nome para assinatura.", enumAbas.Geral, prAssinatura)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.DestinatarioVocativo) = enumTabGeral.DestinatarioVocativo) Then
                ' Tests SelectedItem, so text typed into the box that does not match a list item
                ' still fails.
                If prDestVocativo.SelectedItem Is Nothing Then
                    MoveFocoControle("Destinatário/Vocativo deve ser informado.", enumAbas.Geral, prDestVocativo)
                    Return False
                End If
            End If

            If ((opcoesGeral And enumTabGeral.DestinatarioOficio) = enumTabGeral.DestinatarioOficio) Then
                If prDestinatario.Text.Trim = String.Empty Then
                    MoveFocoControle("Destinatário Ofício deve ser informado.", enumAbas.Geral, prDestinatario)
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns True at once for the types "OficioPadrao" and "OficioCondSPSDD", whatever flags
    ''' opcoesParametros holds. For every other type it checks each flagged field in order and stops
    ''' at the first failure. A caught exception also yields False.
    ''' </summary>
    Private Function ValidaAbaParametros() As Boolean
        Try
            If PrTipoOficio.Value <> "OficioPadrao" AndAlso PrTipoOficio.Value <> "OficioCondSPSDD" Then

                If ((opcoesParametros And enumTabParametros.OficioRequerente) = enumTabParametros.OficioRequerente) _
                    AndAlso (prOficioReq.Text.Trim = String.Empty) Then

                    MoveFocoControle("Ofício deve ser informado.", enumAbas.Parametros, prOficioReq)
                    Return False
                End If

                ' An empty date and an unparseable date get different messages; the empty test
                ' comes first, so IsValid is only consulted when something was typed.
                If ((opcoesParametros And enumTabParametros.DataSolicitada) = enumTabParametros.DataSolicitada) Then
                    If prDataSolicitada.Text.Trim = String.Empty Then
                        MoveFocoControle("Data deve ser informada.", enumAbas.Parametros, prDataSolicitada)
                        Return False
                    ElseIf Not prDataSolicitada.IsValid Then
                        MoveFocoControle("Data Inválida.", enumAbas.Parametros, prDataSolicitada)
                        Return False
                    End If
                End If

                ' No composite mask in enumTabParametros includes SPD, so this check needs the bit
                ' set on its own.
                If ((opcoesParametros And enumTabParametros.SPD) = enumTabParametros.SPD) _
                    AndAlso (prSpd.Text.Trim = String.Empty) Then
                    MoveFocoControle("Nro. do SPD deve ser informado.", enumAbas.Parametros, prSpd)
                    Return False
                End If

                If ((opcoesParametros And enumTabParametros.NrTermoCircunstanciado) = enumTabParametros.NrTermoCircunstanciado) _
                    AndAlso (prNroTC.Text.Trim = String.Empty) Then

                    MoveFocoControle("Nro. Termo Circunstanciado deve ser informado.", enumAbas.Parametros, prNroTC)
                    Return False
                End If


                If ((opcoesParametros And enumTabParametros.DI) = enumTabParametros.DI) _
                    AndAlso (prNroDI.Text.Trim = String.Empty) Then
                    MoveFocoControle("Nro. DI do Processo deve ser informado.", enumAbas.Parametros, prNroDI)
                    Return False
                End If

                If ((opcoesParametros And enumTabParametros.Sedex) = enumTabParametros.Sedex) _
                    AndAlso (prSedex.Text.Trim = String.Empty) Then
                    MoveFocoControle("SEDEX deve ser informado.", enumAbas.Parametros, prSedex)
                    Return False
                End If

                ' The PEC flag guards prPEC, and the message asks for the process number.
                If ((opcoesParametros And enumTabParametros.PEC) = enumTabParametros.PEC) _
                    AndAlso (prPEC.Text.Trim = String.Empty) Then
                    MoveFocoControle("Nro. do processo deve ser informado.", enumAbas.Parametros, prPEC)
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Unlike the Parâmetros tab, these checks are not gated by the letter type, only by the bits
    ''' in opcoesProcesso. The first blank required field wins, and a caught exception yields False.
    ''' </summary>
    Private Function ValidaAbaProcesso() As Boolean
        Try
            If ((opcoesProcesso And enumTabProcesso.CodigoProcesso) = enumTabProcesso.CodigoProcesso) _
                AndAlso (prNroProcesso.Text.Trim = String.Empty) Then
                MoveFocoControle("Código Processo deve ser informado.", enumAbas.Processo, prNroProcesso)
                Return False
            End If

            If ((opcoesProcesso And enumTabProcesso.BO) = enumTabProcesso.BO) _
                AndAlso (prNroBO.Text.Trim = String.Empty) Then
                MoveFocoControle("Nro. B.O. deve ser informado.", enumAbas.Processo, prNroBO)
                Return False
            End If

            If ((opcoesProcesso And enumTabProcesso.Solicitacao) = enumTabProcesso.Solicitacao) _
                AndAlso (prSolicitacao.Text.Trim = String.Empty) Then
                MoveFocoControle("Solicitação deve ser informado.", enumAbas.Processo, prSolicitacao)
                Return False
            End If

            Return True
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function
#End Region

#Region "Pré-Preencher Campos"
    ''' <summary>
    ''' Fills the form from an existing letter record. Some fields are copied only when the source
    ''' holds a value, so in those cases the control keeps what it already showed; others are
    ''' assigned directly, Nothing included.
    ''' </summary>
    Public Sub prePreencherCampos(oOficioED As GpnOficioWS.oficioED)
        Try

            ' A linked individual record takes priority and also sets miCodIndiv. Otherwise a
            ' non-blank free-text driver name is used and miCodIndiv keeps its previous value.
            If Not (oOficioED.individuoKgid251ED Is Nothing) Then
                miCodIndiv = oOficioED.individuoKgid251ED.k251CodIndiv
                txtCondutor.Text = oOficioED.individuoKgid251ED.k251Nome
            ElseIf Not (oOficioED.nomeCondutor Is Nothing) AndAlso Not (oOficioED.nomeCondutor.Trim = String.Empty) Then
                txtCondutor.Text = oOficioED.nomeCondutor
            End If


            ' Selects the list item whose text matches the stored organ type, instead of assigning
            ' the text directly.
            If Not (oOficioED.tipoOrgao Is Nothing) Then _
                 prTipoOrgao.SelectedIndex = prTipoOrgao.IndexOfText(oOficioED.tipoOrgao)

            ' A positive nroIntVara selects the organ by its internal number. Zero or less falls
            ' back to the free text in orgaoDestino.
            If oOficioED.nroIntVara > 0 Then
                prOrgaoOficial.Value = oOficioED.nroIntVara
            Else
                prOrgaoOficial.Text = oOficioED.orgaoDestino
            End If


            ' Assigned without a Nothing check, so a missing value in the record overwrites
            ' whatever the control held.
            prEndereco.Text = oOficioED.endereco
            prMunicipio.Text = oOficioED.nomeMunicipio
            prUf.Text = oOficioED.uf
            prCep.Text = oOficioED.cep
            PrUFDestino.Text = oOficioED.ufDestino
            PrUFCondutor.Text = oOficioED.ufRgCondutor
            PrRG.Text = oOficioED.rgCondutor
            prCPFCondutor.Text = oOficioED.cpf

            If Not (oOficioED.assunto Is Nothing) Then prAssunto.Text = oOficioED.assunto

            If Not (oOficioED.iniciaisDR Is Nothing) Then prInicialDR.Text = oOficioED.iniciaisDR

            If Not (oOficioED.destVocativo Is Nothing) Then _
               prDestVocativo.SelectedIndex = prDestVocativo.IndexOfText(oOficioED.destVocativo)


            If Not (oOficioED.usuarioAssinatura Is Nothing) Then _
                prAssinatura.Value = oOficioED.usuarioAssinatura

            If Not (oOficioED.iniciaisDR Is Nothing) Then prInicialDR.Text = oOficioED.iniciaisDR

            prDestinatario.Text = oOficioED.nomeDestinatario

            prEditorRTF.Text = oOficioED.texto

            prOficioReq.Text = oOficioED.oficioRequerente

            ' An unset Date is DateTime.MinValue, whose year is 1, so this leaves the field empty
            ' when no date was stored.
            If oOficioED.dthSolicitada.Year > 1 Then prDataSolicitada.Text = oOficioED.dthSolicitada

            ' Zero means no SPD number, and prSpd is then left unchanged.
            If oOficioED.nroSPD > 0 Then prSpd.Text = oOficioED.nroSPD

            prAutosProc.Text = oOficioED.nroAutosProc

            prNroTC.Text = oOficioED.nroTermoCircuns

            prNroDI.Text = oOficioED.nroDI

            prSedex.Text = oOficioED.nroSedex

            ' Keeps copies of the loaded values in fields, separate from whatever the user may
            ' later type into the controls.
            msAutosProc = oOficioED.nroAutosProc
            msNroTC = oOficioED.nroTermoCircuns
            msNroDI = oOficioED.nroDI
            msOficioReq = oOficioED.oficioRequerente

            ' A process code of zero or less leaves both prNroProcesso and msNroProcesso
            ' untouched.
            If oOficioED.codProcessoPenalidade > 0 Then
                prNroProcesso.Text = oOficioED.codProcessoPenalidade
                msNroProcesso = oOficioED.codProcessoPenalidade
            End If

            ' The process code field is locked after loading, whether or not a code was found.
            prNroProcesso.Enabled = False


            If Not (oOficioED.codigoBo Is Nothing) Then
                prNroBO.Text = oOficioED.codigoBo
                msNroBO = oOficioED.codigoBo
            End If

            If Not (oOficioED.solicitacao Is Nothing) Then
                ' Like the other lists, the request type is matched by its text, and the raw
                ' string is kept in msSolicitacao.
                prSolicitacao.SelectedIndex = prSolicitacao.IndexOfText(oOficioED.solicitacao)
                msSolicitacao = oOficioED.solicitacao
            End If

            ' Runs last so that it sees the controls and ms* fields already filled.
            PopulaVariaveisParaEventoLeave()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the current letter record, moOficioED, to the e-mail form's CarregaForm.
    ''' </summary>
    Private Sub Enviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        Try
            Dim oForm As New frmEmail
            Dim oEd As GpnOficioWS.oficioED

            oEd = oForm.CarregaForm(moOficioED)


        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnVisualizar_Click(sender As Object, e As EventArgs) Handles btnVisualizar.Click
        ' Declared outside Try as Nothing so that the Finally block can hand the client to
        ' FechaCliente even when construction fails.
        Dim oWS As GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient = Nothing
        Try
            oWS = New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(GetBind(), GetEndpointAddress("GpnDocumentoArmazenado"))
            ' Applies the session data to the client before any service call is made.
            gSubSetaDadosSessao(oWS)

            Dim odocArmazenadoED As New GpnDocumentoArmazenadoWS.documentoArmazenadoED

            Dim opdf As GpnDocumentoArmazenadoWS.pdfED

            ' Without the Specified flag set to True, the serializer would leave out this
            ' value-typed number and the service would receive no document id.
            odocArmazenadoED.nroIntDocArmazenadoSpecified = True
            odocArmazenadoED.nroIntDocArmazenado = moOficioED.nroIntDocArmazenado


            opdf = oWS.obtemDocumentoArmazenado(odocArmazenadoED, True)


            ' When the service returns Nothing, no file is opened.
            If Not opdf Is Nothing Then
                ' The PDF is given as Base64 and is opened from the temporary folder under its
                ' file name plus ".pdf".
                AbrirArquivo(opdf.pdfBase64, opdf.nomeDoArquivo, PastaTemp() & opdf.nomeDoArquivo & ".pdf", False)
            End If


        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the same letter record into a new instance of this form first, then closes the current
    ''' one.
    ''' </summary>
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        Try


            Dim oForm As New frmOficio
            oForm.CarregaForm(moOficioED)
            Me.Close()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
