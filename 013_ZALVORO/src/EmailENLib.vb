' Turns the remittance records returned by the email service into EmailEdocET entries on a
' DSC_EMAIL_REMESSA_DADOS, one per record and in the order received, then appends a count message
' to the result message. EmailImpl.GetListaEmailRecurso calls it after the service answers with
' D0000.
Imports ZALVORO.GpnEmailWS
Imports ZALVORO.GerenciadorString
Imports ZALVORO.GerenciadorException

Public Class EmailENLib

#Region "Obter dados de remessa de email"

    ''' <summary>
    ''' Replaces any previous list instead of appending to it, but adds to Mensagem. Calling it
    ''' twice on the same object therefore keeps one list but two count messages. For three records
    ''' ObjN0061 receives 3, and its text is followed by a space.
    ''' </summary>
    Public Sub GerenciadorIN0060(ByVal retorno As GpnEmailWS.listaDadosRemessaEmail, ByRef dados As DSC_EMAIL_REMESSA_DADOS)
        Dim objEmailET = retorno.dadosRemessaEmail

        dados.EMAIL_REMESSA_DADOS = New List(Of EmailEdocET)
        For Each item In objEmailET
            Dim objEmailEdocET As EmailEdocET = PreencherObjEmailEdocET(item)

            dados.EMAIL_REMESSA_DADOS.Add(objEmailEdocET)
        Next
        Dim msg = ObjN0061(dados.EMAIL_REMESSA_DADOS.Count)
        dados.RetornoED.Mensagem += msg + " "

    End Sub

    Private Shared Function PreencherObjEmailEdocET(item As dadosRemessaEmail) As EmailEdocET
        ' Text fields pass through VerificarRetornoWebServices, while NUM_PROCESSO and
        ' DATA_INFRACAO are copied directly. A missing codEvento or codTipoProcesso becomes 0. A
        ' suspension date equal to 0001-01-01 becomes Nothing, and any other date is kept as sent.
        Dim objEmailEdocET As New EmailEdocET With
            {
                .NUM_PROCESSO = item.nroProcesso,
                .SIGLA_BR = VerificarRetornoWebServices(item.descricaoUfPlaca),
                .CPFCNPJ = VerificarRetornoWebServices(item.cpfCnpjProprietario),
                .TIPO_PESSOA = VerificarRetornoWebServices(item.indPessoaJuridicaProprietario),
                .NOME = VerificarRetornoWebServices(item.nomeProprietario),
                .PLACA = VerificarRetornoWebServices(item.nroPlaca),
                .RENAVAM = VerificarRetornoWebServices(item.codRenavam),
                .CHASSI = VerificarRetornoWebServices(item.codChassi),
                .ORGAO = VerificarRetornoWebServices(item.nomeOrgao),
                .ORIGEM = VerificarRetornoWebServices(item.nomeOrigemProcesso),
                .INFRACAO = VerificarRetornoWebServices(item.nroAutoInfracao),
                .DATA_INFRACAO = item.dtaInfracao,
                .TIPO_DOC = VerificarRetornoWebServices(item.tipoDocumentoPessoa),
                .NRO_DOC = VerificarRetornoWebServices(item.nroDocProprietario),
                .FORMULARIO_RENACH = VerificarRetornoWebServices(item.formRenach),
                .COD_EVENTO = CType(IIf(item.codEvento Is Nothing, 0, item.codEvento), Integer),
                .SUSPENSAO_DIREITO_INI = IIf(item.dtaInicioSuspensao = "0001-01-01", Nothing, item.dtaInicioSuspensao),
                .SUSPENSAO_DIREITO_FIM = IIf(item.dtaFinalSuspensao = "0001-01-01", Nothing, item.dtaFinalSuspensao),
                .COD_TIPO_PROCESSO = CType(IIf(item.codTipoProcesso Is Nothing, 0, item.codTipoProcesso), Integer)
            }
        Return objEmailEdocET
    End Function

#End Region

End Class
