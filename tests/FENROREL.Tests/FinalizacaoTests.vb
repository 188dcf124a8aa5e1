''' <summary>
''' Finalizar on an analysed lot: once confirmed, the service finalizes it, and its row, read
''' again, shows it Finalizado.
''' </summary>
Public Class FinalizacaoTests

    <Fact>
    Public Sub LoteAnalisadoFinalizado()
        ' The tests' records with lot 2 analysed (situation 3), restored afterwards.
        Hospedeiro.Servidor()
        Dim oDados = System.Xml.Linq.XElement.Load(Hospedeiro.Arquivo("Dados.xml"))
        oDados.Descendants("loteAutoED").Single(Function(l) CStr(l.Element("nroIntLote")) = "2").Element("indSituacao").Value = "3"
        Dim sAnalisado As String = IO.Path.Combine(IO.Path.GetTempPath(), "FENROREL.Tests.Finalizacao.xml")
        oDados.Save(sAnalisado)
        SoapServices.Registros.Carrega(sAnalisado)
        Try
            Dim oHost As Object = Hospedeiro.AutoModulos
            Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
            Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu("mnuTEMAutoAnalise")))
            Using oTela As Form = Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
                Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
                Assert.Equal("", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar")))
                oLista.SelecionarLinha(1)
                Application.DoEvents()
                Assert.True(oLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled)
                ' "Deseja finalizar o lote?" answered Sim.
                Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick("mnuPRLObjFinalizarLote"),
                                                         Function(oJanela)
                                                             Dim oSim = oJanela.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                                                             If oSim Is Nothing Then Return False
                                                             oJanela.BeginInvoke(New Action(AddressOf oSim.PerformClick))
                                                             Return True
                                                         End Function)
                Dim oLote = CType(oLista.ItemED(1), FENROREL.SitTalonarioWS.loteAutoED)
                Assert.Equal(2L, oLote.nroIntLote)
                Assert.Equal(CShort(4), oLote.indSituacao)
            End Using
        Finally
            SoapServices.Registros.Carrega(Hospedeiro.Arquivo("Dados.xml"))
        End Try
    End Sub

End Class
