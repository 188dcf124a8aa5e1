' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' This project's part of the host (tests/Comum/Hospedeiro.vb, called Programa here): PRAGPNOFI
''' after PRILAREN, as mdiPRP registers them; the SOAP stand-in's own records; ZALVORO's base address.
''' </summary>
Partial Friend Class Hospedeiro

    Private Shared ReadOnly Modulos As String() = {"PRILAREN", "PRAGPNOFI"}
    Private Const Aplicacao As String = "EVNOZO"
    ' CodeName, GDDModuloID, WindowPadraoMTM.
    Private Shared ReadOnly Codigos As String() = {"GPN", "GPT", "GID"}

    Private Shared Function IniciaServidor() As SoapServices.Servidor
        Return SoapServices.Servidor.Inicia(0)
    End Function

    Private Shared Sub Aponta(ByVal sEndereco As String)
        Aponta(Configuracoes(GetType(ZALVORO.CGpnGen)), sEndereco)
    End Sub

    Partial Friend Class MDI
        ' The GPN preferences (the letters' folder among them), as mdiPRP keeps them.
        Public Overrides Function objPref() As JalsaRia.Preferencias.ManutPref
            If moPref Is Nothing Then moPref = New JalsaRia.Preferencias.ManutPref(objPRP.CodeName, New ZALVORO.ConfigGPNED)
            Return moPref
        End Function
    End Class

End Class
