' Loads the late-bound automodule objects this MDI form depends on and uses them to show or hide
' menu items according to permissions. GerenciaAutomodulos(True) fills the automodule fields
' through PegaAutoModulo. It has to run before the HabilitaMenu_ routines, because any field still
' Nothing makes HabilitaItemMenu hide and disable its item. Each menu routine sets the child items
' first and the parent menu last through HabilitaBand. The file also handles the preferences
' dialog from the menu event, and it lazily creates and caches the preferences and report helpers;
' logoff clears the report helper so the next request rebuilds it.
Imports System.Windows.Forms
Imports ObveTra.ObveTra
Imports EvraRia.EvraRia
Imports JalsaRia


Partial Public Class mdiPRP : Inherits JalsaRia.frmMDIpadrao

#Region " Definição de variáveis globais "

    ''' <summary>
    ''' Every automodule field is typed Object and called late-bound. It stays Nothing until
    ''' GerenciaAutomodulos(True) runs, and it returns to Nothing after GerenciaAutomodulos(False).
    ''' </summary>
    Private moAMCgdTab As Object       'Automod PRACGDTAB
    Private moAMGpdReq As Object       'Automod PRAGPDREQ
    Private moAMGpdDilig As Object       'Automod  PRAGPDDILIG
    Private moAMGpdRelat As Object       'Automod  PRAGPDRELATORIO

    Private moAMHabCid As Object       'Automod PRAGIDCidade
    Private moAMHabBinco As Object       'Automod PRAGDIBinco
    Private moAMHab As Object       'Automod  PRAHAB
    Private moAMProtocolo As Object

    'Automod  PRASCA 428425 
    Private moAMSca As Object       'Automod  PRASCA

    'Automod PRAVEIRS - 478390
    Private moAMVeiRS As Object       'Automod  PRAVEIRS

    '641464
    Private moAMVeiOcorr As Object 'Automod PRAVEIOCORR

    '785216
    Private moAMVeiAudit As Object 'Automod PRAVEIAUDIT

    '817634
    Private moAMVeiPesq As Object 'Automod PRAVEIPESQ

    '1021708
    Private moAMCrdVei As Object 'Automod PRACRDVEI

    ''' <summary>
    ''' Filled from the PRAGIDSEDEX key in GerenciaAutomodulos, like the other fields.
    ''' </summary>
    Private moAMGidSedex As Object

    '1476374
    Private moAMSitInf As Object

    '880703
    Private moAMBinTab As Object 'Automod PRABinTab
    Private moAMBinBinit As Object 'Automod PRABinBinit

#End Region

#Region " Menus "

#End Region

#Region " Habilita_Menu "

    ''' <summary>
    ''' Each item is checked against moAMGpnTab, and the item's own name is passed as the permission
    ''' key. If moAMGpnTab is Nothing, every item here is hidden before the parent menus are
    ''' evaluated.
    ''' </summary>
    Private Sub HabilitaMenu_TELTALIX()
        Try

            'Habilita os menus de acordo com as permissões ..
            'Os demais itens serão tratados mais abaixo ... 

            'MENU Manutenção 
            Me.HabilitaItemMenu(Me.mnuManutAndamentosProcesso, moAMGpnTab, "mnuManutAndamentosProcesso")

            Me.HabilitaItemMenu(Me.mnuManutCumprimentoCondutor, moAMGpnTab, "mnuManutCumprimentoCondutor")
            Me.HabilitaItemMenu(Me.mnuManutCumprimentoProcesso, moAMGpnTab, "mnuManutCumprimentoProcesso")

            ' Evaluated after the three maintenance items above, so the parent's state is computed
            ' only once its children already have their final Enabled and Visible values.
            Me.HabilitaItemMenu(Me.mnuManutencao, Me.HabilitaBand(Me.mnuManutencao))


            'MENU Cancela Recolhimento CNH - Função específica
            Me.HabilitaItemMenu(Me.mnuCancelaRecolhimentoCNH, moAMGpnTab, "mnuCancelaRecolhimentoCNH")

            'MENU Executar Evento
            Me.HabilitaItemMenu(Me.mnuExecutarEvento, moAMGpnTab, "mnuExecutarEvento")

            'MENU Faixa Sedex
            Me.HabilitaItemMenu(Me.mnuFaixaSedex, moAMGpnTab, "mnuFaixaSedex")

            'MENU GerarRequerimentoProcessoMigrado
            Me.HabilitaItemMenu(Me.mnuGeraRequerimentoProcMig, moAMGpnTab, "mnuGeraRequerimentoProcMig")

            'MENU Instrução Automtica (para iniciar novo processo)
            Me.HabilitaItemMenu(Me.mnuInstrucaoAutomatica, moAMGpnTab, "mnuInstrucaoAutomatica")

            'MENU Solicitar Evento Automático (gera Instrução que executa o evento well imediat)
            Me.HabilitaItemMenu(Me.mnuSolicitarEventoAutomatico, moAMGpnTab, "mnuSolicitarEventoAutomatico")

            'MENU Testar Consulta AR
            Me.HabilitaItemMenu(Me.mnuTestarConsultaAR, moAMGpnTab, "mnuTestarConsultaAR")

            'MENU teste recolhimento CNH
            Me.HabilitaItemMenu(Me.mnuTesteRecolhimento, moAMGpnTab, "mnuTesteRecolhimento")

            'MENU Reprocessa Arquivos Correio
            Me.HabilitaItemMenu(Me.mnuReprocessaArqCorreio, moAMGpnTab, "mnuReprocessaArqCorreio")

            ' 125440 MENU Valida Infração
            Me.HabilitaItemMenu(Me.mnuValidaInfracao, moAMGpnTab, "mnuValidaInfracao")

            ' This stays last in the method for the same reason: every item under mnuTeltalix has
            ' been set above it.
            Me.HabilitaItemMenu(Me.mnuTeltalix, Me.HabilitaBand(Me.mnuTeltalix))

        Catch loEx As Exception
            ' The exception is rethrown as a plain Exception with the same message. The original
            ' type survives only as InnerException, so a caller that catches a specific exception
            ' type will not match it.
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Sub

    ''' <summary>
    ''' Here mnuOficioTab is both the item checked against the office automodule and the band parent
    ''' passed to HabilitaBand.
    ''' </summary>
    Private Sub HabilitaMenu_Oficios()
        Try

            'Oficios foram implementados separadamente devido a sua complexidade 

            Me.HabilitaItemMenu(Me.mnuOficioTab, moAMGpnOfi, "mnuOficio")
            ' This call overwrites the Enabled and Visible values set by the line above, so the
            ' item ends up with the HabilitaBand result.
            Me.HabilitaItemMenu(Me.mnuOficioTab, Me.HabilitaBand(Me.mnuOficioTab))


        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Sub

    ''' <summary>
    ''' The automodule decides the permission for the key sTool, and that answer drives both Enabled
    ''' and Visible. A missing automodule counts as no permission.
    ''' </summary>
    Private Sub HabilitaItemMenu(ByRef oItem As System.Windows.Forms.ToolStripDropDownItem, ByRef oAutoModulo As Object, ByVal sTool As String)

        Dim bHabilita As Boolean

        Try

            If Not (oAutoModulo Is Nothing) Then

                ' Reset before the call, so the item stays hidden unless the automodule answers
                ' True.
                bHabilita = False

                ' CGeralPRA objects answer through HabilitaItem, and any other automodule is
                ' called late-bound through HabilitarItem. An object without that member fails at
                ' run time, and the Catch wraps the error.
                If TypeOf (oAutoModulo) Is JalsaRia.CGeralPRA Then
                    bHabilita = oAutoModulo.HabilitaItem(sTool)
                Else
                    bHabilita = oAutoModulo.HabilitarItem(sTool)
                End If

                ' Enabled and Visible always change together, so a denied item disappears from the
                ' menu instead of being shown greyed out.
                oItem.Enabled = bHabilita
                oItem.Visible = bHabilita

            Else    'Automodulo não está disponivel nesta máquina 
                oItem.Enabled = False
                oItem.Visible = False
            End If

        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Sub

    ''' <summary>
    ''' Used for parent menus whose permission has already been computed as a Boolean, for example
    ''' by HabilitaBand.
    ''' </summary>
    Private Sub HabilitaItemMenu(ByRef oItem As System.Windows.Forms.ToolStripDropDownItem, ByVal bPermissao As Boolean)
        Try
            'Tratamento para os itens digitados *Conforme regras de permissões

            oItem.Enabled = bPermissao
            oItem.Visible = bPermissao

        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try

    End Sub


