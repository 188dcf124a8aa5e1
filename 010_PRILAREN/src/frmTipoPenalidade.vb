Imports ZALVORO

''' <summary>
''' Edit form of a case type (table of frmListaTipoPenalidade).
''' </summary>
Public Class frmTipoPenalidade
    Inherits frmCamposED

    Public Sub New()
        AdicionaCampo("sigla", "Sigla:", True)
        AdicionaCampo("abreviatura", "Abreviatura:")
        AdicionaCampo("descricao", "Descrição:", True)
        AdicionaCampo("indCassacao", "Cassação (S/N):")
        AdicionaCampo("indReterCnh", "Reter CNH (S/N):")
        AdicionaCampo("setorResp", "Setor Responsável:")
        AdicionaCampo("clienteResp", "Cliente Responsável:")
    End Sub

    ''' <summary>
    ''' Shows the type in mode sFuncao ("I", "A", "D"); True when it was saved.
    ''' </summary>
    Public Function CarregaForm(ByRef oTipoPenalidadeED As GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED, ByVal sFuncao As String) As Boolean
        If sFuncao = "I" Then oTipoPenalidadeED.indAtivo = "S"
        Return CarregaCampos(oTipoPenalidadeED, sFuncao, "Tipo Processo Penalidade")
    End Function

    Protected Overrides Function Grava(ByVal oED As Object, ByVal sFuncao As String) As Object
        Using oServico As New GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Return If(sFuncao = "I", oServico.inclui(oED), oServico.altera(oED))
        End Using
    End Function

End Class
