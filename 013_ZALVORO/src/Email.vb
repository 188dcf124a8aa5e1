''' <summary>
''' Exposes each email web-service operation as a public method that builds a fresh session and a
''' new EmailImpl on every call and forwards its arguments. Only GetDadosEmail hands a result back;
''' the other methods run the call and return nothing to the caller.
''' </summary>
Public Class Email

    Public Function GetDadosEmail(ByVal NroProcessoGPN As Decimal) As gpnED

        Return New EmailImpl(CriaSessao).GetDadosEmail(NroProcessoGPN)

    End Function

    Public Sub getDadosRenachGpn(ByVal NumeroProcesso As Decimal)

        Dim obj = New EmailImpl(CriaSessao)
        obj.DadosRenachGpn(NumeroProcesso)

    End Sub

    Public Sub getDadosRecolhimentoHabCNHGpn(ByVal CodIndividuo As Int64)

        Dim obj = New EmailImpl(CriaSessao)
        obj.DadosRecolhimentoHabCNHGpn(CodIndividuo)
    End Sub

    Public Sub getDadosHabilitacaoGpn(ByVal CodIndividuo As Int64)

        Dim obj = New EmailImpl(CriaSessao)
        obj.DadosHabilitacaoGpn(CodIndividuo)
    End Sub

    Public Sub ValidaTaxaMulta(ByVal CodigoRenainf As Int64, ByVal Codcampo As Integer, ByVal Valor As Decimal)

        Dim obj = New EmailImpl(CriaSessao)
        obj.ValidaTaxaMulta(CodigoRenainf, Codcampo, Valor)
    End Sub


    Public Sub obterNumeroProcesso(nroAutoInfracao As Long)

        Dim obj = New EmailImpl(CriaSessao)
        obj.ObterNumeroProcesso(nroAutoInfracao)
    End Sub

    Public Sub origemMedidaAdmAtivos()

        Dim obj = New EmailImpl(CriaSessao)
        obj.OrigemMedidaAdmAtivos()
    End Sub

    ''' <summary>
    ''' Copies the five session values from Glo at the moment of each call, so a change to those
    ''' globals takes effect on the next call without anything being rebuilt.
    ''' </summary>
    Private Function CriaSessao() As sessionED
        Dim oSe = New sessionED
        oSe.idSessao = Glo.GLO_ID_SESSAO
        oSe.coOrgaoAtuacao = Glo.GLO_ORGAO_ATUACAO
        oSe.coLotacao = Glo.GLO_COD_LOTACAO
        oSe.coUsuario = Glo.GLO_COD_USUARIO
        oSe.sgSistema = Glo.GLO_SG_SISTEMA

        Return oSe
    End Function
End Class
