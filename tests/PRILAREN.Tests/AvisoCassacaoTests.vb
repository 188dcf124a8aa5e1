''' <summary>
''' The driver search warns of a cassation case only for a driver with an open case of a cassation
''' type: not for one whose cases are of other types or cancelled.
''' </summary>
Public Class AvisoCassacaoTests

    ' Searches the driver of the CPF typed in the search window oPesquisa; the warning shown.
    Private Shared Function Aviso(ByVal oPesquisa As Form, ByVal sCpf As String) As String
        Programa.LocalizaCondutor(oPesquisa, "Cpf", sCpf)
        Return Programa.Controle(Of Label)(oPesquisa, "lblAviso").Text
    End Function

    <Fact>
    Public Sub AvisoSoDeProcessoDeCassacaoAberto()
        Programa.Servidor()
        ' JOSE DA SILVA: a suspension case and a cancelled (5) cassation case; MARIA SOUZA: an open
        ' cassation case.
        SoapServices.Registros.Carrega(Dados.Com("AvisoCassacao",
            <servico nome="GpnCondutor">
                <condutorGpnED><codIndiv>5001</codIndiv><cpf>11122233344</cpf><nome>JOSE DA SILVA</nome></condutorGpnED>
                <condutorGpnED><codIndiv>5002</codIndiv><cpf>55566677788</cpf><nome>MARIA SOUZA</nome></condutorGpnED>
            </servico>,
            <servico nome="GpnProcessoPenalidade">
                <processoPenalidadeED><codGddSituacPenl>1</codGddSituacPenl><codIndivKgid251>5001</codIndivKgid251><codProcessoPenalidade>2001</codProcessoPenalidade>
                    <tipoProcessoPenalidadeED><codTpProcPenl>1</codTpProcPenl><descricao>SUSPENSAO</descricao></tipoProcessoPenalidadeED></processoPenalidadeED>
                <processoPenalidadeED><codGddSituacPenl>5</codGddSituacPenl><codIndivKgid251>5001</codIndivKgid251><codProcessoPenalidade>2002</codProcessoPenalidade>
                    <tipoProcessoPenalidadeED><codTpProcPenl>2</codTpProcPenl><descricao>CASSACAO</descricao><indCassacao>S</indCassacao></tipoProcessoPenalidadeED></processoPenalidadeED>
                <processoPenalidadeED><codGddSituacPenl>1</codGddSituacPenl><codIndivKgid251>5002</codIndivKgid251><codProcessoPenalidade>2003</codProcessoPenalidade>
                    <tipoProcessoPenalidadeED><codTpProcPenl>2</codTpProcPenl><descricao>CASSACAO</descricao><indCassacao>S</indCassacao></tipoProcessoPenalidadeED></processoPenalidadeED>
            </servico>))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuCondutor", "frmPesquisaCondutor", sDialogos)
            Dim sAvisos As String = ""
            sDialogos &= Programa.FechaDialogos(Sub() sAvisos = Aviso(oPesquisa, "11122233344") & "|" & Aviso(oPesquisa, "55566677788"))
            Assert.Equal("|Importante: Condutor possui processo de cassação instaurado.", sAvisos)
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
