' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb, called Programa here): a GFI main
''' window that registers PRAGFIDEVEDORES; the SOAP stand-in with the debtors' records of
''' DadosDevedores.xml; the module's own base address.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"PRAGFIDEVEDORES"}
    Private Const Aplicacao As String = "GFI"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GFI", "GFI", "GFI"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0, {GetType(PRAGFIDEVEDORES.Geral).Assembly.Location}, Arquivo("DadosDevedores.xml"))
    End Function

    Private Shared Sub Aponta(ByVal sEndereco As String)
        Aponta(Configuracao, sEndereco)
    End Sub

    ''' <summary>
    ''' The base address settings of the module (PRAGFIDEVEDORES' My.Settings).
    ''' </summary>
    Friend Shared ReadOnly Property Configuracao() As Configuration.ApplicationSettingsBase
        Get
            Return Configuracoes(GetType(PRAGFIDEVEDORES.Geral))
        End Get
    End Property

End Class
