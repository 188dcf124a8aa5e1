''' <summary>
''' The screens of 011 that no menu opens (another version of the batch analysis): the list of the
''' tickets of a device, and the wizard's selection steps.
''' </summary>
Public Class ForaDoMenuTests

    ' The drawn-up tickets of a device in a period, each with its infraction and its transit body.
    <Fact>
    Public Sub AutosLavradosDeUmEquipamento()
        Dim oModulo = Hospedeiro.Modulo
        Using oTela As New FENROREL.FrmListaAutos
            oTela.Show()
            Hospedeiro.Controle(Of FENROREL.PrLocalizaEquipto)(oTela, "prLocEquipto").Codigo = 10
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oTela, "prDthIni").Text = "01/03/2026"
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oTela, "prDthFim").Text = "31/03/2026"
            Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dtgAutos")
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal({"TE0001001|7455 - VELOCIDADE ATÉ 20% ACIMA DA MÁXIMA|121100 - DETRAN/RS"}, Hospedeiro.Linhas(oLista, "nsuAinfr", "codInfr", "codOtrMun"))
        End Using
    End Sub

    ' The tickets checked in the step of the consistent ones are to be included; the next step
    ' offers the others to be voided.
    <Fact>
    Public Sub PassosDeSelecaoDosAutos()
        Dim oAnalise As New FENROREL.AnaliseAutoVO
        oAnalise.AutoPesqED.lista = {New FENROREL.SitTalonarioWS.autoED With {.nroIntAuto = 1, .nsuAinfr = "TE0001001"},
                                     New FENROREL.SitTalonarioWS.autoED With {.nroIntAuto = 2, .nsuAinfr = "TE0001002"}}
        Using oConsistentes As New FENROREL.UCPassoSelecao(FENROREL.UCPassoSelecao.TipoSelecao.Consitente),
              oInconsistentes As New FENROREL.UCPassoSelecao(FENROREL.UCPassoSelecao.TipoSelecao.Inconsistente)
            Dim oPasso As PRInfraStr.Controls.Wizards.IprWizard = oConsistentes
            oConsistentes.AnaliseAuto = oAnalise
            oPasso.Iniciar()
            Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oConsistentes, "prDtgSelecao")
            oLista.ItemChecked("selecionar", 1) = True
            Assert.True(oPasso.Validar() AndAlso oPasso.Salvar())
            Assert.Equal({"TE0001002"}, oAnalise.AutosInclusao.Select(Function(a) a.nsuAinfr))
            oInconsistentes.AnaliseAuto = oAnalise
            CType(oInconsistentes, PRInfraStr.Controls.Wizards.IprWizard).Iniciar()
            Assert.Equal({"TE0001001"}, Hospedeiro.Linhas(Hospedeiro.Controle(Of JalsaRia.prLista)(oInconsistentes, "prDtgSelecao"), "Coluna0"))
        End Using
    End Sub

    ' The wizard's filter step: the search kept is of the issuing body and the period picked.
    <Fact>
    Public Sub PassoDeFiltroGuardaOOrgaoEOPeriodoEscolhidos()
        Dim oModulo = Hospedeiro.Modulo
        Using oFiltro As New FENROREL.UCPassoFiltro
            Dim oPasso As PRInfraStr.Controls.Wizards.IprWizard = oFiltro
            oPasso.Carregar()
            Hospedeiro.Controle(Of PRInfraStr.Controls.Infracoes.SitLocalizaOrgao)(oFiltro, "prLocOAT").CodOrgao = 121100
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oFiltro, "prDthInicio").Text = "01/03/2026"
            Hospedeiro.Controle(Of JalsaRia.prDataHora)(oFiltro, "prDthFim").Text = "31/03/2026"
            Assert.True(oPasso.Validar() AndAlso oPasso.Salvar())
            Dim oPesquisa = oFiltro.AnaliseAuto.AutoPesqED
            Assert.Equal("121100|01/03/2026|31/03/2026|True|True", String.Join("|", oPesquisa.codOat, oPesquisa.dtInfrIni.ToString("dd/MM/yyyy"), oPesquisa.dtInfrFim.ToString("dd/MM/yyyy"), oPesquisa.dtInfrIniSpecified, oPesquisa.dtInfrFimSpecified))
        End Using
    End Sub

End Class
