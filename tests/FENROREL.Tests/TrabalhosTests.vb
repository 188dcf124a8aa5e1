''' <summary>
''' One test per job of the TEM module: its screen, opened through the module host, works through
''' the SIT/SCA services (the SOAP stand-in, with Dados.xml); then the rules the jobs rest on.
''' </summary>
Public Class TrabalhosTests

    ''' <summary>
    ''' Opens screens the same way as the other openers, except that the collected dialog text
    ''' becomes the assert message, so a failure shows which dialog appeared. Single still demands
    ''' exactly one new form.
    ''' </summary>
    Private Shared Function AbreTela(ByVal sMenu As String) As Form
        Dim oHost As Object = Hospedeiro.AutoModulos
        Dim oAntes = Application.OpenForms.Cast(Of Form).ToList()
        Dim sDialogos As String = Hospedeiro.FechaDialogos(Sub() oHost.ClickMenu(sMenu))
        Assert.True(sDialogos = "", sDialogos)
        Return Application.OpenForms.Cast(Of Form).Except(oAntes).Single()
    End Function

    Private Shared Function Controle(Of T As Control)(ByVal oTela As Control, ByVal sNome As String) As T
        ' Searches the whole control tree, nested containers included, and takes the first match
        ' of type T. First throws when nothing matches, which fails the test.
        Return oTela.Controls.Find(sNome, True).OfType(Of T).First()
    End Function

    Private Shared Function Localiza(ByVal oLista As JalsaRia.prLista) As String
        ' Clicks the list's search button and returns the texts of the dialogs the search raised,
        ' or an empty string when there were none.
        Return Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oLista, "btnLocalizar"))
    End Function

    <Fact>
    Public Sub TiposDeTalao()
        Using oTela = AbreTela("mnuTEMTiposTalao")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgTipoTalao")
            ' No search is clicked, so the list is filled by opening the screen; row 0 is the
            ' first stored type.
            Assert.Equal("TALAO ELETRONICO", CType(oLista.ItemED(0), FENROREL.SitTipoTalaoWS.tipoTalaoED).descricao)
        End Using
    End Sub

    <Fact>
    Public Sub TiposDeHistorico()
        Using oTela = AbreTela("mnuTEMTiposHistorico")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgTipoHist")
            Assert.Equal(2, oLista.ContaItens)
            Assert.Equal("AUTO REAVALIADO", CType(oLista.ItemED(1), FENROREL.SitTemTipoHistoricoWS.sitTemTipoHistoricoED).descricao)
        End Using
    End Sub

    <Fact>
    Public Sub Equipamentos()
        Using oTela = AbreTela("mnuTEMEquipamentos")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgEquiptos")
            Dim sDialogos = Localiza(oLista)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Assert.Equal("356938035643809", CType(oLista.ItemED(0), PRInfraStr.Servidor.Webservices.ScaEquiptoWS.equiptoED).imei)
        End Using
    End Sub

    <Fact>
    Public Sub Taloes()
        Using oTela = AbreTela("mnuTEMTaloes")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
            ' Criterion 2 is the series range; 1001 to 1050 yields exactly one book, number 100.
            Controle(Of JalsaRia.prCombo)(oTela, "prCriterio").Value = 2
            Controle(Of JalsaRia.prTextBox)(oTela, "prSerieIni").Text = "1001"
            Controle(Of JalsaRia.prTextBox)(oTela, "prSerieFim").Text = "1050"
            Dim sDialogos = Localiza(oLista)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens)
            Assert.Equal(100, CType(oLista.ItemED(0), FENROREL.SitTalonarioWS.talaoED).nroIntTalao)
        End Using
    End Sub

    <Fact>
    Public Sub AnaliseDeLotes()
        Using oTela = AbreTela("mnuTEMAutoAnalise")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
            Dim sDialogos = Localiza(oLista)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(2, oLista.ContaItens)
            ' The state of each batch goes with its row: blocked first, then the situation.
            Assert.Equal("bloqueado", oLista.get_ListItemTag(0, 0))
            Assert.Equal("finalizado", oLista.get_ListItemTag(1, 0))
        End Using
    End Sub

    <Fact>
    Public Sub RelatorioDeConflitos()
        Dim sArquivo As String = ZALVORO.CGpnGen.PastaTemp() & "RelatorioConflitsAuto.pdf"
        ' The report's path is fixed, so the old file is deleted first; otherwise the existence
        ' check below could pass on a file left by an earlier run.
        If IO.File.Exists(sArquivo) Then IO.File.Delete(sArquivo)
        Using oTela = AbreTela("mnuTEMRelConflitoSessao")
            Controle(Of JalsaRia.prDataHora)(oTela, "prDtInicio").Text = "01/01/2026"
            Controle(Of JalsaRia.prDataHora)(oTela, "prDtFim").Text = "12/12/2026"
            ' The report is opened by the desktop's program for PDFs, which a test machine may lack.
            Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oTela, "btnOK"))
            Assert.True(IO.File.Exists(sArquivo))
            ' The first eight bytes, read as ASCII, must be the PDF header with its version.
            Assert.Equal("%PDF-1.4", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(sArquivo), 0, 8))
        End Using
    End Sub

    ' A search of ticket books needs the client: without it the user is told and nothing is asked
    ' of the service.
    <Fact>
    Public Sub TaloesExigemOCliente()
        Using oTela = AbreTela("mnuTEMTaloes")
            Dim oLista = Controle(Of JalsaRia.prLista)(oTela, "dtgLista")
            ' The client box is emptied so that the search is tried without a client.
            Controle(Of JalsaRia.prTextBox)(oTela, "txtCliente").Text = ""
            Dim sDialogos = Localiza(oLista)
            Assert.Contains("Cliente deve ser informado.", sDialogos)
            Assert.Equal(0, oLista.ContaItens)
        End Using
    End Sub

    ' A ticket is voided only with a reason from the table of reasons and a remark; then the
    ' service records the void.
    <Fact>
    Public Sub AnulacaoDeAutoExigeMotivoEObservacao()
        Dim oModulo = Hospedeiro.Modulo
        ' The Specified flag is set along with the number, because the XML serializer sends an
        ' optional value type only when its Specified field is True.
        Dim oAuto As New FENROREL.SitTalonarioWS.autoED With {.nroIntAuto = 5, .nroIntAutoSpecified = True}
        Using oTela As New FENROREL.FrmInclusaoAutoAnulado(FENROREL.FrmInclusaoAutoAnulado.TipoTela.Individual, oAuto)
            oTela.Show()
            Dim cboMotivo = Controle(Of JalsaRia.prCombo)(oTela, "cboMotivo")
            ' Two reasons are listed; index 1 below picks the second, whose code, 2, ends up in
            ' codMotivoAnu.
            Assert.Equal(2, cboMotivo.ListCount)
            ' OK is clicked three times. The first click, with neither field filled, reports the
            ' reason; the second, with the reason chosen, reports the remark; the third, with both
            ' filled, raises no dialog.
            Assert.Contains("Motivo deve ser informado.", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oTela, "btnOK")))
            cboMotivo.SelectedIndex = 1
            Assert.Contains("Observação deve ser informada.", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oTela, "btnOK")))
            Controle(Of ZALVORO.prTextoOBS)(oTela, "txtObs").Text = "PLACA ENCOBERTA"
            Assert.Equal("", Hospedeiro.FechaDialogos(Sub() Hospedeiro.Clica(oTela, "btnOK")))
            ' A successful OK hides the screen; Using still disposes it.
            Assert.False(oTela.Visible)
            Assert.Equal(CShort(2), oTela.AutoPesqED.codMotivoAnu)
        End Using
    End Sub

End Class
