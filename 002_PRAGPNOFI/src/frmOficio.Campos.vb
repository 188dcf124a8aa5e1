' Keeps an already generated letter body in the rich text editor in step with later edits to the
' form fields, and builds the oficioED that is sent to the letter web service. Each Leave handler
' looks in the editor text for a fixed label followed by the value held in a matching ms field,
' replaces it with the field's current text and then records the new value. The handlers depend on
' each ms field holding exactly the value that is written in the body, or their search finds
' nothing. MontaComboDestinatarioVocativo and PopulaCamposOficio call web service clients that are
' always closed in Finally through FechaCliente, and errors go to TrataErro.
Imports System.ServiceModel
Imports JalsaRia.CFunGen
Imports ZALVORO.CgdResponsavelWS
Imports ZALVORO.CGpnGen
Imports ZALVORO.GpnDestinatarioVocativoWS
Imports ZALVORO.GpnOficioWS

Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

#Region "Eventos das Telas"

    ''' <summary>
    ''' Acts only when the body has text and the field really changed: with msSpd "10" and the field
    ''' now "11", every "SPD nº 10" becomes "SPD nº 11". msSpd is updated only when the old phrase
    ''' was found, so if the user deleted it from the body, later exits still search for the old
    ''' number.
    ''' </summary>
    Private Sub prSpd_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prSpd.Leave
        Try
            If prEditorRTF.Text <> String.Empty Then
                If msSpd <> prSpd.Text Then
                    If prEditorRTF.Text.Contains("SPD nº " + msSpd) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("SPD nº " + msSpd, "SPD nº " + prSpd.Text)
                        msSpd = prSpd.Text
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Tries four labels in a fixed order and rewrites only the first one found, so a body with
    ''' both "Proc. nº" and "PEC nº" gets only the first changed. Unlike prSpd_Leave, msAutosProc
    ''' takes the new value even when no label matched.
    ''' </summary>
    Private Sub prAutosProc_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prAutosProc.Leave
        Try
            If prEditorRTF.Text <> String.Empty Then
                If msAutosProc <> prAutosProc.Text Then
                    If prEditorRTF.Text.Contains("Proc. nº " + msAutosProc) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("Proc. nº " + msAutosProc, "Proc. nº " + prAutosProc.Text)
                    Else
                        If prEditorRTF.Text.Contains("Poder Judiciário sob o nº " + msAutosProc) Then
                            prEditorRTF.Text = prEditorRTF.Text.Replace("Poder Judiciário sob o nº " + msAutosProc, "Poder Judiciário sob o nº " + prAutosProc.Text)
                        Else
                            If prEditorRTF.Text.Contains("PEC nº " + msAutosProc) Then
                                prEditorRTF.Text = prEditorRTF.Text.Replace("PEC nº " + msAutosProc, "PEC nº " + prAutosProc.Text)
                            Else
                                If prEditorRTF.Text.Contains("Processo nº " + msAutosProc) Then
                                    prEditorRTF.Text = prEditorRTF.Text.Replace("Processo nº " + msAutosProc, "Processo nº " + prAutosProc.Text)

                                End If
                            End If
                        End If
                    End If
                    ' Runs whether or not a replacement happened, so from now on only the new
                    ' number is searched for.
                    msAutosProc = prAutosProc.Text
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as prAutosProc_Leave with two labels: the "Termo Circunstanciado" phrase is
    ''' preferred, and the "registrado sob" phrase is used only when the first is absent.
    ''' </summary>
    Private Sub prNroTC_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prNroTC.Leave
        Try
            If prEditorRTF.Text <> String.Empty Then
                If msNroTC <> prNroTC.Text Then
                    If prEditorRTF.Text.Contains("Termo Circunstanciado nº " + msNroTC) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("Termo Circunstanciado nº " + msNroTC, "Termo Circunstanciado nº " + prNroTC.Text)
                    Else
                        If prEditorRTF.Text.Contains("registrado sob nº " + msNroTC) Then
                            prEditorRTF.Text = prEditorRTF.Text.Replace("registrado sob nº " + msNroTC, "registrado sob nº " + prNroTC.Text)
                        End If
                    End If

                    msNroTC = prNroTC.Text
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Tries four wordings in turn, and msNroDI changes only when one of them was replaced. The
    ''' second case covers a body built with no DI number, where the double space remains.
    ''' </summary>
    Private Sub prNroDI_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prNroDI.Leave
        Try
            If prEditorRTF.Text <> String.Empty Then
                If msNroDI <> prNroDI.Text Then
                    If prEditorRTF.Text.Contains("Em resposta à DI " + msNroDI) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("Em resposta à DI " + msNroDI, "Em resposta à DI " + prNroDI.Text)
                        msNroDI = prNroDI.Text
                    Else
                        If prEditorRTF.Text.Contains("Em resposta  informamos que") Then
                            ' This test and the Replace below both look for the phrase without any
                            ' number.
                            prEditorRTF.Text = prEditorRTF.Text.Replace("Em resposta  informamos que", "Em resposta à DI " + prNroDI.Text + " informamos que")
                            msNroDI = prNroDI.Text
                        Else
                            ' Comma-bounded forms, written either with a dot ("DI.7") or with a
                            ' space ("DI 7"); the surrounding commas are kept.
                            If prEditorRTF.Text.Contains(", DI." + msNroDI + ",") Then
                                prEditorRTF.Text = prEditorRTF.Text.Replace(", DI." + msNroDI + ",", ", DI." + prNroDI.Text + ",")
                                msNroDI = prNroDI.Text
                            Else
                                If prEditorRTF.Text.Contains(", DI " + msNroDI + ",") Then
                                    prEditorRTF.Text = prEditorRTF.Text.Replace(", DI " + msNroDI + ",", ", DI " + prNroDI.Text + ",")
                                    msNroDI = prNroDI.Text
                                End If
                            End If

                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Try block, so an exception raised here is not passed to TrataErro as in the other
    ''' handlers. msNroBO is updated after any change, even when neither BO label was found.
    ''' </summary>
    Private Sub prNroBO_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prNroBO.Leave
        If prEditorRTF.Text <> String.Empty Then
            If msNroBO <> prNroBO.Text Then
                If prEditorRTF.Text.Contains("Boletim de Ocorrência nº " + msNroBO) Then
                    prEditorRTF.Text = prEditorRTF.Text.Replace("Boletim de Ocorrência nº " + msNroBO, "Boletim de Ocorrência nº " + prNroBO.Text)
                Else
                    If prEditorRTF.Text.Contains("BO nº " + msNroBO) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("BO nº " + msNroBO, "BO nº " + prNroBO.Text)

                    End If
                End If
                msNroBO = prNroBO.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces every occurrence of the whole previous request text anywhere in the body, not only
    ''' after a label. The empty check on msSolicitacao matters because String.Replace throws
    ''' ArgumentException for an empty old value, and Contains of an empty string is always true.
    ''' </summary>
    Private Sub prSolicitacao_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prSolicitacao.Leave
        Try
            If msSolicitacao <> String.Empty Then
                If prEditorRTF.Text <> String.Empty Then
                    If msSolicitacao <> prSolicitacao.Text Then
                        If prEditorRTF.Text.Contains(msSolicitacao) Then
                            prEditorRTF.Text = prEditorRTF.Text.Replace(msSolicitacao, prSolicitacao.Text)
                            msSolicitacao = prSolicitacao.Text
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the previous RG wherever it appears in the body, without a label. It requires both
    ''' the stored value and the new field to be non-empty, so clearing the field leaves the body
    ''' unchanged.
    ''' </summary>
    Private Sub PrRG_Leave(sender As Object, e As EventArgs) Handles PrRG.Leave
        Try
            If msRGCondutor <> String.Empty Then
                If PrRG.Text <> String.Empty Then
                    If msRGCondutor <> PrRG.Text Then
                        If prEditorRTF.Text.Contains(msRGCondutor) Then
                            prEditorRTF.Text = prEditorRTF.Text.Replace(msRGCondutor, PrRG.Text)
                            msRGCondutor = PrRG.Text
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Searches for the stored RG and stored UF joined by "/" and writes the current RG and UF
    ''' fields. Example: stored "123" and "SP", fields "123" and "RJ", so "123/SP" becomes "123/RJ".
    ''' If the RG text no longer matches msRGCondutor, nothing is found.
    ''' </summary>
    Private Sub PrUFCondutor_Leave(sender As Object, e As EventArgs) Handles PrUFCondutor.Leave
        Try
            If PrUFCondutor.Text <> String.Empty Then
                If msUFCondutor <> PrUFCondutor.Text Then
                    If prEditorRTF.Text.Contains(msRGCondutor + "/" + msUFCondutor) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace(msRGCondutor + "/" + msUFCondutor, PrRG.Text + "/" + PrUFCondutor.Text)
                        msUFCondutor = PrUFCondutor.Text
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Matches the destination UF only after the fixed prefix and slash, so the same UF code
    ''' elsewhere in the body is untouched.
    ''' </summary>
    Private Sub PrUFDestino_Leave(sender As Object, e As EventArgs) Handles PrUFDestino.Leave
        Try
            If PrUFDestino.Text <> String.Empty Then
                If msUFDestino <> PrUFDestino.Text Then
                    If prEditorRTF.Text.Contains("CALMETEC/" + msUFDestino) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("CALMETEC/" + msUFDestino, "CALMETEC/" + PrUFDestino.Text)
                        msUFDestino = PrUFDestino.Text
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites "SEDEX: " followed by the old number, and updates msSedex only when that phrase was
    ''' present.
    ''' </summary>
    Private Sub prSedex_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles prSedex.Leave
        Try
            If prEditorRTF.Text <> String.Empty Then
                If msSedex <> prSedex.Text Then
                    If prEditorRTF.Text.Contains("SEDEX: " + msSedex) Then
                        prEditorRTF.Text = prEditorRTF.Text.Replace("SEDEX: " + msSedex, "SEDEX: " + prSedex.Text)
                        msSedex = prSedex.Text
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region
#Region "Métodos Privados"

    ''' <summary>
    ''' Fills the addressee and salutation combo with active entries only (indAtivo "S"), using
    ''' default list properties. Items display vocativoDestFormatado and carry
    ''' nroIntDestinatarioVocativo as their value. If the service returns Nothing, the combo is left
    ''' as it was. wservice starts as Nothing so that Finally can run even when the constructor
    ''' fails.
    ''' </summary>
    Private Sub MontaComboDestinatarioVocativo()
        Dim wservice As GpnDestinatarioVocativoRNImplClient = Nothing
        Dim res As destinatarioVocativoED()
        Try
            wservice = New GpnDestinatarioVocativoRNImplClient(
                GetBind(),
                GetEndpointAddress("GpnDestinatarioVocativo"))
            ' Session data is set on the client before the call, as in PopulaCamposOficio.
            gSubSetaDadosSessao(wservice)

            res = wservice.lista(New destinatarioVocativoED() With {
                                     .indAtivo = "S"
                                 },
                                 New ZALVORO.GpnDestinatarioVocativoWS.propriedadesLista())

            If Not (res Is Nothing) Then
                prDestVocativo.AddItem(res)
                prDestVocativo.DisplayMember = "vocativoDestFormatado"
                prDestVocativo.ValueMember = "nroIntDestinatarioVocativo"
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(wservice)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the given oficioED in place and returns that same instance. It returns Nothing when a
    ''' tab validation fails, and AndAlso stops at the first failing tab. It also returns Nothing
    ''' after TrataErro handles an exception, because the function then ends without a Return.
    ''' </summary>
    Private Function PopulaCamposOficio(ByRef oficioED As oficioED) As oficioED

        Dim res As responsavelED
        Dim wservice As CgdResponsavelRNImplClient = Nothing

        Try

            If ValidaAbaGeral() AndAlso
               ValidaAbaParametros() AndAlso
               ValidaAbaProcesso() Then

                With oficioED
                    .siglaOficio = Me.PrTipoOficio.Value

                    ' Tests the flag bit in opcoesGeral. The individual code is sent only when the
                    ' flag is set and miCodIndiv is positive; otherwise its Specified flag is
                    ' False and the value is zeroed.
                    If (opcoesGeral And enumTabGeral.BotaoCondutor) = enumTabGeral.BotaoCondutor AndAlso miCodIndiv > 0 Then
                        .codIndivKgid251d = miCodIndiv
                        .codIndivKgid251dSpecified = True
                    Else
                        .codIndivKgid251dSpecified = False
                        .codIndivKgid251d = 0
                    End If

                    If (opcoesGeral And enumTabGeral.Condutor) = enumTabGeral.Condutor Then
                        .nomeCondutor = txtCondutor.Text
                    Else
                        .nomeCondutor = Nothing
                    End If

                    .tipoOrgao = prTipoOrgao.Text
                    ' Picks the destination kind: 1 when a registered organ type is chosen (Value
                    ' above 0), sending the selected organ's number; 2 for the text "CFC"; 3 for
                    ' "Outros". In cases 2 and 3 the organ name is sent as free text. Any other
                    ' text leaves tipoDestino as the caller passed it.
                    If prTipoOrgao.Value > 0 Then
                        .nroIntVara = prOrgaoOficial.Value
                        .nroIntVaraSpecified = True
                        .tipoDestino = 1
                        .tipoDestinoSpecified = True
                        .nroIntTipoOrgaoOficial = prTipoOrgao.Value
                        .nroIntTipoOrgaoOficialSpecified = True
                    Else
                        If prTipoOrgao.Text.Equals("CFC") Then
                            .orgaoDestino = prOrgaoOficial.Text
                            .tipoDestino = 2
                            .tipoDestinoSpecified = True
                        ElseIf prTipoOrgao.Text.Equals("Outros") Then
                            .orgaoDestino = prOrgaoOficial.Text
                            .tipoDestino = 3
                            .tipoDestinoSpecified = True

                        End If

                    End If

                    ' Municipality, UF and CEP are copied only when a street is filled; without a
                    ' street they are ignored even if typed.
                    If prEndereco.Text <> String.Empty Then
                        .logradouro = prEndereco.Text

                        If prMunicipio.Text <> String.Empty Then
                            .nomeMunicipio = prMunicipio.Text
                        End If

                        If prUf.Text <> String.Empty Then
                            .uf = prUf.Text
                        End If

                        If prCep.Text <> String.Empty Then
                            ' Strips the dash and stores a number, so "12345-678" gives 12345678.
                            ' Non-numeric text makes CInt throw, which ends the method with
                            ' Nothing.
                            .cep = CInt(prCep.Text.Replace("-", String.Empty))
                            .cepSpecified = True
                        End If

                    End If

                    ' Se Ok, populamos o campo
                    If PrUFDestino.Text <> String.Empty Then
                        .ufDestino = PrUFDestino.Text
                    End If
                    ' When the identity UF is filled, it becomes ufRgCondutor and PrUFCondutor, if
                    ' filled, overwrites the ufDestino set just above. Otherwise PrUFCondutor is
                    ' used as ufRgCondutor.
                    If (prUFIdentidade.Text.Trim <> String.Empty) Then
                        .ufRgCondutor = prUFIdentidade.Text.Trim

                        If PrUFCondutor.Text <> String.Empty Then
                            .ufDestino = PrUFCondutor.Text
                        End If
                    Else
                        If PrUFCondutor.Text <> String.Empty Then
                            .ufRgCondutor = PrUFCondutor.Text
                        End If
                    End If

                    If PrRG.Text <> String.Empty Then
                        .rgCondutor = PrRG.Text
                    End If

                    If prCPFCondutor.Text <> String.Empty Then
                        .cpf = prCPFCondutor.Text
                        .cpfSpecified = True
                    End If

                    If prAssunto.Text <> String.Empty Then
                        .assunto = prAssunto.Text
                    End If

                    ' Looks up the chosen signer by its nroIntResponsavel and copies name, title,
                    ' signature data, logon and sector from the reply. The client is closed in
                    ' Finally.
                    If prAssinatura.SelectedItem IsNot Nothing Then
                        wservice = New CgdResponsavelRNImplClient(GetBind(), GetEndpointAddress("CgdResponsavel"))
                        gSubSetaDadosSessao(wservice)

                        res = wservice.consultaSimples(
                            New responsavelPesqED() With {
                                .nroIntResponsavelSpecified = True,
                                .nroIntResponsavel = CInt(prAssinatura.SelectedItem.nroIntResponsavel)
                            })

                        .assinaturaNome = res.nome
                        .assinaturaTitulo = res.titulo
                        .assinatura = res.assinatura
                        .assinaturaBase64 = res.assinaturaBase64
                        .usuarioAssinatura = res.usuarioLogon
                        .clienteAssinatura = res.setor

                    End If

                    ' Reads destinatario, vocativo and the formatted text straight from the
                    ' selected combo item loaded by MontaComboDestinatarioVocativo.
                    If prDestVocativo.SelectedItem IsNot Nothing Then
                        .destinatario = prDestVocativo.SelectedItem.destinatario
                        .vocativo = prDestVocativo.SelectedItem.vocativo
                        .destVocativo = prDestVocativo.SelectedItem.vocativoDestFormatado
                    End If

                    If prInicialDR.Text <> String.Empty Then
                        .iniciaisDR = prInicialDR.Text
                    End If

                    If prDestinatario.Text.Trim <> String.Empty Then
                        .nomeDestinatario = prDestinatario.Text
                    End If

                    .oficioRequerente = prOficioReq.Text

                    ' A filled date is taken from the control's TextMask. For the letter type
                    ' "OficioCondSPSDD" an empty date becomes the current time. In every other
                    ' case the date is not sent.
                    If prDataSolicitada.Text <> String.Empty Then
                        .dthSolicitada = prDataSolicitada.TextMask
                        .dthSolicitadaSpecified = True
                    ElseIf Me.PrTipoOficio.Value = "OficioCondSPSDD" Then
                        .dthSolicitada = Date.Now
                        .dthSolicitadaSpecified = True
                    Else
                        .dthSolicitadaSpecified = False
                    End If

                    If prSpd.Text <> String.Empty Then
                        ' Slashes are removed, so "123/45" is sent as "12345".
                        .nroSPD = prSpd.Text.Replace("/", String.Empty)
                        .nroSPDSpecified = True
                    Else
                        .nroSPDSpecified = False
                    End If

                    .nroAutosProc = prAutosProc.Text
                    .nroTermoCircuns = prNroTC.Text
                    .nroDI = prNroDI.Text
                    .nroSedex = prSedex.Text
                    .numeroPEC = prPEC.Text
                    ' The process code is sent only when it is not blank after trimming; otherwise
                    ' its Specified flag keeps the value the caller passed.
                    If prNroProcesso.Text.Trim <> String.Empty Then
                        .codProcessoPenalidade = prNroProcesso.Text
                        .codProcessoPenalidadeSpecified = True
                    End If
                    .codigoBo = prNroBO.Text
                    .solicitacao = prSolicitacao.Text
                    ' Stores both the RTF markup and the plain text of the same body.
                    .corpoOficioRTF = prEditorRTF.TextRTF
                    .texto = prEditorRTF.Text
                End With

                Return oficioED

            Else
                Return Nothing
            End If
        Catch ex As Exception
            TrataErro(ex)
        Finally
            FechaCliente(wservice)
        End Try
    End Function

#End Region

End Class
