''' <summary>
''' Lists the suspensive-effect records of one penalty process and controls when they can be added
''' or released. The constructor sets menu permissions and decides whether the user counts as
''' CETRAN. If so, it asks the stage service whether the process has stage 5. It then stores the
''' search record and calls MontaTela, which loads the records through the service and ends in
''' HabilitaBotoes. HabilitaBotoes runs again when the list raises HabilitaItensMenuLista and after
''' each menu click. Menu clicks open frmEfeitoSuspensivo in "I" or "L" mode and update the list
''' only when the form returns True.
''' </summary>
Public Class ucListaEfeitoSuspensivo
    Inherits System.Windows.Forms.UserControl

    Private moPpPesqED As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED
    Private mbEtapaCETRAN As Boolean = False
    Private mbCETRANLogado As Boolean

    Public Sub New(ByVal oPpPesqED As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            prLista.SetTrataBD(goGeral.TrataBD)

            ' Permissions only set TemPermissao; whether each button is Enabled is decided
            ' separately in HabilitaBotoes.
            prLista.ItemMenu("btnIncluir").TemPermissao = goGeral.PossuiPerm("GPN", "EFEITO-SUSP", "I", Nothing)
            prLista.ItemMenu("btnLiberar").TemPermissao = goGeral.PossuiPerm("GPN", "EFEITO-SUSP", "LIB", Nothing)

            ' A user counts as CETRAN when the client name contains "CETRA" but not "DESCETRA",
            ' or contains "DESCETRA" while the sector contains "CETRAN".
            mbCETRANLogado = ((goGeral.MTM.cliente.ToString.Contains("DESCETRA")) And (goGeral.MTM.setor.ToString.Contains("CETRAN"))) Or _
                                 (goGeral.MTM.cliente.ToString.Contains("CETRA") And Not goGeral.MTM.cliente.ToString.Contains("DESCETRA"))

            'Verifica se o processo foi incluido na ETAPA do CETRAN
            If mbCETRANLogado Then
                ' The Using block disposes the client when it ends, and session data is set on it
                ' before the service is called.
                Using oEtapa As New ZALVORO.GpnEtapaWS.GpnEtapaRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEtapa"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oEtapa)

                Dim oEtapaED As ZALVORO.GpnEtapaWS.processoPenalidadeED = New ZALVORO.GpnEtapaWS.processoPenalidadeED
                oEtapaED.codProcessoPenalidadeSpecified = True
                oEtapaED.codProcessoPenalidade = oPpPesqED.codProcessoPenalidade

                Dim aEtapa As ZALVORO.GpnEtapaWS.etapaED()

                aEtapa = oEtapa.listaEtapasProcesso(oEtapaED)

                For Each oEtapaItemED As ZALVORO.GpnEtapaWS.etapaED In aEtapa
                    If oEtapaItemED.codEtapa = 5 Then 'ETAPA CETRAN
                        mbEtapaCETRAN = True
                        Exit For
                    End If
                Next

                aEtapa = Nothing
                End Using
            End If

            ' This must be assigned before MontaTela, because MontaTela and HabilitaBotoes both
            ' read the process code and status from it.
            moPpPesqED = oPpPesqED

            MontaTela()
        Catch ex As Exception
            ' The exception is rethrown with the same message, and the original is kept as its
            ' inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub MontaTela()
        Try

            Using oGpnEftSusp As New ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEfeitoSuspensivo"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oGpnEftSusp)

            Dim oEftSuspED As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED = New ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED
            oEftSuspED.codProcessoPenalidade = moPpPesqED.codProcessoPenalidade
            oEftSuspED.codProcessoPenalidadeSpecified = True

            Dim aEftSusp As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED()
            aEftSusp = oGpnEftSusp.listaPorProcessoPenalidade(oEftSuspED)

            ' When the service returns Nothing, the list stays empty, but the buttons are still
            ' evaluated below.
            If Not aEftSusp Is Nothing Then
                prLista.AddElemento(aEftSusp, True)
                prLista.AjustaColunas()
            End If
            End Using

            HabilitaBotoes()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HabilitaBotoes()
        Try
            ' Both buttons are disabled first, so the early exit below leaves them off.
            prLista.ItemMenu("btnIncluir").Enabled = False
            prLista.ItemMenu("btnLiberar").Enabled = False

            ' A CETRAN user whose process lacks stage 5 gets both buttons disabled. A non-CETRAN
            ' user always continues past this check.
            If mbCETRANLogado And (Not mbEtapaCETRAN) Then
                Exit Sub
            End If

            ' Include is enabled only for status "1" or "2". A process with status "3", for
            ' example, stays disabled.
            prLista.ItemMenu("btnIncluir").Enabled = (moPpPesqED.statusProcesso = "1" Or moPpPesqED.statusProcesso = "2")
            If Not prLista.ItemEDSelecionado Is Nothing Then
                Dim oEtpEtps As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED
                oEtpEtps = prLista.ItemEDSelecionado

                ' Release needs tpSituacao 1, no release date set and tpEfeitoSuspensivo 2. A
                ' record whose dthLiberacaoSpecified is True stays disabled.
                prLista.ItemMenu("btnLiberar").Enabled = (oEtpEtps.tpSituacao = 1 And Not (oEtpEtps.dthLiberacaoSpecified) And oEtpEtps.tpEfeitoSuspensivo = 2)

                oEtpEtps = Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            HabilitaBotoes()
        Catch ex As Exception
            ' Errors in this event handler are reported through TrataErro instead of being
            ' rethrown.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try

            Dim ofrmGpnProSus As New frmEfeitoSuspensivo

            ' A new record is given the process code before either branch uses it.
            Dim oGpnProSus As New ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED

            oGpnProSus.codProcessoPenalidade = moPpPesqED.codProcessoPenalidade
            oGpnProSus.codProcessoPenalidadeSpecified = True

            Select Case texto
                Case "btnIncluir"
                    If ofrmGpnProSus.CarregaForm("I", oGpnProSus) Then
                        prLista.AddElemento(oGpnProSus, True)
                    End If

                Case "btnLiberar"
                    If Not prLista.ItemEDSelecionado Is Nothing Then
                        ' The selected record gets the current process code before the form opens
                        ' it in "L" mode.
                        prLista.ItemEDSelecionado.codProcessoPenalidade = oGpnProSus.codProcessoPenalidade
                        prLista.ItemEDSelecionado.codProcessoPenalidadeSpecified = True
                        If ofrmGpnProSus.CarregaForm("L", prLista.ItemEDSelecionado) Then
                            ' The updated record replaces the row at the current selection.
                            prLista.AtualizaElemento(prLista.ItemEDSelecionado, prLista.LinhaSelecionada(), True)
                        End If
                    End If

            End Select

            ' Columns and buttons are refreshed after every click, including text that matches no
            ' case, since the rows or selection may have changed.
            prLista.AjustaColunas()
            HabilitaBotoes()

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
