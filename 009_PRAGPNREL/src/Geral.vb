''' <summary>
''' Geral is the host's entry point into this module. It maps menu names to new list or report
''' forms, and to the permission objects that decide whether each menu is enabled. The constructor
''' stores the instance in the shared goGeral, which Modulo reads to reach FunGen, TrataBD and the
''' auto-loaded requests module. Shutdown clears Modulo's cached requests module before the base
''' class shuts down.
''' </summary>
Public Class Geral
    Inherits JalsaRia.CGeralPRA

    ''' <summary>
    ''' Set only by the constructor; Modulo's properties dereference it, so they need a Geral to
    ''' exist first, and a later construction replaces it.
    ''' </summary>
    Friend Shared goGeral As PRAGPNREL.Geral
    ''' <summary>
    ''' Each call builds a fresh form instance, and unknown names return Nothing. A menu added here
    ''' also needs a case in PermissaoItemMenu, or it stays disabled.
    ''' </summary>
    Public Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            Select Case sNomeMenu

                Case "mnuObjAguardaRetorno"
                    Return New frmObjAguardaRetornoCorreiosLista()
                Case "mnuRelatoriosGPT"
                    Return New frmRelatoriosGPTLista()

                Case "mnuCondutoresSuspensos"
                    Return New frmCondutoresSuspensosLista
                Case "mnuProcEncamLoc"
                    Return New frmProcessosEncaminhadosLocalLista
                Case "mnuRecListaCnhsCofre"
                    Return New frmCNHCofreLista
                Case "mnuConsultaProcessosArquivamento"
                    Return New frmConsultaProcessosArquivamento
                Case "mnuQuantCondSuspCass"
                    Return New frmQuantCondSuspCass
                Case "mnuRelMedidaAdm"
                    Return New frmRelatorioMedidaAdm

                Case Else

            End Select
            Return Nothing
        Catch ex As System.Exception
            ' Rethrows with the same message, keeping the original exception as the inner
            ' exception.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Menus return Livre, a single transaction check, or a combination of checks; names with no
    ''' case return Nothing. Several menus share the same GPN/CONDUTOR/LCS check, so changing one
    ''' case does not affect the others.
    ''' </summary>
    Public Function PermissaoItemMenu(ByVal sNomeMenu As String) As JalsaRia.CPermissao
        Try
            Select Case sNomeMenu
                Case "mnuObjAguardaRetorno"
                    Return New PRInfraStr.Servidor.Permissoes.Livre
                Case "mnuRelatoriosGPT"
                    Return New JalsaRia.CPermTrans("GPN", "RENAINFREL", "")
                Case "mnuCondutoresSuspensos"
                    Return New JalsaRia.CPermTrans("GPN", "CONDUTOR", "LCS")
                Case "mnuProcEncamLoc"
                    Return New PRInfraStr.Servidor.Permissoes.Livre
                Case "mnuRecListaCnhsCofre"
                    Return New JalsaRia.CPermTrans("GPN", "CONDUTOR", "LCS")
                Case "mnuRelMedidaAdm"
                    ' Joined with operOR, so either check authorizing the user is enough to enable
                    ' the report.
                    Return New JalsaRia.CConjPerm(JalsaRia.CPermissao.tpOperLogica.operOR, _
                    New JalsaRia.CPermTrans("GID", "INF-MED", "REL"), _
                    New JalsaRia.CPermTrans(JalsaRia.CPermissao.tpOperLogica.operOR, "GID", "INF-PSI", "REL"))
                Case "mnuQuantCondSuspCass"
                    Return New JalsaRia.CPermTrans("GPN", "CONDUTOR", "LCS")
                Case "mnuConsultaProcessosArquivamento"
                    ' Access is free when TeltalixLogado is true. Otherwise the PROCESSO/CPA
                    ' transaction is required.
                    If PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
                        Return New PRInfraStr.Servidor.Permissoes.Livre
                    Else
                        Return New JalsaRia.CPermTrans("GPN", "PROCESSO", "CPA")
                    End If
                Case Else


            End Select
            Return Nothing
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' The host enables a menu when its permission is authorized; a name with no permission here
    ''' stays disabled.
    ''' </summary>
    Public Overrides Function HabilitarItemMenu(ByVal sNomeMenu As String) As Boolean
        ' Nothing covers both unknown names and the empty Case Else.
        Dim oPermissao As JalsaRia.CPermissao = PermissaoItemMenu(sNomeMenu)
        Return oPermissao IsNot Nothing AndAlso oPermissao.Autorizado()
    End Function

    Public Sub New()
        MyBase.New()
        ' App is built from this module's own assembly rather than the host's.
        App = New JalsaRia.CAppVB6(System.Reflection.Assembly.GetExecutingAssembly)
        goGeral = Me
    End Sub

    Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "GPT"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Integer
        Get
            Return 1
        End Get
    End Property

    Public Overrides ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides Sub FecharJanelasAtivas()

    End Sub

    ''' <summary>
    ''' Clears Modulo's cached module first, so a later goGpdReq call looks it up again through
    ''' PegaAutoModulo.
    ''' </summary>
    Public Overrides Sub Encerra()
        PRAGPNREL.Modulo.Encerrar()
        MyBase.Encerra()
    End Sub

End Class
