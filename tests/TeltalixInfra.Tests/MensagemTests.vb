Imports Teltalix.Infra.Mainframe

Public Class InfracaoED
    ''' <summary>
    ''' CampoParadaLista ends the list at the occurrence whose Codigo is zero. In the test reply the
    ''' third occurrence is 00000, so only 123 and 456 are returned.
    ''' </summary>
    <CampoMensagem(Tamanho:=5, CampoParadaLista:=True)>
    Public Property Codigo As Integer
    <CampoMensagem(Tamanho:=20)>
    Public Property Descricao As String
End Class

Public Class ConsultaCondutorED
    ''' <summary>
    ''' Envio fields are written to the outgoing message in declaration order, and Retorno fields
    ''' are only read. Valor has no Tipo, so it is in both the sent message and the reply.
    ''' </summary>
    <CampoMensagem(Tamanho:=11, Tipo:=TipoCampo.Envio)>
    Public Property Cpf As Long
    <CampoMensagem(Tamanho:=10, Tipo:=TipoCampo.Envio)>
    Public Property Uf As String
    ''' <summary>
    ''' Size 8 with 2 implied decimals: 12.5 is sent as 00001250, and the reply's 00009990 reads as
    ''' 99.9.
    ''' </summary>
    <CampoMensagem(Tamanho:=8, Decimais:=2)>
    Public Property Valor As Decimal
    <CampoMensagem(Tamanho:=8, FormatoDateTime:="yyyyMMdd", Tipo:=TipoCampo.Envio)>
    Public Property DtConsulta As Date
    ''' <summary>
    ''' Right-aligned and filled with '*', so "AB" becomes "****AB".
    ''' </summary>
    <CampoMensagem(Tamanho:=6, Alinhamento:=TipoAlinhamento.Direita, CaracterPreench:="*"c, Tipo:=TipoCampo.Envio)>
    Public Property Codigo As String
    <CampoMensagem(Tamanho:=30, Tipo:=TipoCampo.Retorno)>
    Public Property Nome As String
    ''' <summary>
    ''' Up to three InfracaoED occurrences, each 5 + 20 = 25 characters long.
    ''' </summary>
    <CampoMensagem(OcorrenciasLista:=3, Tipo:=TipoCampo.Retorno)>
    Public Property Infracoes As List(Of InfracaoED)
End Class

''' <summary>
''' A transaction whose host answers with a given reply.
''' </summary>
Public Class MensagemTeste
    Inherits Mensagem(Of ConsultaCondutorED, ConsultaCondutorED)

    Public Resposta As String

    ''' <summary>
    ''' Returns the preset reply and ignores msg. The message that was built is checked through
    ''' MensagemEnvio instead.
    ''' </summary>
    Public Overrides Function ExecutaTransacao(ByVal msg As String) As String
        Return Resposta
    End Function
End Class

Public Class MensagemTests
    Private Shared Function Envio() As ConsultaCondutorED
        Return New ConsultaCondutorED With {.Cpf = 12345678901L, .Uf = "SP", .Valor = 12.5D, .DtConsulta = New Date(2024, 3, 5), .Codigo = "AB"}
    End Function

    ' Numbers right-aligned with zeros and implied decimals, text left-aligned with blanks, dates
    ' by their format, a fill character of the field's own; the reply is read back, the list up to
    ' its stop field.
    <Fact>
    Public Sub MontaAMensagemELeARespostaNoED()
        ' Reply layout: Valor (8), Nome (30), then three 25-character occurrences, the last with
        ' Codigo zero.
        Dim msg As New MensagemTeste With {.Resposta = "00009990" & "JOSE DA SILVA".PadRight(30) &
            "00123" & "EXCESSO VELOCIDADE".PadRight(20) & "00456" & "SINAL VERMELHO".PadRight(20) & "00000" & Space(20)}
        Dim ret As ConsultaCondutorED = msg.Envia(Envio())

        Assert.Equal("12345678901" & "SP        " & "00001250" & "20240305" & "****AB", msg.MensagemEnvio)
        Assert.Equal(99.9D, ret.Valor)
        Assert.Equal("JOSE DA SILVA".PadRight(30), ret.Nome)
        Assert.Equal({123, 456}, ret.Infracoes.Select(Function(i) i.Codigo).ToArray())
        Assert.Equal("SINAL VERMELHO".PadRight(20), ret.Infracoes(1).Descricao)
    End Sub

    <Fact>
    Public Sub CampoMaiorQueOTamanhoERespostaForaDoTamanhoSaoErros()
        Dim ed = Envio()
        ' 1234567 with two implied decimals needs 9 digits, more than the size of 8, so building
        ' the message throws.
        ed.Valor = 1234567D
        Assert.Throws(Of MainframeTransformationException)(Function() New MensagemTeste With {.Resposta = ""}.Envia(ed))

        ' completa is a reply of exactly full length: 8 + 30 + 3 × 25 = 113 characters. One extra
        ' character raises MainframeException, and a reply cut to 20 characters raises
        ' MainframeTransformationException.
        Dim completa As String = "00009990" & Space(30) & String.Concat(Enumerable.Repeat("00000" & Space(20), 3))
        Assert.Throws(Of MainframeException)(Function() New MensagemTeste With {.Resposta = completa & "X"}.Envia(Envio()))
        Assert.Throws(Of MainframeTransformationException)(Function() New MensagemTeste With {.Resposta = completa.Substring(0, 20)}.Envia(Envio()))
    End Sub
End Class
