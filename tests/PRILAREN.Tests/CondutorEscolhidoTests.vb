''' <summary>
''' TELTALIX > Manutenção > Cumprimento Condutor: the driver search chooses the driver found only
''' when it is closed by OK.
''' </summary>
Public Class CondutorEscolhidoTests

    ' Closed by its window's X after a driver was found, the search chooses none and his list does
    ' not open; closed by OK, his list opens.
    <Fact>
    Public Sub SoOKEscolheOCondutor()
        Programa.CarregaCondutor()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            For Each bOK As Boolean In {False, True}
                sDialogos = Programa.FechaDialogos(
                    Sub() CType(oMDI.AutoModulos, Object).ClickMenu("mnuManutCumprimentoCondutor"),
                    Function(oJanela As Form)
                        If oJanela.GetType.Name <> "frmPesquisaCondutor" Then Return False
                        Programa.Controle(Of prCombo)(oJanela, "cmbCodProcPen").Text = "1001"
                        Dim oCondutores As prLista = Programa.Controle(Of prLista)(oJanela, "PrLista1")
                        Programa.Clica(oCondutores, "btnLocalizar")
                        If bOK Then Programa.ClicaDepois(oCondutores, "btnFechar") Else oJanela.BeginInvoke(New Action(AddressOf oJanela.Close))
                        Return True
                    End Function)
                Assert.Equal(bOK, oMDI.MdiChildren.Any(Function(f) f.GetType.Name = "frmListaCumprimentoPena"))
            Next
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' In the case search, "..." closed by its window's X after a driver was found leaves Condutor
    ' empty; closed by OK, it holds his name.
    <Fact>
    Public Sub SoOKPreencheOCondutorDaPesquisa()
        Programa.CarregaCondutor()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            For Each bOK As Boolean In {False, True}
                sDialogos &= Programa.FechaDialogos(
                    Sub() Programa.Clica(oTela, "btnPesqCondutor"),
                    Function(oJanela As Form)
                        If oJanela.GetType.Name <> "frmPesquisaCondutor" Then Return False
                        Programa.LocalizaCondutor(oJanela, "Cpf", "11122233344")
                        If bOK Then Programa.ClicaDepois(Programa.Controle(Of prLista)(oJanela, "PrLista1"), "btnFechar") Else oJanela.BeginInvoke(New Action(AddressOf oJanela.Close))
                        Return True
                    End Function)
                Assert.Equal(If(bOK, "JOSE DA SILVA", ""), Programa.Controle(Of Control)(oTela, "txtCodutor").Text)
            Next
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
