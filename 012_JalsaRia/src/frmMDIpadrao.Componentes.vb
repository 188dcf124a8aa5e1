Option Strict Off

Partial Public Class frmMDIpadrao

#Region " Componentes da aplicação "

    ''--------------------------------------------------------------------------
    ''Procedimento: InicializaComponentes
    ''Finalidade..: cria os objetos de comunicação, automódulos, interface e
    ''              ajuda da aplicação e os passa à PRP
    ''--------------------------------------------------------------------------
    Private Sub InicializaComponentes()
        Dim oTrataBD As Object
        Try
            ' The session is the one ObveTra's CFunGen holds, so this window, CFunGen.pSysComInterno
            ' (the permissions) and the PRP's AMglobal all see the same logon.
            moSysCOM = CFunGen.pSysComInterno

            ' The module manager is the session's; an off-line application gets one from CFunGen.
            If Me.objPRP.IsOffline Then
                goAutoMod = goFunGen.CreateCAutoModulosOffLine()
            Else
                goAutoMod = moSysCOM.pAutoModulos
            End If

            ' The interface works on the data dictionary of the session and on this window.
            oTrataBD = CType(moSysCOM.CreateGDD(), ObveTra._GDD).CreateTrataBD
            goInterface = CreateObject("EvraRia.CInterface")
            goInterface.InicializaInfo(oTrataBD, Me)

            goAjuda = CreateObject("EvraRia.CAjuda")

            moInterfaceNET = New CInterface(Me.objPRP, Me)

            Me.objPRP.Inicializa(goAutoMod, Me, Nothing)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''--------------------------------------------------------------------------
    ''Procedimento: InicializaObjRelatorios
    ''Finalidade..: cria o gerador de relatórios, que os automódulos recebem
    ''              no logon, sobre esta janela
    ''--------------------------------------------------------------------------
    Private Sub InicializaObjRelatorios()
        Try
            If goRel Is Nothing Then
                goRel = goInterface.CreateCRelatorios()
            End If
            goRel.SetJanelaMDI(Me)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

End Class
