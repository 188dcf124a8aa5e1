' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb, called Programa here): PRILAREN,
''' as mdiPRP registers it; the SOAP stand-in with the records of Dados; ZALVORO's base address.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"PRILAREN"}
    Private Const Aplicacao As String = "EVNOZO"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GPN", "GPT", "GID"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0, Nothing, Dados.Arquivo())
    End Function

    Private Shared Sub Aponta(ByVal sEndereco As String)
        Aponta(Configuracoes(GetType(ZALVORO.CGpnGen)), sEndereco)
    End Sub

End Class