#End Region

#Region " Gerencia Automodulos "

    ''' <summary>
    ''' With True, each automodule is looked up by its key; with False, every reference is dropped.
    ''' Call it with True before the HabilitaMenu_ routines, or their items will all be hidden.
    ''' </summary>
    Private Sub GerenciaAutomodulos(ByVal bInstancia As Boolean)
        Try

            'Gerencia a instanciação/disposição das DLL's 
            If bInstancia Then

                ' moAMGpnTab and moAMGpnOfi come from objPRP.Automodulo, while all the others come
                ' from goAutoMod.
                Me.moAMGpnTab = objPRP.Automodulo.PegaAutoModulo("PRILAREN")
                Me.moAMGpnOfi = objPRP.Automodulo.PegaAutoModulo("PRAGPNOFI")

                Me.moAMCgdTab = goAutoMod.PegaAutoModulo("PRACGDTAB")
                Me.moAMGpdReq = goAutoMod.PegaAutoModulo("PRAGPDREQ")
                Me.moAMGpdDilig = goAutoMod.PegaAutoModulo("PRAGPDDILIG")
                Me.moAMGpdRelat = goAutoMod.PegaAutoModulo("PRAGPDRELATORIO")

                Me.moAMHabCid = goAutoMod.PegaAutoModulo("PRAGIDCid")
                Me.moAMHabBinco = goAutoMod.PegaAutoModulo("PRAGIDBINCO")
                Me.moAMHab = goAutoMod.PegaAutoModulo("PRAHAB")
                Me.moAMProtocolo = goAutoMod.PegaAutoModulo("PRAGIDProtocolo")

                Me.moAMSca = goAutoMod.PegaAutoModulo("PRASCA")

                '478390
                Me.moAMVeiRS = goAutoMod.PegaAutoModulo("PRAVEIRS")

                '641464
                Me.moAMVeiOcorr = goAutoMod.PegaAutoModulo("PRAVEIOCORR")

                '785216
                Me.moAMVeiAudit = goAutoMod.PegaAutoModulo("PRAVEIAUDIT")

                '817634
                Me.moAMVeiPesq = goAutoMod.PegaAutoModulo("PRAVEIPESQ")

                '1021708
                Me.moAMCrdVei = goAutoMod.PegaAutoModulo("PRACRDVEI")

                Me.moAMGidSedex = goAutoMod.PegaAutoModulo("PRAGIDSEDEX")

                '1476374
                Me.moAMSitInf = goAutoMod.PegaAutoModulo("PRASITINF")

                '880703
                Me.moAMBinTab = goAutoMod.PegaAutoModulo("PRABinTab")
                Me.moAMBinBinit = goAutoMod.PegaAutoModulo("PRABinBinit")


            Else

                ' Only the references are cleared; nothing here disposes the objects. Any
                ' HabilitaMenu_ routine run after this hides every item that depends on these
                ' fields.
                Me.moAMGpnTab = Nothing
                Me.moAMGpnOfi = Nothing
                Me.moAMCgdTab = Nothing
                Me.moAMGpdReq = Nothing
                Me.moAMGpdDilig = Nothing
                Me.moAMGpdRelat = Nothing
                Me.moAMHabCid = Nothing
                Me.moAMHabBinco = Nothing
                Me.moAMHab = Nothing
                Me.moAMProtocolo = Nothing

                Me.moAMSca = Nothing

                '478390
                Me.moAMVeiRS = Nothing

                '641464
                Me.moAMVeiOcorr = Nothing

                '785216
                Me.moAMVeiAudit = Nothing

                '817634
                Me.moAMVeiPesq = Nothing

                '1021708
                Me.moAMCrdVei = Nothing

                Me.moAMGidSedex = Nothing

                '1476374
                Me.moAMSitInf = Nothing

                '880703
                Me.moAMBinTab = Nothing
                Me.moAMBinBinit = Nothing

            End If

        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Sub

