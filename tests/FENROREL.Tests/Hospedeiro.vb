' The tests share one main window and its controls: they run one at a time, on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb), as the TEM module's main window
''' would do it: FENROREL registered before the logon; and the SOAP stand-in with the test's
''' records, where the setting of the SIT/SCA services' address points.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"FENROREL"}
    Private Const Aplicacao As String = "TEM"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GPN", "GPT", "GID"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0, {GetType(FENROREL.Geral).Assembly.Location, GetType(PRInfraStr.Servidor.FunServ).Assembly.Location}, Arquivo("Dados.xml"))
    End Function

    Private Shared Sub Aponta(ByVal sEndereco As String)
        PRInfraStr.Servidor.FunServ.EnderecoServicos = sEndereco
    End Sub

    Private Shared Sub Prepara(ByVal oMDI As MDI)
        ' The user's preference of the main window: the lists keep their criteria shown after a
        ' search.
        Modulo(oMDI).ObjInterface.NaoAutoOcultarPainelCriterios = True
    End Sub

End Class
