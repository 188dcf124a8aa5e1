Imports System.Runtime.InteropServices
Imports Teltalix.Infra.Mainframe
Imports Teltalix.Infra.Mainframe.Veltadex

''' <summary>
''' The gateway as 014 reaches it, by CreateObject("ZenreNix.GCIDIV"): here it keeps what it got
''' and answers with the reply the test sets.
''' </summary>
<ProgId("ZenreNix.GCIDIV"), ComVisible(True)>
Public Class GatewayTeste
    Implements ZenreNix.GCIDIV

    Public Shared Resposta As String
    Public Shared Recebido As Object()

    Public Function EnvRecDadosCli(Sistema As String, Servico As String, Programa As String, Transacao As String, Cliente As String, Matricula As String, Senha As String, Mensagem As String, EndIPCliente As String, TimeOut As Integer, Cont As Byte) As String Implements ZenreNix.IGCIDIV.EnvRecDadosCli
        Recebido = {Sistema, Transacao, Matricula, Mensagem, Cont}
        Return Resposta
    End Function
End Class

Public Class PlacaED
    <CampoMensagem(Tamanho:=7)>
    Public Property Placa As String
    <CampoMensagem(Tamanho:=4, Tipo:=TipoCampo.Retorno)>
    Public Property AnoFabricacao As Integer
End Class

Public Class VeltadexTests
    ' The reply is a 4-digit return code, a continuation flag, then the data.
    <Fact>
    Public Sub EnviaPeloGatewayELeORetornoAposCodigoEContinuacao()
        Dim cab As New VeltadexED With {.Sistema = "GID", .Transacao = "PAGRES", .Matricula = "123", .Cont = 0}
        Dim msg As New MensagemVeltadex(Of PlacaED)(cab)
        GatewayTeste.Resposta = "0001" & "1" & "ABC1234" & "2019"
        Dim ret As PlacaED = msg.Envia(New PlacaED With {.Placa = "ABC1234"})

        Assert.Equal({"GID", "PAGRES", "123", "ABC1234", CByte(0)}, GatewayTeste.Recebido)
        Assert.Equal(2019, ret.AnoFabricacao)
        Assert.Equal(CByte(1), cab.Cont)

        GatewayTeste.Resposta = "0042" & "0" & "PLACA INEXISTENTE"
        Dim ex = Assert.Throws(Of MainframeException)(Function() msg.Envia(New PlacaED With {.Placa = "ZZZ9999"}))
        Assert.Equal(42, ex.CodErro)
        ' TransacaoVeltadex hands back the reply from the continuation flag on.
        GatewayTeste.Resposta = "0001" & "0" & "PAGO"
        Assert.Equal("0PAGO", TransacaoVeltadex.Executa("ABC1234", cab))
    End Sub
End Class
