' Loads a stored document record (moOficioED) into this form's controls for editing, loads the
' signature choices from one of two responsible-person web services, sizes the form around the
' text editor, and maps the document type code to the general and parameter tab option sets.
' PopulaCamposParaEdicao first copies the record into the controls and then calls
' PopulaVariaveisParaEventoLeave, so the ms-prefixed fields end up holding what the controls
' actually show. The tab methods read PrTipoOficio.Value, which PopulaCamposParaEdicao sets from
' the record's type code. Each method except the two tab mappers catches its own exceptions and
' hands them to TrataErro instead of letting them propagate.
Imports System.ServiceModel
Imports PRAGPNOFI.Modulo
Imports ZALVORO.CGpnGen
Imports JalsaRia.CFunGen
Imports ZALVORO
Imports JalsaRia.Estruturas
Imports ZALVORO.FormatacaoString
Imports JalsaRia.MT
Imports JalsaRia.FuncoesJALVIVIK1
Imports PRAGPNOFI.CEnvioDocs

Partial Public Class frmOficio
    Inherits System.Windows.Forms.Form

#Region "Metodos - preencher campos para edição"

    Private Sub PopulaCamposParaEdicao()

        Try
            ' Reset first so that a record with no linked individual leaves the individual code at
            ' 0 rather than keeping a previous value.
            miCodIndiv = 0

            Me.PrTipoOficio.Value = moOficioED.tipoDocumentoED.sigla

            ' Three cases: a linked individual supplies both the code and the name, a stored
            ' driver name fills the name only, and with neither the box is made editable for
            ' manual entry.
            If Not moOficioED.individuoKgid251ED Is Nothing Then
                miCodIndiv = moOficioED.individuoKgid251ED.k251CodIndiv
                Me.txtCondutor.Text = moOficioED.individuoKgid251ED.k251Nome
            ElseIf moOficioED.nomeCondutor IsNot Nothing AndAlso moOficioED.nomeCondutor.Trim <> String.Empty Then
                Me.txtCondutor.Text = moOficioED.nomeCondutor
            Else
                ' Only this case changes ReadOnly; in the other two the box keeps whatever state
                ' it already had.
                txtCondutor.ReadOnly = False
            End If

            If moOficioED.tipoOrgao Is Nothing = False Then
                Me.prTipoOrgao.SelectedIndex = Me.prTipoOrgao.IndexOfText(moOficioED.tipoOrgao)
            End If
            ' A positive court number selects the entry by value; zero or less falls back to the
            ' free-text destination name.
            If moOficioED.nroIntVara > 0 Then
                prOrgaoOficial.Value = moOficioED.nroIntVara
            Else
                prOrgaoOficial.Text = moOficioED.orgaoDestino
            End If
            prEndereco.Text = moOficioED.endereco
            prMunicipio.Text = moOficioED.nomeMunicipio
            prUf.Text = moOficioED.uf
            prCep.Text = moOficioED.cep
            PrUFDestino.Text = moOficioED.ufDestino
            PrUFCondutor.Text = moOficioED.ufRgCondutor
            PrRG.Text = moOficioED.rgCondutor
            prCPFCondutor.Text = moOficioED.cpf
            If Not moOficioED.assunto Is Nothing Then
                prAssunto.Text = moOficioED.assunto
            End If
            If Not moOficioED.iniciaisDR Is Nothing Then
                prInicialDR.Text = moOficioED.iniciaisDR
            End If
            If Not moOficioED.destVocativo Is Nothing Then
                prDestVocativo.SelectedIndex = Me.prDestVocativo.IndexOfText(moOficioED.destVocativo)
            End If
            Me.prAssinatura.Value = moOficioED.usuarioAssinatura
            prDestinatario.Text = moOficioED.nomeDestinatario

            prEditorRTF.Text = moOficioED.texto

            prOficioReq.Text = moOficioED.oficioRequerente
            ' A DateTime left at its default is 01/01/0001, whose Year is 1, so only a date that
            ' was actually set is shown.
            If moOficioED.dthSolicitada.Year > 1 Then prDataSolicitada.Text = moOficioED.dthSolicitada
            ' Relies on PrTipoOficio having been set from the record above; only this type code
            ' locks the requested date.
            If Me.PrTipoOficio.Value = "OficioPadrao" Then
                prDataSolicitada.ReadOnly_ = True
            End If
            If moOficioED.nroSPD > 0 Then
                prSpd.Text = moOficioED.nroSPD
            End If
            prAutosProc.Text = moOficioED.nroAutosProc
            prNroTC.Text = moOficioED.nroTermoCircuns
            prNroDI.Text = moOficioED.nroDI

            prSedex.Text = moOficioED.nroSedex
            msAutosProc = moOficioED.nroAutosProc
            msNroTC = moOficioED.nroTermoCircuns
            msNroDI = moOficioED.nroDI
            msOficioReq = moOficioED.oficioRequerente

            If moOficioED.codProcessoPenalidade > 0 Then
                prNroProcesso.Text = moOficioED.codProcessoPenalidade
                msNroProcesso = moOficioED.codProcessoPenalidade
            End If
            ' Disabled whether or not the record carries a process number, so the value can't be
            ' edited here.
            prNroProcesso.Enabled = False

            If moOficioED.codigoBo Is Nothing = False Then
                prNroBO.Text = moOficioED.codigoBo
                msNroBO = moOficioED.codigoBo
            End If
            If moOficioED.solicitacao Is Nothing = False Then
                prSolicitacao.SelectedIndex = prSolicitacao.IndexOfText(moOficioED.solicitacao)
                msSolicitacao = moOficioED.solicitacao
            End If

            ' Runs after every control is filled, so the snapshot matches the controls' own text,
            ' including any formatting they apply.
            PopulaVariaveisParaEventoLeave()

        Catch ex As Exception
            ' On failure the form may be left partly filled with the controls assigned before the
            ' error.
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Stores the current text of twelve controls in the matching ms-prefixed fields and must run
    ''' after those controls are filled.
    ''' </summary>
    Private Sub PopulaVariaveisParaEventoLeave()
        Try
            msOficioReq = prOficioReq.Text
            msSpd = prSpd.Text
            msAutosProc = prAutosProc.Text
            msNroDI = prNroDI.Text
            msNroTC = prNroTC.Text
            msNroBO = prNroBO.Text
            msSolicitacao = prSolicitacao.Text
            msNroProcesso = prNroProcesso.Text

            msRGCondutor = PrRG.Text
            msUFCondutor = PrUFCondutor.Text
            msUFDestino = PrUFDestino.Text
            msSedex = prSedex.Text
        Catch ex As Exception
            TrataErro(ex)
        End Try


    End Sub

    ''' <summary>
    ''' The sector picks the service: "CPM" asks a dedicated service for one responsible person, and
    ''' any other sector lists all responsible people and keeps only the one whose logon equals
    ''' matricula.
    ''' </summary>
    Private Sub PopulaComboAssinaturas(ByVal setor As String, ByVal matricula As Long)

        Try
            If setor.Equals("CPM") Then

                Dim dsResponsavelWS As GpnCgdResponsavelWS.GpnCgdResponsavelRNImplClient =
                    New GpnCgdResponsavelWS.GpnCgdResponsavelRNImplClient(GetBind, GetEndpointAddress("GpnCgdResponsavel"))
                gSubSetaDadosSessao(dsResponsavelWS)

                Dim responsavelED1 As New GpnCgdResponsavelWS.cgdResponsavelED
                responsavelED1.setor = setor
                ' In this branch the lookup uses a fixed cargo of 2 and the sector; matricula is
                ' not used.
                responsavelED1.cargo = 2
                ' Without the Specified flag the serializer would omit the cargo value from the
                ' request.
                responsavelED1.cargoSpecified = True
                responsavelED1 = dsResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetor(responsavelED1)
                If Not responsavelED1 Is Nothing Then
                    prAssinatura.AddItem(responsavelED1)
                    prAssinatura.DisplayMember = "nome"
                    prAssinatura.ValueMember = "usuarioLogon"
                    prAssinatura.Sorted = True
                    ' The combo holds just the single returned entry, so index 0 selects it.
                    prAssinatura.SelectedIndex = 0
                Else
                    ' Thrown inside the Try, so it ends up in TrataErro and the combo stays
                    ' without this entry.
                    Throw New Exception("Nenhuma assinatura cadastrada para o setor " & goGeral.MDI.objSysCOM.setor + ".")
                End If

            Else
                Dim dsWS As CgdResponsavelWS.CgdResponsavelRNImplClient =
                        New CgdResponsavelWS.CgdResponsavelRNImplClient(GetBind, GetEndpointAddress("CgdResponsavel"))
                gSubSetaDadosSessao(dsWS)

                Dim responsavelPesq As CgdResponsavelWS.responsavelPesqED = dsWS.lista(New CgdResponsavelWS.responsavelPesqED() With {.setor = setor})

                If responsavelPesq IsNot Nothing AndAlso responsavelPesq.lista IsNot Nothing Then

                    If responsavelPesq.lista.Length > 0 Then

                        ' Display and value members are set before adding items, so each added
                        ' object shows its nome and is selected by usuarioLogon.
                        prAssinatura.DisplayMember = "nome"
                        prAssinatura.ValueMember = "usuarioLogon"
                        prAssinatura.Sorted = True

                        For Each responsavelED As CgdResponsavelWS.responsavelED In responsavelPesq.lista

                            ' Adds at most one entry and stops at the first match. For example,
                            ' with matricula 12345 and logons 111 and 12345 in the list, only the
                            ' second is added and selected.
                            If responsavelED.usuarioLogon = matricula Then
                                prAssinatura.AddItem(responsavelED)
                                prAssinatura.Value = matricula
                                Exit For
                            End If

                        Next

                    End If

                End If

                ' Catches every failed path of this branch, whether a null result, an empty list
                ' or no matching logon, by checking that the combo is still empty.
                If prAssinatura.ItensCount = 0 Then

                    Throw New Exception("Operador logado não possui assinatura cadastrada." + vbCrLf +
                                        "Cadastrar em: Tabelas/Responsáveis Vigentes")

                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub
#End Region

#Region "Metodos de controle dos "
    ''' <summary>
    ''' Shown, the form takes a fixed height of 725; hidden, it shrinks to 41 pixels below the
    ''' bottom of gbxOficio. For example, Top 10 and Height 300 give 351.
    ''' </summary>
    Private Sub MostraEditorTexto(ByVal bMostra As Boolean)

        Try
            gbxEdicaoOficio.Visible = bMostra
            If bMostra Then
                Me.Height = 725
            Else
                Me.Height = gbxOficio.Top + gbxOficio.Height + 41
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the type code to the general-tab option set; any code not listed leaves opcoesGeral at
    ''' Nenhum.
    ''' </summary>
    Private Sub LigaControlesTabGeral()
        opcoesGeral = enumTabGeral.Nenhum

        Select Case PrTipoOficio.Value
            Case "ODJCauRecic", "ODJCauCJuizo", "ODJCauCRec",
                "ODJCauRevogada", "ODJCauSRec", "ODJConCJuizo", "ODJConCRec",
                "ODJConCRDJuizo", "ODJConSRec", "ODJProcEnc", "ODJReciclagem",
                "ODJSusRecic", "ODJSusCJuizo", "ODJSusCRec", "ODJSusCRDJuizo", "ODJSusSRec",
                "OficioCopiaAIT", "OficioSolicit", "ODJAdiplemento"
                opcoesGeral = enumTabGeral.OficioCondJudEOdjsGeral
            Case "OficioPadrao", "OficioCondSPSDD", "ODJCas", "ODJImpLiberado",
                 "ODJImpNHab", "ODJAdiplNaoHab", "OfiDevCNHComAlt", "OfiDevCNHSemAlt",
                 "OficioBranco", "ODJObito", "ODJDENATRAN", "ODJDENATRANOL"
                opcoesGeral = enumTabGeral.OficioPadraoVariasOpcoes
            Case "ODJCondOutraUF"
                opcoesGeral = enumTabGeral.OficioTransUf
            Case "ODJDadosCompl"
                opcoesGeral = enumTabGeral.OficioDadosComp
            Case "OficioImpIncUF", "OficioRedOutUf"
                opcoesGeral = enumTabGeral.OficioImpRedUF
            Case "OficioSolComCNL"
                opcoesGeral = enumTabGeral.OficioSolComCNL
            Case "OfMedAdmBPrev"
                opcoesGeral = enumTabGeral.OficioMedidaAdmBPrev
            Case "OfMedAdmDJud"
                opcoesGeral = enumTabGeral.OficioMedidaAdmDJud
            Case "OfMedAdmDen"
                opcoesGeral = enumTabGeral.OficioMedidaAdmDen
        End Select
    End Sub

    ''' <summary>
    ''' Maps the type code to the parameter-tab option set. Select Case takes the first Case that
    ''' lists a code, and any code not listed leaves opcoesParametros at Nenhum.
    ''' </summary>
    Private Sub LigaControlesTabParametros()

        opcoesParametros = enumTabParametros.Nenhum

        Select Case PrTipoOficio.Value
            Case "OficioSolComCNL", "OficioCondDJDev", "OficioDetJudCon",
                    "OficioDetJudRec", "ODJCauCRec", "ODJCauCJuizo", "ODJCauRecic", "ODJCauRevogada",
                   "ODJCauSRec", "OficioDetJudCau", "ODJCondOutraUF", "ODJDadosCompl", "ODJImpNHab",
                    "ODJAdiplNaoHab", "ODJImpLiberado", "ODJProcEnc", "ODJReciclagem", "ODJSusCRec",
                   "ODJSusCJuizo", "ODJSusRecic", "ODJSusCRDJuizo", "ODJSusSRec", "ODJObito", "OficioImpIncUF", "ODJAdiplemento"

                opcoesParametros = enumTabParametros.OApplNaoHab_ODJCasPad_OdevCNH_OdjCauRecic_Decisao_OificoReq_Ass

            Case "OficioRedOutUf"
                opcoesParametros = enumTabParametros.NroProcPenalidades_Ass

            Case "OfiDevCNHComAlt", "OfiDevCNHSemAlt"
                opcoesParametros = enumTabParametros.Sedex

            Case "OficioPSDDE"
                opcoesParametros = enumTabParametros.Sedex_Ass

            Case "ODJCas", "ODJConCJuizo", "ODJConCRec", "ODJConSRec",
                 "ODJDENATRAN", "ODJDENATRANOL"
                opcoesParametros = enumTabParametros.NroProTermoCircunAutosDI_DthSolicitada_Ass

            Case "ODJConCRDJuizo"
                opcoesParametros = enumTabParametros.NroProTermoCircunAutosDi_PrazoRecurso_Ass

            Case "OficioPadrao", "OficioCondSPSDD"
                opcoesParametros = enumTabParametros.Sedex_Ass

            Case "ODJObito"
                opcoesParametros = enumTabParametros.AssinaturaDados
        End Select

    End Sub

#End Region

End Class
