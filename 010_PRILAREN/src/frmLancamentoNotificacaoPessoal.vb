' Builds a batch of 48-hour personal notifications and sends it to the GpnDocumentoArmazenado web
' service, either to record them or to cancel them, depending on the mode passed to the
' constructor. The user types a notification number. AdicionarNotificacao validates it through
' ValidaTela, looks it up on the service and, in record mode, stamps the form's values onto it.
' PopularLista then appends it as a row and keeps the service object in ItemED. The OK handler
' gathers every row's ItemED into one array and sends it in a single call. enTransacao, set once
' in the constructor, decides which fields are shown, validated and cleared.
Imports JalsaRia
Imports ZALVORO

Public Class frmLancamentoNotificacaoPessoal

#Region "Enum"

    Enum TipoTransacao
        Lancamento
        Cancelamento
    End Enum

#End Region

#Region "Variáveis globais"
    ''' <summary>
    ''' Set only in the constructor. Validation, adding, submitting and clearing all read it to tell
    ''' record mode from cancel mode.
    ''' </summary>
    Dim enTransacao As TipoTransacao
#End Region

    Public Sub New()
        ' The parameterless constructor always opens the screen in record mode.
        Me.New(TipoTransacao.Lancamento)
        Me.Text = "Lançamento de Notificação Pessoal - 48 Horas"
    End Sub

    Public Sub New(ByVal tpTransacao As TipoTransacao)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If tpTransacao = TipoTransacao.Lancamento Then
            enTransacao = TipoTransacao.Lancamento
            ' Fills the type combo from the GPNTIPOLANCNOT48 domain. PopularLista uses the same
            ' domain to turn the stored code back into a description.
            goTrataBD.MontaComboDominio(cmbTipoLancamento, "GPNTIPOLANCNOT48", False, True)
            ' The OK button is enabled only when the user holds the "A" permission on
            ' NOTIF-48HORAS. Cancel mode checks "CAN" instead.
            btnOkCancelarNotificacao.OKEnabled = goGeral.PossuiPerm("GPN", "NOTIF-48HORAS", "A", Nothing)
            Me.Text = "Lançamento de Notificação Pessoal - 48 Horas"
        Else
            enTransacao = TipoTransacao.Cancelamento
            btnOkCancelarNotificacao.OKEnabled = goGeral.PossuiPerm("GPN", "NOTIF-48HORAS", "CAN", Nothing)
            ' Cancel mode hides the date, type and notes fields and moves the batch group box to
            ' the top-left corner into the freed space. ValidaTela, AdicionarNotificacao and
            ' LimparTela all skip these fields in this mode.
            prDataNotificacao.Visible = False
            cmbTipoLancamento.Visible = False
            txtObs.Visible = False
            gbLoteNotificacoes.Location = New Point(12, 12)
            Me.Text = "Cancelamento de Notificação Pessoal - 48 Horas"
        End If


    End Sub

