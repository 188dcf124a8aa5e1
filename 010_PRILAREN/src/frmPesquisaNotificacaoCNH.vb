' Searches CNH delivery notifications through a web service client and shows the results in a
' paged list. The list control raises MenuClick with a button name: "btnLocalizar" checks that at
' least one filter is filled and then starts a fresh search, while "btnRodape" fetches the next
' page. The field iPaginacao is the offset shared between these calls; a new search resets it and
' each returned page moves it forward by the page size. Blank filters are not sent, and each
' filter that is set turns on its matching Specified flag so the service receives it.
Imports JalsaRia
Imports ZALVORO
Imports ZALVORO.GpnDocumentoArmazenadoWS
Imports System.ServiceModel

Public Class frmPesquisaNotificacaoCNH
    ''' <summary>
    ''' Page size asked of the service, also used to decide whether another page may exist.
    ''' </summary>
    Private Const iQTDEReg As Int32 = 100
    ''' <summary>
    ''' Offset of the first record of the next page to fetch: 0, then 100, 200 and so on.
    ''' </summary>
    Private iPaginacao As Integer

    Public Sub New()

        iPaginacao = 0
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' If loading the combos fails, the error is reported through CFunGen.TrataErro and the
            ' form is still created.
            goEndereco.MontaComboMunicCEP(cboMunicipio, "RS", True, True, False)
            goTrataBD.MontaComboDominio(cmbTipoLancamento, "GPNTIPOLANCNOT48", False, True)
            prListaNotificacaoCNH.SetTrataBD(goTrataBD)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With bHasnext False the list is cleared and the search restarts at offset 0; with True the
    ''' next page is appended at the current offset.
    ''' </summary>
    Private Sub Localizar(ByVal bHasnext As Boolean)
        Try
            If Not bHasnext Then
                prListaNotificacaoCNH.LimpaLista()
                iPaginacao = 0
            End If

            Using objProxy As New GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                CGpnGen.gSubSetaDadosSessao(objProxy)

                Dim objNotificacaoEntregaCnh As New notificacaoEntregaCnhED
                Dim objPropriedadesLista As New propriedadesLista

                ' The service receives the starting offset and how many records to return.
                objPropriedadesLista.primeiro = iPaginacao
                objPropriedadesLista.quantidade = iQTDEReg

                With objNotificacaoEntregaCnh
                    If Not String.IsNullOrEmpty(txtNumeroNotificacao.Text.Trim) Then
                        .nroNotificacao = txtNumeroNotificacao.Text.Trim
                        ' A value is only sent when its Specified flag is True, so filters left
                        ' blank stay absent from the request.
                        .nroNotificacaoSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(txtCNH.Text.Trim) Then
                        .cnh = txtCNH.Text.Trim
                        .cnhSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(txtProcesso.Text.Trim) Then
                        ' Non-numeric text makes Convert.ToInt32 throw; the catch below rethrows
                        ' it, and the MenuClick handler reports it.
                        .processo = Convert.ToInt32(txtProcesso.Text.Trim)
                        .processoSpecified = True
                    End If

                    ' Index 0 counts as no choice, so the filter is only sent for a later entry.
                    If cmbTipoLancamento.SelectedIndex > 0 Then
                        .tipoLancamento = cmbTipoLancamento.Value
                        .tipoLancamentoSpecified = True
                    End If

                    If cboMunicipio.SelectedIndex > 0 Then
                        ' Municipality has no Specified flag and is sent as the combo's displayed
                        ' text.
                        .municipio = cboMunicipio.Text
                    End If

                    If Not String.IsNullOrEmpty(prDataEnt_CNHInicio.Text.Trim) Then
                        .dataEntregaCnhIni = CFunGen.ForData(prDataEnt_CNHInicio.SAMD)
                        .dataEntregaCnhIniSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(prDataEnt_CNHFim.Text.Trim) Then
                        .dataEntregaCnhFim = CFunGen.ForData(prDataEnt_CNHFim.SAMD)
                        .dataEntregaCnhFimSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(prDataNotificacaoInicio.Text.Trim) Then
                        .dataNotificacaoIni = CFunGen.ForData(prDataNotificacaoInicio.SAMD)
                        .dataNotificacaoIniSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(prDataNotificacaoFim.Text.Trim) Then
                        .dataNotificacaoFim = CFunGen.ForData(prDataNotificacaoFim.SAMD)
                        .dataNotificacaoFimSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(prDataLanc_NotificacaoInicio.Text.Trim) Then
                        .dataLancamentoNotificacaoIni = CFunGen.ForData(prDataLanc_NotificacaoInicio.SAMD)
                        .dataLancamentoNotificacaoIniSpecified = True
                    End If

                    If Not String.IsNullOrEmpty(prDataLanc_NotificacaoFim.Text.Trim) Then
                        .dataLancamentoNotificacaoFim = CFunGen.ForData(prDataLanc_NotificacaoFim.SAMD)
                        .dataLancamentoNotificacaoFimSpecified = True
                    End If
                End With

                Cursor = Cursors.WaitCursor
                Dim objNotificacoes As notificacaoEntregaCnhED() = objProxy.pesquisaNotificacaoEntregaCNH(objNotificacaoEntregaCnh, objPropriedadesLista)

                ' The catch block also resets the cursor when the service call fails.
                Cursor = Cursors.Default

                If objNotificacoes IsNot Nothing Then
                    prListaNotificacaoCNH.AddElemento(objNotificacoes, True)
                    prListaNotificacaoCNH.AjustaColunas()
                    ' The offset moves only when rows come back. For example, a first page of 100
                    ' rows sets the offset to 100 and enables the footer button; a next page of 37
                    ' rows sets it to 200 and disables the button.
                    iPaginacao = iPaginacao + iQTDEReg
                    prListaNotificacaoCNH.BotaoRodapeEnable = iQTDEReg = objNotificacoes.Length
                Else
                    prListaNotificacaoCNH.BotaoRodapeEnable = False
                    ' When a footer click returns Nothing, the rows already in the list stay and
                    ' only the button is disabled.
                    goGeral.FunGen.Aviso("Não possuiu notificação com os parâmetros informados. ", Nothing)
                End If
            End Using
        Catch ex As Exception
            Cursor = Cursors.Default
            ' The original exception is kept as the inner exception, and the caller's handler
            ' shows the message.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prListaNotificacaoCNH_MenuClick(ByRef texto As String) Handles prListaNotificacaoCNH.MenuClick
        Try
            Select Case texto
                ' A search with no filters clears any earlier results instead of querying.
                Case "btnLocalizar" : If ValidaTela() Then Localizar(False) Else prListaNotificacaoCNH.LimpaLista()
                Case "btnRodape"
                    ' If Localizar throws, the reset below is skipped, but Localizar's own catch
                    ' has already restored the cursor.
                    Cursor = Cursors.WaitCursor
                    Localizar(True)
                    Cursor = Cursors.Default
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function ValidaTela() As Boolean
        Try
            ' And does not short-circuit, so every field is checked; the warning appears only when
            ' all filters are blank or unselected, and focus goes to the notification number box.
            If String.IsNullOrEmpty(txtNumeroNotificacao.Text.Trim) And
                String.IsNullOrEmpty(txtCNH.Text.Trim) And
                String.IsNullOrEmpty(txtProcesso.Text.Trim) And
                cboMunicipio.SelectedIndex <= 0 And
                String.IsNullOrEmpty(prDataEnt_CNHInicio.Text.Trim) And
                String.IsNullOrEmpty(prDataEnt_CNHFim.Text.Trim) And
                String.IsNullOrEmpty(prDataNotificacaoInicio.Text.Trim) And
                String.IsNullOrEmpty(prDataNotificacaoFim.Text.Trim) And
                String.IsNullOrEmpty(prDataLanc_NotificacaoInicio.Text.Trim) And
                String.IsNullOrEmpty(prDataLanc_NotificacaoFim.Text.Trim) And
                cmbTipoLancamento.SelectedIndex <= 0 Then
                goGeral.FunGen.Aviso("Deve ser informado ao menos um campo para pesquisa! ", txtNumeroNotificacao)
                Return False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

        Return True
    End Function


End Class
