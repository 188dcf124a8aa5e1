''' <summary>
''' Detalhes of a debt in Totais por Devedor: the module opens the details of its kind, with the
''' debtor's document in its own mask.
''' </summary>
Public Class DetalhesTests

    ' Searches the document (1 CPF, 2 CNPJ) as the user does, selects the debt of the kind and
    ' clicks Detalhes; oNaJanela reads the details window the module opens.
    Private Shared Sub Detalhes(ByVal iDocumento As Integer, ByVal sNumero As String, ByVal iTpDebito As Integer, ByVal oNaJanela As Action(Of Form))
        Dim oJanela As Form = Programa.ClicaMenu("mnuGfiDvdConsulta")
        Programa.Controle(Of prCombo)(oJanela, "prDocumento").Value = iDocumento
        Programa.Controle(Of prCombo)(oJanela, "cboDoc").Text = sNumero
        Dim oLista = Programa.Controle(Of prLista)(oJanela, "PrLista1")
        Assert.Equal("", Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar")))
        Programa.Controle(Of DataGridView)(oLista, "dgvLista").Rows.Cast(Of DataGridViewRow).First(Function(r) r.Tag IsNot Nothing AndAlso r.Tag.tpDebito = iTpDebito).Selected = True
        Dim bAberta As Boolean
        Dim sDialogos As String = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"),
                                                         Function(oDetalhes As Form)
                                                             If Not oDetalhes.Name.StartsWith("frmListaDivida") Then Return False
                                                             oNaJanela(oDetalhes)
                                                             bAberta = True
                                                             Return False
                                                         End Function)
        Assert.True(bAberta, sDialogos)
        oJanela.Close()
    End Sub

    ' The fines of a CPF debtor show the CPF in the CPF mask.
    <Fact>
    Public Sub AsMultasDeUmCpfMostramOCpf()
        Dim sDocumento As String = Nothing, iMultas As Integer
        Detalhes(1, "11122233344", 4, Sub(o)
                                          sDocumento = Programa.Controle(Of prCPFCNPJ)(o, "prCpfCnpj").TextMask
                                          iMultas = Programa.Controle(Of prLista)(o, "PrLista1").ContaItens
                                      End Sub)
        Assert.Equal("111.222.333-44", sDocumento)
        Assert.Equal(3, iMultas)
    End Sub

    ' A company's auction debt: its vehicles, and the CNPJ in the CNPJ mask.
    <Fact>
    Public Sub OLeilaoDeUmCnpjMostraOsVeiculos()
        Dim sDocumento As String = Nothing, aVeiculos As String() = Nothing
        Detalhes(2, "12345678000190", 6, Sub(o)
                                             sDocumento = Programa.Controle(Of prCPFCNPJ)(o, "prCpfCnpj").TextMask
                                             aVeiculos = Programa.Linhas(Programa.Controle(Of prLista)(o, "PrLista1"), "placa", "numeroLeilao")
                                         End Sub)
        Assert.Equal("12.345.678/0001-90", sDocumento)
        Assert.Equal({"DEF5678|12"}, aVeiculos)
    End Sub

End Class