#Region "Eventos dos Botões da Tela"

    Private Sub btnInserir_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnInserir.Click
        Try
            AdicionarNotificacao()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemover.Click
        Try
            ' A negative LinhaSelecionada means no row is selected.
            If PrListaLancNotificacao.LinhaSelecionada < 0 Then
                goGeral.FunGen.Aviso("Selecione uma Notificação na lista", Nothing)
                Exit Sub
            End If

            PrListaLancNotificacao.RemoveRegistro(PrListaLancNotificacao.LinhaSelecionada)

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    Private Sub PrListaLancNotificacao_HabilitaItensMenuLista() Handles PrListaLancNotificacao.HabilitaItensMenuLista
        Try
            ' Keeps the Remove button in step with the list selection, so it is disabled whenever
            ' no row is selected.
            btnRemover.Enabled = (PrListaLancNotificacao.LinhaSelecionada >= 0)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function ValidaTela() As Boolean
        Try
            If enTransacao = TipoTransacao.Lancamento Then

                'Tipo de Lançamento
                If cmbTipoLancamento.SelectedIndex <= 0 Then
                    ' Index 0 counts as no choice, so both -1 and the first entry fail here.
                    goGeral.FunGen.Aviso("Informe o tipo de lançamento. ", cmbTipoLancamento)
                    cmbTipoLancamento.Focus()
                    Return False
                End If
                ' Only type value 1 needs a date. This matches
                ' cmbTipoLancamento_SelectedIndexChanged, which enables the date field only for
                ' that value.
                If cmbTipoLancamento.Value = 1 Then
                    If String.IsNullOrEmpty(prDataNotificacao.Text) Then
                        goGeral.FunGen.Aviso("Informe a data da notificação. ", prDataNotificacao)
                        prDataNotificacao.Focus()
                        Return False
                    End If
                End If

            End If


            'Nro Notificação
            If String.IsNullOrEmpty(txtNumeroNotificacao.Text.Trim) Then
                goGeral.FunGen.Aviso("Informe o número da Notificação.", txtNumeroNotificacao)
                ' Exit Function returns the default False, so the caller adds nothing. Unlike the
                ' checks above, this one does not move the focus.
                Exit Function
            End If

            ' Rejects numbers already in the batch by comparing each stored nroNotificacao as text
            ' with the trimmed input. For example, a stored 123 matches an input of " 123 ".
            For I As Integer = 0 To PrListaLancNotificacao.ContaItens - 1


                Dim oNotificacao As GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED = PrListaLancNotificacao.ItemED(I)

                If oNotificacao.nroNotificacao.ToString = txtNumeroNotificacao.Text.Trim Then
                    goGeral.FunGen.Aviso("Notificação já faz parte do lote.", txtNumeroNotificacao)
                    Exit Function
                End If
            Next

            Return True
        Catch ex As Exception
            ' Wraps the error and rethrows it, so the button handler that started the call reports
            ' it through TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub btnOkCancelarNotificacao_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOkCancelarNotificacao.OKClick
        Try
            'Valida se não foi inserido nenhum item na lista
            If PrListaLancNotificacao.ContaItens = 0 Then
                ' An empty batch is refused before any service client is created.
                goGeral.FunGen.Aviso("Informe pelo menos uma notificação na lista.", txtNumeroNotificacao)
                txtNumeroNotificacao.Focus()
                Exit Sub
            End If

            ' A new client is built for each submission, and Using disposes of it even when the
            ' call throws.
            Using goService As New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))

                'Seta os dados da sessão do usuário logado no sistema
                CGpnGen.gSubSetaDadosSessao(goService)

                Dim oLancamento As New List(Of GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED)

                'Popula a lista de Notificações
                For I As Integer = 0 To PrListaLancNotificacao.ContaItens - 1

                    oLancamento.Add(PrListaLancNotificacao.ItemED(I))

                Next

                ' Sends the stored objects as one array. The second argument is True only in
                ' cancel mode, so the same service method handles both operations.
                goService.lancaNotificacao48Horas(oLancamento.ToArray, (enTransacao = TipoTransacao.Cancelamento))

                If enTransacao = TipoTransacao.Lancamento Then
                    ' The success message and the clearing below run only if the service call did
                    ' not throw. On a failure the batch stays in the list so it can be sent again.
                    MsgBox("Lançamentos(s) de Notificação executado(s) com sucesso", MsgBoxStyle.Information)
                Else
                    MsgBox("Cancelamento(s) de Notificação executado(s) com sucesso", MsgBoxStyle.Information)
                End If

                'Limpa tela
                LimparTela(True)
            End Using
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub AdicionarNotificacao()
        Try
            If ValidaTela() Then

                'Cria uma instância para acessar o webservice
                Using goService As New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))

                    'Seta os dados da sessão do usuário logado no sistema
                    CGpnGen.gSubSetaDadosSessao(goService)

                    ' Puts the cursor back to normal before the service lookup.
                    Me.Cursor = Cursors.Default

                    'Pesquisa a notificação se existente
                    Dim oFiltroNotificacao As New GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED

                    ' Convert.ToInt32 throws on non-numeric or out-of-range text. That exception
                    ' is wrapped below and reported by btnInserir_Click.
                    oFiltroNotificacao.nroNotificacao = Convert.ToInt32(txtNumeroNotificacao.Text)
                    ' The filter carries only the number. Setting the Specified flag makes the
                    ' serializer actually send the value type.
                    oFiltroNotificacao.nroNotificacaoSpecified = True

                    Dim oNotificacao() As GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED = goService.pesquisaNotificacaoEntregaCNH(oFiltroNotificacao, New GpnDocumentoArmazenadoWS.propriedadesLista)

                    If oNotificacao IsNot Nothing Then
                        If oNotificacao.Length > 0 Then
                            ' When the lookup returns several records, only the first one is used.
                            Dim uaNotificacao As GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED = oNotificacao(0)


                            ' In record mode the form's values overwrite the fetched record. The
                            ' date is written only when filled in, otherwise the service's own
                            ' date is kept. In cancel mode the record is added exactly as
                            ' returned.
                            If enTransacao = TipoTransacao.Lancamento Then
                                If Not String.IsNullOrEmpty(prDataNotificacao.Text) Then
                                    uaNotificacao.dataNotificacao = CFunGen.ForData(prDataNotificacao.SAMD)
                                    uaNotificacao.dataNotificacaoSpecified = True
                                End If
                                uaNotificacao.tipoLancamento = cmbTipoLancamento.Value
                                uaNotificacao.tipoLancamentoSpecified = True
                                uaNotificacao.observacao = txtObs.Text.Trim

                            End If

                            'Popula a Lista
                            PopularLista(uaNotificacao)
                            'Limpa tela
                            LimparTela(False)
                        Else
                            ' An empty result and a null result give the same warning, and the
                            ' form is left unchanged.
                            goGeral.FunGen.Aviso("Não possui notifacação, para esse Número de Notificação informado. ", txtNumeroNotificacao)
                        End If
                    Else
                        goGeral.FunGen.Aviso("Não possui notifacação, para esse Número de Notificação informado. ", txtNumeroNotificacao)
                    End If
                End Using
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PopularLista(ByVal oNotificacao As GpnDocumentoArmazenadoWS.notificacaoEntregaCnhED)
        Try
            Dim prLista As JalsaRia.prLista = PrListaLancNotificacao

            ' Using the current count as the row index appends a new row. For example, with two
            ' rows present, the new row is index 2.
            Dim nLinha As Integer = prLista.ContaItens

            prLista.Item("NumeroNotificacao", nLinha) = oNotificacao.nroNotificacao
            prLista.Item("Condutor", nLinha) = oNotificacao.condutor
            prLista.Item("CNH", nLinha) = oNotificacao.cnh
            prLista.Item("Sistema", nLinha) = oNotificacao.sistema
            prLista.Item("DataNotificacao", nLinha) = oNotificacao.dataNotificacao
            prLista.Item("Processo", nLinha) = oNotificacao.processo
            ' Shows the type description instead of the raw code.
            prLista.Item("tipoLancamento", nLinha) = goTrataBD.DescrDominio("GPNTIPOLANCNOT48", oNotificacao.tipoLancamento)
            prLista.Item("observacao", nLinha) = oNotificacao.observacao

            prLista.AjustaColunas()

            ' Stores the whole service object with the row. The duplicate check and the OK handler
            ' read it back from here.
            prLista.ItemED(nLinha) = oNotificacao
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub LimparTela(ByVal bLimparLista As Boolean)

        Try
            ' Record-only fields are reset only in record mode. The number field is always
            ' cleared, so the next one can be typed straight away.
            If enTransacao = TipoTransacao.Lancamento Then
                cmbTipoLancamento.SelectedIndex = 0
                txtObs.Text = String.Empty
                prDataNotificacao.Text = String.Empty
            End If
            txtNumeroNotificacao.Text = String.Empty

            ' The list is emptied only after a successful submission, not after each addition.
            If bLimparLista Then
                PrListaLancNotificacao.LimpaLista()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    Private Sub cmbTipoLancamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoLancamento.SelectedIndexChanged
        Try
            ' An empty value, or any type other than 1, disables and clears the date field.
            ' Because of this, a date is only ever sent for type 1.
            If Not String.IsNullOrEmpty(cmbTipoLancamento.Value) Then
                If cmbTipoLancamento.Value = 1 Then
                    prDataNotificacao.Enabled = True
                Else
                    prDataNotificacao.Enabled = False
                    prDataNotificacao.Text = String.Empty
                End If
            Else
                prDataNotificacao.Enabled = False
                prDataNotificacao.Text = String.Empty
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
