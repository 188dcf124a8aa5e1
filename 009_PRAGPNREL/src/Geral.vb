Public Class Geral
    Inherits PRInfraStr.MDI.Automodulos.GeralPRA

    Friend Shared goGeral As PRAGPNREL.Geral
    ''' <summary>
    ''' Maps a menu item name to the window the host opens for it. Names with no case here return
    ''' Nothing. Names handled here should also be handled in PermissaoItemMenu.
    ''' </summary>
    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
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
            ' Keeps the original message and passes the original exception as the inner exception.
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Unknown menu names return Nothing rather than a permission.
    ''' </summary>
    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As PRInfraStr.Servidor.Permissoes.Permissao
        Try
            Select Case sNomeMenu
                Case "mnuObjAguardaRetorno"
                    Return New PRInfraStr.Servidor.Permissoes.Livre
                Case "mnuRelatoriosGPT"
                    Return New PRInfraStr.Servidor.Permissoes.Transacao("GPN", "RENAINFREL", "")
                Case "mnuCondutoresSuspensos"
                    Return New PRInfraStr.Servidor.Permissoes.Transacao("GPN", "CONDUTOR", "LCS")
                Case "mnuProcEncamLoc"
                    Return New PRInfraStr.Servidor.Permissoes.Livre
                Case "mnuRecListaCnhsCofre"
                    Return New PRInfraStr.Servidor.Permissoes.Transacao("GPN", "CONDUTOR", "LCS")
                Case "mnuRelMedidaAdm"
                    ' Either transaction is enough to grant access to this report.
                    Return New PRInfraStr.Servidor.Permissoes.Conjunto(PRInfraStr.Servidor.Permissoes.TipoOperacaoLogica.OP_OR, _
                    New PRInfraStr.Servidor.Permissoes.Transacao("GID", "INF-MED", "REL"), _
                    New PRInfraStr.Servidor.Permissoes.Transacao("GID", "INF-PSI", "REL"))
                Case "mnuQuantCondSuspCass"
                    Return New PRInfraStr.Servidor.Permissoes.Transacao("GPN", "CONDUTOR", "LCS")
                Case "mnuConsultaProcessosArquivamento"
                    ' Access is free when TeltalixLogado is true. Otherwise the PROCESSO/CPA
                    ' transaction is required.
                    If PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
                        Return New PRInfraStr.Servidor.Permissoes.Livre
                    Else
                        Return New PRInfraStr.Servidor.Permissoes.Transacao("GPN", "PROCESSO", "CPA")
                    End If
                Case Else


            End Select
            Return Nothing
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        ' Keeps a shared reference so Modulo can reach this instance. A later instance replaces
        ' it.
        goGeral = Me
    End Sub

    Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "GPT"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As System.Int16
        Get
            Return 1
        End Get
    End Property

    Public ReadOnly Property UsandoModuloGDDauxiliar() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Sub FecharJanelasAtivas()

    End Sub

    Public Overrides Sub Encerra()
        ' Module state is cleared before the base shutdown runs.
        Modulo.Encerrar()
        MyBase.Encerra()
    End Sub

End Class
