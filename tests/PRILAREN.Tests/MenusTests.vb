''' <summary>
''' For each row of Telas, asks the loaded PRILAREN module to enable the menu, clicks it through the
''' main window's AutoModulos, and collects the type names of the windows FechaDialogos passes to
''' the handler plus the MDI children still open. Because AndAlso binds tighter than OrElse, a row
''' fails when its screen is missing, or when more than one screen appeared and the closed dialogs'
''' text is non-empty and does not name the screen. Failures are joined into one message, so one run
''' reports every broken menu. Children are closed after each row, and the main window is disposed
''' even when an assertion fails.
''' </summary>
Public Class MenusTests

    ' Each menu of mdiPRP that PRILAREN enables, and the screen it opens (a window of the main
    ' window, or a dialog).
    Private Shared ReadOnly Telas As String(,) = {
        {"mnuProcessoPenalidade", "frmPesquisaPenalidade"}, {"mnuPesquisaProcesso", "frmPesquisaPenalidade"},
        {"mnuEdital", "frmPesquisarEdital"}, {"mnuEventoManual", "frmEventoManual"}, {"mnuCondutor", "frmPesquisaCondutor"},
        {"mnuPesquisaNotificacaoEntregaCNH", "frmPesquisaNotificacaoCNH"}, {"mnuLancamentoNotificacaoPessoal", "frmLancamentoNotificacaoPessoal"},
        {"mnuCancelamentoNotificacaoPessoal", "frmLancamentoNotificacaoPessoal"}, {"mnuConsultaFluxoTpProcPen", "frmConsultaFluxoTpProcPen"},
        {"mnuReqEncaminhamentoLote", "frmReqEncaminhamentoLote"},
        {"mnuGPNExecRecursoLote", "frmExecRecursoLote"}, {"mnuGPNJugDefesaEmLote", "frmExecRecursoLote"}, {"mnuConsultaTextoTipoDocumento", "frmListaTipoDocumento"},
        {"mnuTabAITSemInst", "frmAutosSemInstLista"}, {"mnuTabAlegacao", "frmListaAlegacao"}, {"mnuAutorizacao", "frmListaAutorizacao"},
        {"mnuConciliacaoEtapasBCA", "frmListaConciliacaoEtapas"}, {"mnuEnderecoAlternativo", "frmListaEnderecoAlternativo"},
        {"mnuTabEtapas", "frmListaEtapa"}, {"mnuTabEvento", "frmListaEvento"}, {"mnuMotivoEncProcPenManual", "frmListaMotEncerramentoProcPen"},
        {"mnuMotCancelPenl", "frmListaMotCancelamentoPenl"}, {"mnuMotCancelJulg", "frmListaMotCancelamentoJulg"},
        {"mnuMotAlteraJulg", "frmMotAlteracaoJulg"}, {"mnuParametros", "frmPesquisarTipoProcPenEvento"}, {"mnuTabPenaCNH", "frmListaPena"},
        {"mnuTabTipoProcessoPenalidade", "frmListaTipoPenalidade"}, {"mnuTabTipoDocumento", "frmListaTipoDocumento"},
        {"mnuTabTipoDocExterno", "frmListaTipoDocExterno"}, {"mnuTabTexto", "frmListaTexto"},
        {"mnuManutAndamentosProcesso", "frmAndamentosProcessoLista"}, {"mnuManutCumprimentoCondutor", "frmPesquisaCondutor"},
        {"mnuManutCumprimentoProcesso", "frmPesquisaPenalidade"}, {"mnuCancelaRecolhimentoCNH", "frmCancelaRecohimentoCnh"},
        {"mnuExecutarEvento", "frmEventoManual"}, {"mnuFaixaSedex", "frmFaixaSedex"}, {"mnuInstrucaoAutomatica", "frmSolicitarEventoAutomatico"},
        {"mnuSolicitarEventoAutomatico", "frmSolicitarEventoAutomatico"}, {"mnuTestarConsultaAR", "frmTestaConsultaAR"},
        {"mnuTesteRecolhimento", "FrmTesteRecolhimento"}, {"mnuReprocessaArqCorreio", "frmReprocessaArqCorreio"}}

    ' After logon the module host has loaded PRILAREN (prilaren.geral), and each menu it enables
    ' opens its screen, with no error on the way.
    <Fact>
    Public Sub CadaMenuAbreSuaTela()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oModulo As PRILAREN.Geral = Programa.Modulo(oMDI)
            Assert.NotNull(oModulo)
            Dim sFalhas As String = ""
            For i As Integer = 0 To Telas.GetLength(0) - 1
                Dim sMenu As String = Telas(i, 0)
                Dim aTelas As New List(Of String)
                Dim sErros As String = Programa.FechaDialogos(
                    Sub()
                        Assert.True(oModulo.HabilitarItemMenu(sMenu), sMenu)
                        CType(oMDI.AutoModulos, Object).ClickMenu(sMenu)
                        Application.DoEvents()
                    End Sub,
                    Function(f)
                        aTelas.Add(f.GetType.Name)
                        Return False
                    End Function)
                aTelas.AddRange(oMDI.MdiChildren.Select(Function(f) f.GetType.Name))
                If Not aTelas.Contains(Telas(i, 1)) OrElse aTelas.Count > 1 AndAlso Not sErros.Contains(Telas(i, 1)) AndAlso sErros <> "" Then
                    sFalhas &= sMenu & ": " & String.Join(",", aTelas) & " | " & sErros & vbNewLine
                End If
                For Each oFilho As Form In oMDI.MdiChildren
                    oFilho.Close()
                Next
            Next
            Assert.True(sFalhas = "", sFalhas)
            ' The menus whose screen no file holds stay disabled.
            For Each sMenu As String In {"mnuAvaliaProblemaBloqueio", "mnuGeraRequerimentoProcMig", "mnuValidaInfracao", "mnuImpDocLote"}
                Assert.False(oModulo.HabilitarItemMenu(sMenu), sMenu)
            Next
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
