''' <summary>
''' Condutor > Condutor, Processo tab: the driver is found by the code of his case.
''' </summary>
Public Class CondutorPorProcessoTests

    ' The code typed is sent as the case's (COD_PROCESSO_PENALIDADE) and the driver found is shown
    ' in place of the list.
    <Fact>
    Public Sub CondutorEncontradoPeloProcesso()
        Programa.Servidor()
        SoapServices.Registros.Carrega(Dados.Com("CondutorPorProcesso",
            <servico nome="GpnCondutor">
                <condutorGpnED><codIndiv>5001</codIndiv><codProcessoPenalidade>1001</codProcessoPenalidade><cpf>11122233344</cpf>
                    <nome>JOSE DA SILVA</nome><registro>1234567890</registro><ufDominio>RS</ufDominio></condutorGpnED>
            </servico>))

        Dim oTela As Form = Programa.ClicaMenu("mnuCondutor")
        Try
            Programa.Controle(Of prCombo)(oTela, "cmbCodProcPen").Text = "1001"
            Dim iLog As Integer = Programa.Chamadas().Length
            Dim sDialogos As String = Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of prLista)(oTela, "PrLista1"), "btnLocalizar"))
            Assert.DoesNotContain("não encontrado", sDialogos)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnCondutor.") AndAlso l.Contains("tipoConsulta=COD_PROCESSO_PENALIDADE") AndAlso l.Contains("codProcessoPenalidade=1001"))
            Assert.Equal(5001L, CType(oTela, Object).CondutorSelecionado().codIndiv)
            Assert.Equal("JOSE DA SILVA", Programa.Controle(Of Control)(oTela, "prNome").Text)
        Finally
            oTela.Close()
        End Try
    End Sub

End Class
