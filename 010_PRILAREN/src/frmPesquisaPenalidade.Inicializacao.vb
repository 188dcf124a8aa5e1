' Code-behind for a penalty-process search form. Its two constructors set up the criteria area and
' the result list (prLista), load the driver identified by codIndiv and, in the longer overload,
' jump straight to one process with PesquisaItemLista. CarregaForm splits the setup by
' mbListaCondutor: the full criteria mode fills the combos and links the criteria tabs, while
' driver-list mode drops the tabs and hides driver columns. The handlers below keep the criteria
' panels, date fields and dependent combos in step with the user's choices, filling combos only on
' first use.
Option Strict Off
Option Explicit On
Imports JalsaRia
Imports ZALVORO

Partial Public Class frmPesquisaPenalidade
    Inherits System.Windows.Forms.Form

    Private miContinuacao As Integer = 0
    Private mbListaCondutor As Boolean = False


    ''' <summary>
    ''' Set True only while PesquisaItemLista drives prLista to a chosen item.
    ''' </summary>
    Private mbPesquisando As Boolean = False
    ''' <summary>
    ''' When True, the code given to PesquisaItemLista is a GPD protocol number that must first be
    ''' mapped to a process through the web service; when False it is the process code itself.
    ''' </summary>
    Private mbProtocoloGPD As Boolean = False
    Private mFocoCod As Boolean = False

    Private mbMostrarProcessosHab As Boolean = False
    Private mbForcarAbertura As Boolean = False

    Private moNotEdital As New Generic.Dictionary(Of String, Long)
    Private bTemRegistro As Boolean = False

    ''' <summary>
    ''' Selects one process in prLista by code. The code becomes a masked string matched against the
    ''' CodProcessoPenalidade column, or is first resolved through the service in protocol mode.
    ''' </summary>
    Private Sub PesquisaItemLista(ByVal lCodProcessoPenalidade As Long)
        ' --------------------------------------------------------
        '   Força a pesquisa
        ' --------------------------------------------------------
        Try

            mbPesquisando = True

            Dim ioPesqProcesso As GpnProcessoPenalidadeWS.processoPenalidadePesquisaED

            If Not mbProtocoloGPD Then
                ' The mask is chosen by digit count: a 12-digit code such as 123456789012 gives
                ' "1234/5678901-2". Any other length uses the short mask, so 12345678 gives
                ' "1234567-8" and 1234567 is zero-padded to "0123456-7".
                If lCodProcessoPenalidade.ToString.Length = 12 Then
                    prLista.PesquisarItem(lCodProcessoPenalidade.ToString("0000/0000000-0"), "CodProcessoPenalidade", True, , , True)
                Else
                    prLista.PesquisarItem(lCodProcessoPenalidade.ToString("0000000-0"), "CodProcessoPenalidade", True, , , True)
                End If
            Else
                ' The Using block disposes the service client when the lookup ends, even on error.
                Using ioWS As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CType(CGpnGen.GetBind(), ServiceModel.Channels.Binding), CType(CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"), ServiceModel.EndpointAddress))
                    CGpnGen.gSubSetaDadosSessao(ioWS)

                    ' The Specified flags must be True, or the generated proxy leaves the protocol
                    ' number and tab out of the request.
                    ioPesqProcesso = ioWS.pesquisaProcessoPenalidade(New GpnProcessoPenalidadeWS.processoPenalidadePesquisaED With {.nroProtocoloGpdSpecified = True, .nroProtocoloGpd = lCodProcessoPenalidade, .abaPesquisaSpecified = True, .abaPesquisa = GpnProcessoPenalidadeWS.abaPesquisaProcessoPenalidadeEnum.ABA_PROTOCOLO_DEFESA_RECURSO}, New GpnProcessoPenalidadeWS.propriedadesLista)
                    If (Not ioPesqProcesso Is Nothing) Then
                        If (Not (ioPesqProcesso.pesquisaProcessoLista Is Nothing)) Then
                            ' Only the first match is used. When the service returns nothing or an
                            ' empty list, no item is searched and the list is left as it was.
                            If (ioPesqProcesso.pesquisaProcessoLista.Length > 0) Then
                                ' The resolved requirement number is always formatted with the
                                ' 12-digit mask, whatever its length.
                                prLista.PesquisarItem(ioPesqProcesso.pesquisaProcessoLista(0).nroRequerimentoGpd.ToString("0000/0000000-0"), "CodProcessoPenalidade", True, , , True)
                            End If
                        End If
                    End If
                End Using
            End If

            mbPesquisando = False

            ' Habilita/desabilita os botões em função
            ' dos itens selecionados na lista.
            HabilitaBotoes()
        Catch Ex As Exception
            ' Rewrapping keeps the original message and inner exception but turns every error into
            ' a plain Exception for the caller.
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the form for one driver. Setup order matters: tabCriterios must be cleared before
    ''' CarregaForm, and CarregaForm must run before the columns are removed.
    ''' </summary>
    Public Sub New(ByVal codIndiv As Long, ByVal bListaCondutor As Boolean, ByVal bMostrarProcessosHab As Boolean)
        MyBase.New()

        InitializeComponent()

        Me.mbListaCondutor = bListaCondutor
        Me.mbMostrarProcessosHab = bMostrarProcessosHab

        If mbListaCondutor Then
            ' ---------------------------------------------------------
            ' Viabiliza lista de condutor(es)/permissionário(s)
            ' ---------------------------------------------------------
            tabCriterios.Visible = False
            ' Clearing the reference makes CarregaForm's driver-list branch skip the tabs and
            ' keeps prLista from being linked to them.
            tabCriterios = Nothing
        End If

        Try
            ' ------------------------------------------------
            '   Inicializa a tela
            ' ------------------------------------------------
            CarregaForm()
            txtCodutor.Tag = codIndiv


            ' These columns are removed only after CarregaForm. In driver-list mode CarregaForm
            ' still looks them up by name to hide them, so removing them first would break that
            ' lookup.
            prLista.Colunas.Remove("NomeCondutor")
            prLista.Colunas.Remove("CNH")
            prLista.Colunas.Remove("NroIdentidade")
            prLista.Colunas.Remove("UF")
            prLista.Colunas.Remove("EventoAtual")

            mlCodIndiv = codIndiv
            If Not bListaCondutor Then
                ' The query asks for a lookup by individual code; without the Specified flags
                ' those fields would not be sent. The result of PesquisaCondutor replaces the
                ' query object.
                moCondutor = New GpnCondutorWS.condutorGpnED() With {.codIndiv = codIndiv, .codIndivSpecified = True, .tipoConsulta = GpnCondutorWS.tipoPesquisaIndividuoEnum.COD_INDIV, .tipoConsultaSpecified = True}
                moCondutor = CGpnGen.PesquisaCondutor(moCondutor, True)
            End If

            ' CInt raises OverflowException for a codIndiv above Integer.MaxValue, which the Catch
            ' then rewraps.
            LocalizarCond(CInt(codIndiv))
        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the basic constructor first, so everything it sets up sees mbProtocoloGPD as False. The
    ''' protocol flag only takes effect for the PesquisaItemLista call that follows.
    ''' </summary>
    Public Sub New(ByVal codIndiv As Long, ByVal bListaCondutor As Boolean, ByVal lCodProcessoPenalidade As Long, ByVal bProtocoloGPD As Boolean, ByVal bMostrarProcessosHab As Boolean)

        Me.New(codIndiv, bListaCondutor, bMostrarProcessosHab)

        Try
            Me.mbMostrarProcessosHab = bMostrarProcessosHab

            mbProtocoloGPD = bProtocoloGPD

            PesquisaItemLista(lCodProcessoPenalidade)

        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try

    End Sub
    ''' <summary>
    ''' Shared setup for both modes. The data access object is handed to prLista before anything
    ''' else, and permissions, PGE layout and button state are applied last in either mode.
    ''' </summary>
    Private Sub CarregaForm()
        Try

            prLista.SetTrataBD(goGeral.TrataBD)

            If Not mbListaCondutor Then

                ' Both panels are moved onto pnlCritStatus's spot, so the three criteria panels
                ' share one place and cboCriterio shows one at a time.
                pnlCritSituacao.Top = pnlCritStatus.Top
                pnlCritEtapaEvento.Top = pnlCritStatus.Top

                ' Não usado pois a deliberação de pontuação não grava o motivo de encerramento
                cboMotCancelamento.Visible = False
                cboMotEncerramento.Visible = False

                ucDocumento.Inicializa()
                ucInfoPessoais.Inicializa()
                ' The status combo is filled from the GPNSITUACAOPENL domain. Its values drive
                ' cboStatus_SelectedValueChanged.
                goGeral.TrataBD.MontaComboDominio(cboStatusAtual, "GPNSITUACAOPENL")
                prLista.BarraCriteriosSSTab = tabCriterios

                AjustaControlesOrigem()

            Else

                If tabCriterios IsNot Nothing Then
                    tabCriterios.Visible = False
                    tabCriterios = Nothing
                End If

                ' In driver-list mode the driver columns are hidden here; the constructor then
                ' removes them.
                prLista.Colunas("EventoAtual").Visible = False
                prLista.Colunas("NomeCondutor").Visible = False
                prLista.Colunas("CNH").Visible = False
                prLista.Colunas("NroIdentidade").Visible = False
                prLista.Colunas("UF").Visible = False

            End If

            AjustaPermissoesBotoes()

            AjustaTelaPGE()

            ' Habilita/desabilita os botões em função
            ' dos itens selecionados na lista.
            HabilitaBotoes()

        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each date range has a pair of options. Choosing "period" makes the dates editable, and
    ''' choosing "current" locks and clears them. Both handlers fire when the choice switches.
    ''' </summary>
    Private Sub optPeriodoStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPeriodoStatus.CheckedChanged
        Try
            txtDtStatusInicial.ReadOnly = Not Me.optPeriodoStatus.Checked
            txtDtStatusFinal.ReadOnly = Not Me.optPeriodoStatus.Checked
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optAtualStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAtualStatus.CheckedChanged
        Try
            txtDtStatusInicial.ReadOnly = Me.optAtualStatus.Checked
            txtDtStatusFinal.ReadOnly = Me.optAtualStatus.Checked
            If Me.optAtualStatus.Checked Then
                txtDtStatusInicial.Text = ""
                txtDtStatusFinal.Text = ""
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only values 1, 2, 3 and 9 change which reason combo shows; any other status leaves
    ''' visibility as it was.
    ''' </summary>
    Private Sub cboStatus_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStatusAtual.SelectedValueChanged
        Try
            Cursor = Cursors.WaitCursor

            ' Só disponibiliza campo de cancelamento e encerramento quando necessário.
            ' Os demais estouram timeout.
            Select Case Val(cboStatusAtual.Value)
                Case 1, 2
                    cboMotCancelamento.Visible = False
                    cboMotEncerramento.Visible = False
                Case 3
                    cboMotCancelamento.Visible = True
                    cboMotEncerramento.Visible = False
                    ' The reason list is loaded only the first time status 3 is chosen; later
                    ' selections reuse the loaded items.
                    If cboMotCancelamento.ItensCount = 0 Then
                        CGpnGen.goMontaCombo.MontaComboMotivoCancelamentoPenalidade(cboMotCancelamento, False)
                    End If
                Case 9
                    cboMotCancelamento.Visible = False
                    cboMotEncerramento.Visible = True
                    If cboMotEncerramento.ItensCount = 0 Then
                        CGpnGen.goMontaCombo.MontaComboMotEncer(cboMotEncerramento, False)
                    End If
            End Select
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboCriterio_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.SelectedIndexChanged
        Try
            Cursor = Cursors.WaitCursor

            ' All panels are hidden first, so leaving index 0 selected shows none. Any other entry
            ' shows exactly the panel that matches its value: 0 is status, 1 is situation and 2 is
            ' stage/event.
            pnlCritStatus.Visible = False
            pnlCritSituacao.Visible = False
            pnlCritEtapaEvento.Visible = False

            If cboCriterio.SelectedIndex > 0 Then
                Select Case Val(cboCriterio.Value)
                    Case 0
                        pnlCritStatus.Visible = True
                    Case 1
                        ' The situation and stage combos are filled on first use only, when they
                        ' are still empty.
                        If cboSituacaoProcesso.ItensCount = 0 Then
                            CGpnGen.goMontaCombo.MontaComboSituacaoProcesso(cboSituacaoProcesso)
                        End If
                        pnlCritSituacao.Visible = True
                    Case 2
                        If cboEtapa.ItensCount = 0 Then
                            CGpnGen.goMontaCombo.MontaComboEtapa(cboEtapa, False, True)
                        End If
                        pnlCritEtapaEvento.Visible = True
                End Select
            End If

            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset on both the normal and the error path, so a failed combo load
            ' does not leave the wait cursor on.
            Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optAtualSituacao_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAtualSituacao.CheckedChanged
        Try
            txtDtSituacaoInicial.ReadOnly = Me.optAtualSituacao.Checked
            txtDtSituacaoFinal.ReadOnly = Me.optAtualSituacao.Checked
            If Me.optAtualSituacao.Checked Then
                txtDtSituacaoInicial.Text = ""
                txtDtSituacaoFinal.Text = ""
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optPeriodoSituacao_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPeriodoSituacao.CheckedChanged
        Try
            txtDtSituacaoInicial.ReadOnly = Not Me.optPeriodoSituacao.Checked
            txtDtSituacaoFinal.ReadOnly = Not Me.optPeriodoSituacao.Checked
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optAtualEtapa_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAtualEtapa.CheckedChanged
        Try
            txtDtEtapaInicial.ReadOnly = Me.optAtualEtapa.Checked
            txtDtEtapaFinal.ReadOnly = Me.optAtualEtapa.Checked
            If Me.optAtualEtapa.Checked Then
                txtDtEtapaInicial.Text = ""
                txtDtEtapaFinal.Text = ""
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub optPeriodoEtapa_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPeriodoEtapa.CheckedChanged
        Try
            txtDtEtapaInicial.ReadOnly = Not Me.optPeriodoEtapa.Checked
            txtDtEtapaFinal.ReadOnly = Not Me.optPeriodoEtapa.Checked
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboEtapa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEtapa.SelectedIndexChanged
        Try
            ' A cleared selection (index -1) leaves the event combo as it was. Every real
            ' selection reloads it with the events of the chosen stage.
            If cboEtapa.SelectedIndex >= 0 Then
                CGpnGen.goMontaCombo.MontaComboListaEvento(cboEvento, CInt(Val(cboEtapa.Value)), True)
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
