' Pages a driver's penalty processes from a web service into a list, works out which
' licence-collection case applies, and checks that the fields that case needs are filled in.
' defineRecolhimento stores its result in the shared mIndRecolhe, and validaExecucao reads that
' field, so defineRecolhimento must run first for validation to match the current screen.
' listaProcessos either restarts the list or appends to it, using the list's current item count as
' the paging offset.
Imports ZALVORO.CGpnGen
Imports JalsaRia.CD1Gen
Imports ZALVORO.HabRecRecolhimentoCnhWS
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports ZALVORO.GpnNotificacaoWS
Imports ZALVORO.HabRecRegimeInternacionalWS
Imports System.Windows.Forms

Partial Public Class frmRecolhimentoCNH
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With bMais False the list is cleared and fetched from offset 0; with True the next page is
    ''' appended, so after 20 loaded items the request asks for items starting at 20.
    ''' </summary>
    Private Sub listaProcessos(ByVal bMais As Boolean, ByVal lCodIndiv As Long)

        Dim FunWS As New ZALVORO.GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))

        Dim oProcessoLista As ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED
        Dim oProp As ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista
        Dim bUltimu As Boolean

        Try
            ' Session data is applied to the client before the search call.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(FunWS)

            oProp = New ZALVORO.GpnProcessoPenalidadeWS.propriedadesLista

            oProcessoLista = New ZALVORO.GpnProcessoPenalidadeWS.processoPenalidadePesquisaED
            oProcessoLista.codIndivKgid251 = lCodIndiv
            oProcessoLista.codIndivKgid251Specified = True
            oProcessoLista.abaPesquisa = ZALVORO.GpnProcessoPenalidadeWS.abaPesquisaProcessoPenalidadeEnum.ABA_CONDUTOR
            oProcessoLista.abaPesquisaSpecified = True

            oProp.quantidade = 20

            If Not bMais Then
                prListaProcessos.LimpaLista()
            End If

            ' The offset is read after any clearing, so a fresh search always starts at 0.
            oProp.primeiro = prListaProcessos.ContaItens

            moProcesso = FunWS.pesquisaProcessoPorCondutor(oProcessoLista, oProp)

            If Not moProcesso Is Nothing Then
                If Not moProcesso.pesquisaProcessoLista Is Nothing Then
                    If moProcesso.pesquisaProcessoLista.Length > 0 Then
                        prListaProcessos.AddElemento(moProcesso.pesquisaProcessoLista, True)
                        ' The footer button stays enabled only when a full page of 20 came back:
                        ' 20 results enable it, 13 disable it. With no results or a null response,
                        ' its previous state is left unchanged.
                        bUltimu = moProcesso.pesquisaProcessoLista.Length >= oProp.quantidade
                        prListaProcessos.BotaoRodapeEnable = bUltimu
                    End If
                End If
            End If

        Finally
            ' The Finally block disposes the client even when the search throws.
            If Not FunWS Is Nothing Then
                DirectCast(FunWS, IDisposable).Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Returns the collection case and also stores it in mIndRecolhe. It returns "0" when result
    ''' value 2 is not 1, when recCnhED is null, or when indRecolhe is not specified. It returns "5"
    ''' when miTipoRecolhe is 1 and this is not the last form. Otherwise the case comes from the
    ''' arq3 record or from indRecolhe.
    ''' </summary>
    Private Function defineRecolhimento() As String

        mIndRecolhe = "0"

        If prResultado.Value(2) = 1 Then
            If Not mRecExecED.recCnhED Is Nothing Then
                If miTipoRecolhe = 1 Then
                    If Not mRecExecED.ultimoFormulario Then
                        mIndRecolhe = "5"
                        Return mIndRecolhe
                    End If
                End If
                If Not mRecExecED.cnhRecolhidaArq3ED Is Nothing Then
                    If miTipoRecolhe = 1 Then
                        If mRecExecED.cnhRecolhidaArq3ED.tpDocto = 2 Or mRecExecED.cnhRecolhidaArq3ED.tpDocto = 3 Then
                            ' An entered collection date that differs from samdRec gives "1". A
                            ' date left at 0, or equal to samdRec, gives "3".
                            If prDataRecolheHomolog.SAMD > 0 And prDataRecolheHomolog.SAMD <> mRecExecED.cnhRecolhidaArq3ED.samdRec Then
                                mIndRecolhe = "1"
                            Else
                                mIndRecolhe = "3"
                            End If
                            Return mIndRecolhe
                        End If
                    End If
                End If
                If mRecExecED.recCnhED.indRecolheSpecified Then
                    ' indRecolhe 2 counts like 1 only when mbRecolheGPN is set. Any other
                    ' specified value gives "2".
                    If mRecExecED.recCnhED.indRecolhe = 1 Or (mRecExecED.recCnhED.indRecolhe = 2 And mbRecolheGPN) Then
                        mIndRecolhe = "1"
                        Return mIndRecolhe
                    Else
                        mIndRecolhe = "2"
                        Return mIndRecolhe
                    End If
                End If
            End If
        End If

        Return mIndRecolhe

    End Function

    ''' <summary>
    ''' Stops at the first missing field: it shows a warning, moves focus to that control where one
    ''' applies, and returns False. It relies on mIndRecolhe already being set by
    ''' defineRecolhimento.
    ''' </summary>
    Private Function validaExecucao() As Boolean

        Dim bVeioSocorro As Boolean

        ' Case "3" skips the collection date and possession checks below, but still needs the
        ' document fields.
        bVeioSocorro = mIndRecolhe = "3"

        If prResultado.SelectedIndex < 0 Then
            goGeral.FunGen.Aviso("Campo Resultado deve ser informado.", Nothing)
            prResultado.Focus()
            Return False
        End If

        If prResultado.Value(2) = 1 Then
            If mRecExecED.recCnhED Is Nothing Then
                goGeral.FunGen.Aviso("Condutor deve ser identificado para o recolhimento de CNH.", Nothing)
                Return False
            End If

            ' When the result is 1 and a driver exists, cases "0" and "5" match no branch and pass
            ' without further checks.
            If mIndRecolhe = "1" Or mIndRecolhe = "3" Then
                If Not bVeioSocorro Then
                    If prDataRecolheHomolog.SAMD = 0 Then
                        goGeral.FunGen.Aviso("Campo data de recolhimento deve ser informado.", Nothing)
                        prDataRecolheHomolog.Focus()
                        Return False
                    End If
                    If prCboPosse.Text = "" Then
                        goGeral.FunGen.Aviso("Campo posse deve ser informado.", Nothing)
                        prCboPosse.Focus()
                        Return False
                    End If
                End If
                ' Type 1 needs only the form number and emission date. Other types also require
                ' the issuing body.
                If miTipoRecolhe = 1 Then
                    If prNroDocHomolog.Text = String.Empty Then
                        goGeral.FunGen.Aviso("Campo Formulário deve ser informado.", Nothing)
                        prNroDocHomolog.Focus()
                        Return False
                    End If

                    If prDtDocHomolog.SAMD = 0 Then
                        goGeral.FunGen.Aviso("Campo data de emissão deve ser informado.", Nothing)
                        prDtDocHomolog.Focus()
                        Return False
                    End If
                Else
                    If prNroDocHomolog.Text = String.Empty Then
                        goGeral.FunGen.Aviso("Campo Nro do documento deve ser informado.", Nothing)
                        prNroDocHomolog.Focus()
                        Return False
                    End If
                    If prDtDocHomolog.SAMD = 0 Then
                        goGeral.FunGen.Aviso("Campo data do documento deve ser informado.", Nothing)
                        prDtDocHomolog.Focus()
                        Return False
                    End If
                    If prOrgDocHomolog.Text = String.Empty Then
                        goGeral.FunGen.Aviso("Campo Órgão do documento deve ser informado.", Nothing)
                        prOrgDocHomolog.Focus()
                        Return False
                    End If
                End If
            ElseIf mIndRecolhe = "2" Then
                ' Case "2" needs only the collection date and possession, with no document fields.
                If prDataRecolheHomolog.SAMD = 0 Then
                    goGeral.FunGen.Aviso("Campo data de recolhimento deve ser informado.", Nothing)
                    prDataRecolheHomolog.Focus()
                    Return False
                End If
                If prCboPosse.Text = "" Then
                    goGeral.FunGen.Aviso("Campo posse deve ser informado.", Nothing)
                    prCboPosse.Focus()
                    Return False
                End If
            End If
        End If

        Return True

    End Function

End Class
