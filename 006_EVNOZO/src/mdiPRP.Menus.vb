' Customises the inherited MDI form for this application: it supplies the main application object,
' limits which tools are added to the toolbar, prepares each logon and sets which menu items are
' enabled. EfetuaLogon registers three automodules by key, records a Backups folder with automatic
' backup turned on, and empties the temporary folder before handing off to the base logon.
' HabilitarItensMenu runs the base enabling first, reads preferences and sets interface flags. It
' then calls each HabilitaMenu_ group between GerenciaAutomodulos(True) and
' GerenciaAutomodulos(False). Each group enables its items against an automodule and finishes with
' the group's own item through HabilitaBand.
Imports PRInfraStr.Util.FunGen.ManutMenus
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.IO
Imports PRInfraStr
Imports PRInfraStr.DAO
Imports PRInfraStr.MDI.Automodulos
Imports PRInfraStr.DAO.DaoGen
Imports JalsaRia
Imports ObveTra
Imports EvraRia
Imports ZALVORO
Imports EVNOZO.Util

Partial Public Class mdiPRP
    Inherits JalsaRia.frmMDIpadrao

    ''' <summary>
    ''' The object is created on the first read and cached in moPRP, so every later read returns
    ''' that same EVNOZO.Geral instance.
    ''' </summary>
    Public Overrides ReadOnly Property objPRP() As JalsaRia.CGeralPRP
        Get
            If (moPRP Is Nothing) Then moPRP = New EVNOZO.Geral
            Return moPRP
        End Get
    End Property


    ''' <summary>
    ''' Only the tool named "mnuGPDReq" is accepted for the toolbar; every other name returns False.
    ''' </summary>
    Protected Overrides Function AdicionarItemBarraFerramentas(ByVal sToolName As String) As Boolean

        Select Case sToolName

            Case "mnuGPDReq"
                Return True

            Case Else
                Return False

        End Select

    End Function

    Protected Overrides Function EfetuaLogon() As Boolean
        Dim oPaths As JalsaRia.CFunGen.CPaths
        Dim sPath As String
        Dim asArquivos() As String
        Dim sArquivo As String

        Try

            ' These keys must be registered before the menus are enabled, because the consultation
            ' and report groups fetch "PRAGPNREL" by this key through PegaAutoModulo.
            goAutoMod.RegistraAM("PRILAREN", "prilaren.geral", "EVNOZO")
            goAutoMod.RegistraAM("PRAGPNREL", "pragpnrel.geral", "EVNOZO")
            goAutoMod.RegistraAM("PRAGPNOFI", "pragpnofi.geral", "EVNOZO")

            oPaths = New JalsaRia.CFunGen.CPaths
            sPath = oPaths.CaminhoD1 & "Backups"
            ' The folder is created if it is absent, so the path saved below points to an existing
            ' directory.
            If Not (Directory.Exists(sPath)) Then Directory.CreateDirectory(sPath)

            ' The backup path is saved and automatic backup is switched on at every logon,
            ' overriding any earlier setting.
            objTrataBD.GravaPathBackups(sPath)
            objTrataBD.GravaOptAutoBackup(True)

            oPaths = Nothing

            ' Only files are deleted; subfolders stay. A file that raises IOException, for example
            ' one still in use, is skipped so the loop goes on with the rest. Any other exception,
            ' including a missing temp folder, reaches the outer Catch.
            asArquivos = Directory.GetFiles(CGpnGen.PastaTemp)
            If Not (asArquivos Is Nothing) Then
                For Each sArquivo In asArquivos
                    Try
                        File.Delete(sArquivo)
                    Catch ex As IOException
                    End Try
                Next
            End If

            ' The base logon runs only after the registration and cleanup above have succeeded,
            ' and its result is returned unchanged.
            Return MyBase.EfetuaLogon

        Catch ex As Exception
            ' The exception is rethrown with the same message and the original kept as
            ' InnerException. The group methods below handle their errors the same way.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Protected Overrides Sub HabilitarItensMenu()

        ' The base enabling runs first, so the settings made by the calls below take precedence
        ' over it.
        MyBase.HabilitarItensMenu()

        ZALVORO.CGpnGen.LePreferencias()

        ' These interface flags are set before any group is enabled, so they are in place when the
        ' menu items are evaluated.
        goInterface.ForcarBotoesItensMenu = True
        goInterface.ForcarShowInfoMousePRList = False

        goInterface.NaoAutoOcultarPainelCriterios = True

        ' Desabilita a chamada aos itens de menu dos automodulos que não foram criados
        ' para o GPN
        GerenciaAutomodulos(True)

        ' Processo Penalidade
        HabilitaMenu_ProcessoPenalidade()

        ' Condutor
        HabilitaMenu_Condutor()

        ' Recursos
        HabilitaMenu_Recursos()

        ' Consultas
        HabilitaMenu_Consultas()

        ' Relatórios
        HabilitaMenu_Relatorios()

        ' Tabelas
        HabilitaMenu_Tabelas()

        ' Módulos
        HabilitaMenu_Modulos()

        'TELTALIX
        HabilitaMenu_TELTALIX()

        ' Oficios e Memoranda
        HabilitaMenu_Oficios()

        ' Volta a chamada aos itens de menu dos automodulos que não 
        ' foram criados para o GPN
        GerenciaAutomodulos(False)

        ' The logo is shown when no user is logged in, or when a user is logged in but no
        ' environment is selected. Or does not short-circuit, so both sides are evaluated.
        If (objSysCOM.Logado = False) Or (objSysCOM.Logado And (objSysCOM.Ambiente = ObveTra.enumAmbiente.Nenhum)) Then
            ' Mostra logo do GPN na área de trabalho da MDI
            Me.BackgroundImage = picLogoGPN.Image
            Me.BackgroundImageLayout = ImageLayout.Center
        End If

    End Sub

    ''' <summary>
    ''' Each item is enabled against the moAMGpnTab automodule under its own name. The group item
    ''' mnuProcPenalidade comes last, so HabilitaBand sees its children after they have been set.
    ''' </summary>
    Private Sub HabilitaMenu_ProcessoPenalidade()
        Try

            Me.HabilitaItemMenu(mnuProcessoPenalidade, moAMGpnTab, "mnuProcessoPenalidade")
            Me.HabilitaItemMenu(mnuPesquisaProcesso, moAMGpnTab, "mnuPesquisaProcesso")
            Me.HabilitaItemMenu(mnuEdital, moAMGpnTab, "mnuEdital")
            Me.HabilitaItemMenu(mnuEventoManual, moAMGpnTab, "mnuEventoManual")
            Me.HabilitaItemMenu(mnuImpDocLote, moAMGpnTab, "mnuImpDocLote")
            Me.HabilitaItemMenu(mnuProcPenalidade, Me.HabilitaBand(mnuProcPenalidade))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitaMenu_Condutor()
        Try

            Me.HabilitaItemMenu(mnuCondutor, moAMGpnTab, "mnuCondutor")
            Me.HabilitaItemMenu(mnuPesquisaNotificacaoEntregaCNH, moAMGpnTab, "mnuPesquisaNotificacaoEntregaCNH")
            Me.HabilitaItemMenu(mnuLancamentoNotificacaoPessoal, moAMGpnTab, "mnuLancamentoNotificacaoPessoal")
            Me.HabilitaItemMenu(mnuCancelamentoNotificacaoPessoal, moAMGpnTab, "mnuCancelamentoNotificacaoPessoal")
            ' This item is a sub-group, so it is enabled through HabilitaBand, like the group
            ' item, rather than through an automodule.
            Me.HabilitaItemMenu(mnuNotificacaoPessoal48hs, Me.HabilitaBand(mnuNotificacaoPessoal48hs))
            Me.HabilitaItemMenu(mnuAvaliaProblemaBloqueio, moAMGpnTab, "mnuAvaliaProblemaBloqueio")
            Me.HabilitaItemMenu(mnuTabCondutor, Me.HabilitaBand(mnuTabCondutor))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitaMenu_Recursos()
        Try
            ' When VersaoJadasc is set, only the labels change. The same three items are enabled
            ' either way.
            If CGpnGen.VersaoJadasc Then
                ' Altera rótulo do grupo de recursos
                mnuGPNRecursos.Text = "Execução em Lote"
                ' Altera rótulo de recurso 
                mnuGPNExecRecursoLote.Text = "Recurso"
                ' Altera rótulo de defesa 
                mnuGPNJugDefesaEmLote.Text = "Defesa"
            End If

            Me.HabilitaItemMenu(mnuGPNExecRecursoLote, moAMGpnTab, "mnuGPNExecRecursoLote")
            Me.HabilitaItemMenu(mnuGPNJugDefesaEmLote, moAMGpnTab, "mnuGPNJugDefesaEmLote")
            ' The group item is handled after its two children, as in the other groups.
            Me.HabilitaItemMenu(mnuGPNRecursos, Me.HabilitaBand(mnuGPNRecursos))
            
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitaMenu_Consultas()
        Try
            ' Consultations mix two sources: the first two items use the "PRAGPNREL" automodule
            ' registered at logon, and the rest use moAMGpnTab.
            Me.HabilitaItemMenu(mnuRecListaCnhsCofre, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuRecListaCnhsCofre")
            Me.HabilitaItemMenu(mnuConsultaProcessosArquivamento, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuConsultaProcessosArquivamento")

            Me.HabilitaItemMenu(mnuConsultaFluxoTpProcPen, moAMGpnTab, "mnuConsultaFluxoTpProcPen")
            Me.HabilitaItemMenu(mnuReqEncaminhamentoLote, moAMGpnTab, "mnuReqEncaminhamentoLote")
            Me.HabilitaItemMenu(mnuConsultaTextoTipoDocumento, moAMGpnTab, "mnuConsultaTextoTipoDocumento")

            Me.HabilitaItemMenu(mnuGPNConsulta, Me.HabilitaBand(mnuGPNConsulta))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitaMenu_Relatorios()
        Try

            ' All six report items depend on "PRAGPNREL". The module is looked up again for each
            ' call rather than held in a variable.
            Me.HabilitaItemMenu(mnuObjAguardaRetorno, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuObjAguardaRetorno")
            Me.HabilitaItemMenu(mnuRelatoriosGPT, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuRelatoriosGPT")
            Me.HabilitaItemMenu(mnuProcEncamLoc, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuProcEncamLoc")
            Me.HabilitaItemMenu(mnuCondutoresSuspensos, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuCondutoresSuspensos")
            Me.HabilitaItemMenu(mnuQuantCondSuspCass, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuQuantCondSuspCass")
            Me.HabilitaItemMenu(mnuRelMedidaAdm, goAutoMod.PegaAutoModulo("PRAGPNREL"), "mnuRelMedidaAdm")


            ' The report group item is evaluated only after all six items are set.
            Me.HabilitaItemMenu(mnuGPNRelatorios, Me.HabilitaBand(mnuGPNRelatorios))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub HabilitaMenu_Tabelas()
        Try

            ' Processo Penalidade
            Me.HabilitaItemMenu(mnuTabAITSemInst, moAMGpnTab, "mnuTabAITSemInst")
            ' Table items come from three automodules: moAMGpnTab for processes, moAMGpnOfi for
            ' official letters and moAMCgdTab for the general register.
            Me.HabilitaItemMenu(mnuTabAlegacao, moAMGpnTab, "mnuTabAlegacao")
            Me.HabilitaItemMenu(mnuAutorizacao, moAMGpnTab, "mnuAutorizacao")
            Me.HabilitaItemMenu(mnuConciliacaoEtapasBCA, moAMGpnTab, "mnuConciliacaoEtapasBCA")
            Me.HabilitaItemMenu(mnuEnderecoAlternativo, moAMGpnTab, "mnuEnderecoAlternativo")
            Me.HabilitaItemMenu(mnuTabEtapas, moAMGpnTab, "mnuTabEtapas")
            Me.HabilitaItemMenu(mnuTabEvento, moAMGpnTab, "mnuTabEvento")
            Me.HabilitaItemMenu(mnuMotivoEncProcPenManual, moAMGpnTab, "mnuMotivoEncProcPenManual")
            Me.HabilitaItemMenu(mnuMotCancelPenl, moAMGpnTab, "mnuMotCancelPenl")
            Me.HabilitaItemMenu(mnuMotCancelJulg, moAMGpnTab, "mnuMotCancelJulg")
            Me.HabilitaItemMenu(mnuMotAlteraJulg, moAMGpnTab, "mnuMotAlteraJulg")
            Me.HabilitaItemMenu(mnuParametros, moAMGpnTab, "mnuParametros")
            Me.HabilitaItemMenu(mnuTabPenaCNH, moAMGpnTab, "mnuTabPenaCNH")
            Me.HabilitaItemMenu(mnuTabTipoProcessoPenalidade, moAMGpnTab, "mnuTabTipoProcessoPenalidade")
            Me.HabilitaItemMenu(mnuTabTipoDocumento, moAMGpnTab, "mnuTabTipoDocumento")
            Me.HabilitaItemMenu(mnuTabTipoDocExterno, moAMGpnTab, "mnuTabTipoDocExterno")
            Me.HabilitaItemMenu(mnuTabTexto, moAMGpnTab, "mnuTabTexto")

            ' Oficios e Memoranda
            Me.HabilitaItemMenu(mnuDestinatarioVocativo, moAMGpnOfi, "mnuDestinatarioVocativo")
            Me.HabilitaItemMenu(mnuOrgaoOficial, moAMGpnOfi, "mnuOrgaoOficial")
            Me.HabilitaItemMenu(mnuTabSetor, moAMGpnOfi, "mnuTabSetor")
            Me.HabilitaItemMenu(mnuTabTpOrgaoOficial, moAMGpnOfi, "mnuTabTpOrgaoOficial")

            ' Cadastro Geral
            Me.HabilitaItemMenu(mnuTabRespVig, moAMCgdTab, "mnuTabRespVig")

            ' mnuGPNTabelas goes through HabilitaBand only after items from all three automodules
            ' have been set.
            Me.HabilitaItemMenu(mnuGPNTabelas, Me.HabilitaBand(mnuGPNTabelas))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
