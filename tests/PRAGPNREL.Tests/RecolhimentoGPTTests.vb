''' <summary>
''' Relatórios GPT, Recolhimento de CNH: the month's seizures are listed, and its Requerimentos
''' button opens the requests of the month chosen.
''' </summary>
Public Class RecolhimentoGPTTests

    <Fact>
    Public Sub RequerimentosDoRecolhimento()
        Dim oHost As Object = Hospedeiro.AutoModulos
        ' Open windows are listed before the click, so Except(...).Single() finds the one window
        ' the menu opens. It fails if none or several opened.
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu("mnuRelatoriosGPT")))
        Using oTela = Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
            Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dgInstauracoesGPT")
            Hospedeiro.Controle(Of JalsaRia.prCombo)(oTela, "prTipoInstauracao").SelectedIndex = 0
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oTela, "prDtInicial").Text = "01/01/2026"
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oTela, "prDtFinal").Text = "31/12/2026"
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            ' The first row listed for this period must be the month 04/2026 of the service's
            ' data.
            Assert.Equal("04/2026", CType(oLista.ItemED(0), ZALVORO.GpnQuantitativoGPTWS.quantitativoGPTPesqED).mesAno)
            Assert.True(oLista.ItemMenu("btnRequerimentos").Enabled)

            ' The snapshot is taken again, so that only the requests window counts as new.
            oAntes = Application.OpenForms.Cast(Of Form).ToList()
            Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick("btnRequerimentos")))
            Using oRequerimentos = Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
                Dim oItens = Hospedeiro.Controle(Of JalsaRia.prLista)(oRequerimentos, "dgListaRequerimentos").ItemED
                ' The requests of the chosen month must be exactly these two numbers, in this
                ' order.
                Assert.Equal({202600000101L, 202600000102L}, oItens.Cast(Of ZALVORO.GpnQuantitativoGPTWS.quantitativoRecGPTED).Select(Function(o) o.nroReq).ToArray())
            End Using
        End Using
    End Sub

End Class
