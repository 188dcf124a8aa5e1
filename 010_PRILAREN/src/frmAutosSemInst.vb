Imports ZALVORO

''' <summary>
''' Edit form of an infraction notice (AIT) that must not open a case (table of
''' frmAutosSemInstLista).
''' </summary>
Public Class frmAutosSemInst
    Inherits frmCamposED

    Public Sub New()
        AdicionaCampo("codOatKsit521", "Órgão Autuador:", True)
        AdicionaCampo("nsuAinfrKsit521", "Série do Auto:", True)
        AdicionaCampo("placa", "Placa:")
        AdicionaCampo("dthInicio", "Início:", True)
        AdicionaCampo("dthFim", "Fim:")
        AdicionaCampo("justificativa", "Justificativa:", True)
    End Sub

    ''' <summary>
    ''' Shows the notice in mode sFuncao ("I", "A", "D"); returns it as saved, or Nothing.
    ''' </summary>
    Public Function CarregaForm(ByVal oAutoED As GpnAutoInfrSemInstWS.autoInfrSemInstED, ByVal sFuncao As String) As Object
        If CarregaCampos(oAutoED, sFuncao, "Auto de Infração Sem Instauração") Then Return oAutoED
        Return Nothing
    End Function

    Protected Overrides Function Grava(ByVal oED As Object, ByVal sFuncao As String) As Object
        Using oServico As New GpnAutoInfrSemInstWS.GpnAutoInfrSemInstRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAutoInfrSemInst"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Return If(sFuncao = "I", oServico.inclui(oED), oServico.altera(oED))
        End Using
    End Function

End Class