#End Region

#Region " Tratamento Mensagem Entre Formulários "

    ''' <summary>
    ''' Only the preferences item is handled. For any other menu name the handler does nothing, and
    ''' bItemUtilizado is left as the caller passed it.
    ''' </summary>
    Private Sub mdiPRP_ItemMenuClicado(ByRef sNomeMenu As String, ByRef bItemUtilizado As Boolean) Handles Me.ItemMenuClicado
        Dim loFrm As Form

        Select Case sNomeMenu

            Case "mnuPreferenciasToolStripMenuItem"
                ' The Using block disposes the dialog once it closes, whatever result it returned.
                Using loFmr As New ZALVORO.frmPreferencias

                ' Child windows are closed only when the user confirms with OK; Cancel leaves
                ' every open child untouched.
                If loFmr.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    'Utiliza esta forma conforme gerenciamento das telas do frmPrincipal.vb
                    For Each loFrm In Me.MdiChildren
                        ' MdiChildren returns an array, so closing forms inside the loop does not
                        ' change the sequence being iterated.
                        loFrm.Close()
                    Next
                End If
                End Using

            Case Else

        End Select


    End Sub

#End Region

#Region " Exibir Menu Preferência "

    Protected Overrides Function ExibirMenuPreferencias() As Boolean
        '480044
        Return True ' True, exibe o menu Preferências.  False, oculta o menu Preferências.

    End Function


