''' <summary>
''' The lots' jobs past the search: a lot opened for analysis lists its tickets, a ticket is
''' included, a blocked lot keeps the observation written in its edit screen.
''' </summary>
Public Class LotesTests

    Private Shared Function AbreLotes() As Form
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu("mnuTEMAutoAnalise")))
        Dim oTela As Form = Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
        Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
        Assert.Equal("", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar")))
        oLista.SelecionarLinha(0)
        Return oTela
    End Function

    <Fact>
    Public Sub LoteAbertoListaSeusAutos()
        Dim asAutos As String() = Nothing
        Using oTela = AbreLotes()
            Dim iAntes As Integer = Hospedeiro.Chamadas().Length
            Dim oLista = Hospedeiro.Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
            Dim sDialogos = Hospedeiro.FechaDialogos(Sub() oLista.ItemMenuClick("mnuPRLObjAbrirLote"),
                                                     Function(oAnalise)
                                                         If TypeOf oAnalise Is FENROREL.FrmLoteAITAutos Then asAutos = Hospedeiro.Linhas(Hospedeiro.Controle(Of JalsaRia.prLista)(oAnalise, "dtgAutos"), "nsuAinfr", "placaVeic", "indSituacao")
                                                         Return False
                                                     End Function)
            Assert.DoesNotContain("Erro", sDialogos)
            ' Opened on the service, then closed with its screen.
            Dim asChamadas = Hospedeiro.Chamadas(iAntes)
            Assert.Contains(asChamadas, Function(s) s.Contains("Talonario.abreLoteAuto"))
            Assert.Contains(asChamadas, Function(s) s.Contains("Talonario.fechaLoteAuto"))
        End Using
        Assert.Equal({"TE0001001|IAB1D23|Lavrado"}, asAutos)
    End Sub

    <Fact>
    Public Sub AutoLavradoIncluido()
        Dim oModulo = Hospedeiro.Modulo
        Dim iAntes As Integer = Hospedeiro.Chamadas().Length
        Dim oInclusao As New FENROREL.FrmLoteAITInclusaoAuto
        Dim eResultado As FENROREL.FrmLoteAITInclusaoAuto.Result
        Dim sDialogos = Hospedeiro.FechaDialogos(Sub() eResultado = oInclusao.CarregaForm(5),
                                                 Function(oJanela)
                                                     If oJanela IsNot oInclusao Then Return False
                                                     Hospedeiro.ClicaDepois(oJanela, "btnIncluirConsistente")
                                                     Return True
                                                 End Function)
        Assert.Contains("Auto incluido com sucesso.", sDialogos)
        Assert.Equal(FENROREL.FrmLoteAITInclusaoAuto.Result.Incluir, eResultado)
        Assert.Equal(CShort(4), oInclusao.AutoED.indSituacao)
        Assert.Contains(Hospedeiro.Chamadas(iAntes), Function(s) s.Contains("Talonario.incluiAuto:"))
    End Sub

    ' The observation of a blocked lot is written in its edit screen and kept: the lot read again
    ' shows it.
    <Fact>
    Public Sub ObservacaoDoLoteGuardada()
        Dim oModulo = Hospedeiro.Modulo
        Using oEdicao As New FENROREL.FrmLoteAITAutos(1, FENROREL.FrmLoteAITAutos.TipoTela.Editar)
            oEdicao.Show()
            Hospedeiro.Controle(Of Control)(oEdicao, "txtObs").Text = "CONFERIR PLACAS"
            ' Its notice (a message box, whose text Mono draws) is the only window it opens.
            Assert.Equal("FENROREL|OK" & vbNewLine, Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oEdicao, "cmdSalvar")))
        End Using
        Using oDetalhes As New FENROREL.FrmLoteAITAutos(1, FENROREL.FrmLoteAITAutos.TipoTela.Detalhes)
            Assert.Equal("CONFERIR PLACAS", Hospedeiro.Controle(Of Control)(oDetalhes, "txtObs").Text)
        End Using
    End Sub

End Class
