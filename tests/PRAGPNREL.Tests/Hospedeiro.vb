' The tests share one main window and its controls: they run one at a time, on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb), as the main window (006's mdiPRP)
''' does it: PRAGPNREL registered before the logon; the session ticket the sign-in host hands over;
''' and the SOAP stand-in with the test's records, where ZALVORO's settings point.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"PRAGPNREL"}
    Private Const Aplicacao As String = "EVNOZO"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GPN", "GPT", "GID"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0, {GetType(ZALVORO.CGpnGen).Assembly.Location}, Arquivo("Dados.xml"))
    End Function

    Private Shared Sub Aponta(ByVal sEndereco As String)
        Aponta(Configuracoes(GetType(ZALVORO.CGpnGen)), sEndereco)
    End Sub

    Private Shared Sub Prepara(ByVal oMDI As MDI)
        ' The sign-in host's part: the session's ticket, which the service clients send.
        CFunGen.pSysComInterno.SetObjSessao("LG30JV3gT30", "T1")
        ' The GPN module the service clients work for (in the program, PRILAREN's).
        ZALVORO.CGpnGen.goGeral = Modulo(oMDI)
        ' The user's preference of the main window: the lists keep their criteria shown after a
        ' search.
        Modulo(oMDI).ObjInterface.NaoAutoOcultarPainelCriterios = True
    End Sub

End Class
