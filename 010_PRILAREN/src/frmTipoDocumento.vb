Imports ZALVORO

''' <summary>
''' Edit form of a document type (table of frmListaTipoDocumento).
''' </summary>
Public Class frmTipoDocumento
    Inherits frmCamposED

    Public Sub New()
        AdicionaCampo("sigla", "Sigla:", True)
        AdicionaCampo("descricao", "Descrição:", True)
        AdicionaCampo("indOficio", "Ofício (S/N):")
        AdicionaCampo("indEdital", "Edital (S/N):")
        AdicionaCampo("indAr", "AR (S/N):")
        AdicionaCampo("indArmazenar", "Armazenar (S/N):")
        AdicionaCampo("ordemVisualizacao", "Ordem:")
    End Sub

    ''' <summary>
    ''' Shows the type in mode sFuncao ("I", "A", "D"); True when it was saved.
    ''' </summary>
    Public Function CarregaForm(ByRef oTipoDocumentoED As GpnTipoDocumentoWS.tipoDocumentoED, ByVal sFuncao As String) As Boolean
        If sFuncao = "I" Then oTipoDocumentoED.indAtivo = "S"
        Return CarregaCampos(oTipoDocumentoED, sFuncao, "Tipo Documento")
    End Function

    Protected Overrides Function Grava(ByVal oED As Object, ByVal sFuncao As String) As Object
        Using oServico As New GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
            CGpnGen.gSubSetaDadosSessao(oServico)
            Return If(sFuncao = "I", oServico.inclui(oED), oServico.altera(oED))
        End Using
    End Function

End Class