#End Region

#Region " Efetua Logoff "

    Protected Overrides Sub EfetuaLogoff()
        ' The base logoff runs first, and the report helper is cleared afterwards.
        MyBase.EfetuaLogoff()

        '23/07/2010 - Precisamos "destruir" o objeto de Report, para que na próximoa vez
        'que o módulo for iniciardo, a rotina seja novamente chamada
        Me.moTrataRpt = Nothing

    End Sub

#End Region

#Region " Preferências e Relatórios "

    ''' <summary>
    ''' The ManutPref is built once from objPRP.CodeName and a new ConfigGPNED, then cached in
    ''' moPref. Later calls return the same instance, and EfetuaLogoff in this file does not reset
    ''' it.
    ''' </summary>
    Public Overrides Function objPref() As JalsaRia.Preferencias.ManutPref
        Try
            If Me.moPref Is Nothing Then
                Me.moPref = New JalsaRia.Preferencias.ManutPref(objPRP.CodeName, New ZALVORO.ConfigGPNED)
            End If
            Return Me.moPref

        Catch loEx As Exception
            Throw New Exception(loEx.Message, loEx)
        End Try
    End Function

    ''' <summary>
    ''' Created lazily from objPRP and cached in moTrataRpt. Because EfetuaLogoff sets that field to
    ''' Nothing, the first call after a logoff builds a fresh CTrataRpt.
    ''' </summary>
    Public Overrides Function objTrataRptCrystalVbNet() As Object
        If Me.moTrataRpt Is Nothing Then
            Me.moTrataRpt = New GallaNexRpt.CTrataRpt(objPRP)
        End If
        Return Me.moTrataRpt
    End Function

#End Region

End Class
