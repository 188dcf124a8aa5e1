''' <summary>
''' Finalizar on an analysed lot: once confirmed, the service finalizes it, and its row, read
''' again, shows it Finalizado; Reavaliar returns it to Analisado, to be finalized again.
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
                ' Finalizar, Reavaliar and Finalizar again, each "Deseja … o lote?" answered Sim: the row,
                ' read again, is Finalizado (4), Analisado (3), Finalizado.
                Dim aSituacoes As New List(Of Short)
                For Each sItem As String In {"mnuPRLObjFinalizarLote", "mnuPRLObjReavaliarLote", "mnuPRLObjFinalizarLote"}
                    Assert.True(oLista.ItemMenu(sItem).Enabled, sItem)
                    Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick(sItem),
                                             Function(oJanela)
                                                 Dim oSim = oJanela.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                                                 If oSim Is Nothing Then Return False
                                                 oJanela.BeginInvoke(New Action(AddressOf oSim.PerformClick))
                                                 Return True
                                             End Function)
                    Dim oLote = CType(oLista.ItemED(1), FENROREL.SitTalonarioWS.loteAutoED)
                    Assert.Equal(2L, oLote.nroIntLote)
                    aSituacoes.Add(oLote.indSituacao)
                    oLista.SelecionarLinha(1)
                    Application.DoEvents()
                Next
                Assert.Equal(New Short() {4, 3, 4}, aSituacoes)
            End Using
        Finally
            SoapServices.Registros.Carrega(Hospedeiro.Arquivo("Dados.xml"))
        End Try
    End Sub

End Class
