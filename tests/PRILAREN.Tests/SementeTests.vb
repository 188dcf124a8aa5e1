Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' Jobs that rest on the stand-in's own seed (stubs/SoapServices/Dados.xml, beside the stand-in):
''' a CNH seizure cancelled, a manual cassation with its default penalty, the Editar of case 1003,
''' the Detalhes of an address just added, a Termo de Ciência cancelled.
''' </summary>
Public Class SementeTests

    Private Shared Function Semente() As String
        Return Programa.Arquivo("Dados.xml")
    End Function

    ' TELTALIX > Cancela Recolhimento CNH: JOSE DA SILVA's seizure (seq 1) is cancelled, an
    ' unknown seq is refused.
    <Fact>
    Public Sub CancelaRecolhimentoCnh()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuCancelaRecolhimentoCNH", "frmCancelaRecohimentoCnh", sDialogos)
            For Each sSeq As String In {"1", "9"}
                Programa.Controle(Of prTextBox)(oTela, "prSeqRecolhe").Text = sSeq
                Programa.Controle(Of prTextBox)(oTela, "prMotivo").Text = "CNH devolvida"
                Programa.Clica(oTela, "btnAdicionar")
            Next
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of Control)(oTela, "PrOk"), "btnOK"))
            Dim sResultado As String = Programa.Controle(Of TextBox)(oTela, "txtResultado").Text
            Assert.Contains("SEQ-RECOLH 1 - OK", sResultado)
            Assert.Contains("SEQ-RECOLH 9 - ERRO", sResultado)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Processo Penalidade > Novo of type 23: the Pena Judicial tab takes the type's default penalty
    ' and OK records the case.
    <Fact>
    Public Sub NovaCassacaoManual()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            Dim sAno As String = ""
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmPesquisaCondutor"
                            Programa.LocalizaCondutor(j, "Cnh", "1234567890")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case "frmPainelProcesso"
                            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(j)
                            oTipo.SelectedIndex = oTipo.IndexOfText("CASSACAO DO DIREITO DE DIRIGIR - MANUAL")
                            sAno = Programa.Controle(Of prTextBox)(j, "prQtdAno").Text
                            For Each sCombo As String In {"prTipoDocumento", "prVaraJudicial"}
                                Programa.Controle(Of prCombo)(j, sCombo).SelectedIndex = 1
                            Next
                            Programa.Controle(Of prTextBox)(j, "txtNumeroDocumento").Text = "MAND-2026/77"
                            Programa.Controle(Of prTextBox)(j, "txtDataDocumento").Text = "12/03/2026"
                            Programa.Controle(Of prTextBox)(j, "txtNumeroProcesso").Text = "0012345-67.2026"
                            Programa.Controle(Of prTextBox)(j, "txtNumeroProtocolo").Text = "20261234567"
                            Programa.ClicaDepois(j, "btnOK")
                        Case Else
                            Return False
                    End Select
                    Return True
                End Function)
            Assert.Equal("2", sAno)
            Assert.True(sDialogos.Contains("Processo Penalidade incluído com sucesso."), sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Editar of case 1003: an exam added is what re-opening it shows.
    <Fact>
    Public Sub EditarMostraOsExamesNovos()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            oLista.AddElemento(New pesquisaProcessoED With {.codProcessoPenalidade = 1003, .codProcessoPenalidadeSpecified = True, .codigoProcessoFormatado = "1003/2026",
                                                            .codIndiv = 5001, .codIndivSpecified = True, .codTipoProcessoPenalidade = 13, .codTipoProcessoPenalidadeSpecified = True}, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim bTeorico As Boolean
            For Each bAltera As Boolean In {True, False}
                sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"),
                    Function(j)
                        If j.GetType.Name <> "frmPainelProcesso" Then Return False
                        bTeorico = Programa.Controle(Of CheckBox)(j, "chkExTeorico").Checked
                        If Not bAltera Then Return False
                        Programa.Controle(Of CheckBox)(j, "chkExTeorico").Checked = True
                        Programa.Controle(Of prCombo)(j, "PrPagtoTeorico").SelectedIndex = Programa.Controle(Of prCombo)(j, "PrPagtoTeorico").IndexOfText("Isento")
                        Programa.ClicaDepois(j, "btnOK")
                        Return True
                    End Function)
            Next
            Assert.True(sDialogos.Contains("Processo Penalidade alterado com sucesso."), sDialogos)
            Assert.True(bTeorico, sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Tabelas > Endereço Alternativo: Detalhes of the row of an address just added (the driver's
    ' name copied in, which the record stored lacks) shows the address.
    <Fact>
    Public Sub DetalhesDoEnderecoIncluido()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Dados.Com("Endereco",
                <servico nome="GpnEnderecoAlternativo">
                    <enderecoAlternativoED><cep>13010050</cep><codIndiv>5002</codIndiv><endereco>RUA DAS FLORES, 200</endereco><indAtivo>S</indAtivo><municipio>CAMPINAS</municipio><nroIntEnderecoAlternativo>2</nroIntEnderecoAlternativo><uf>SP</uf></enderecoAlternativoED>
                </servico>))
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuEnderecoAlternativo", "frmListaEnderecoAlternativo", sDialogos))
            oLista.AddElemento(New GpnEnderecoAlternativoWS.enderecoAlternativoED With {.cep = 13010050, .cepSpecified = True, .codIndiv = 5002, .codIndivSpecified = True,
                                                                                       .endereco = "RUA DAS FLORES, 200", .indAtivo = "S", .municipio = "CAMPINAS", .uf = "SP", .nome = "MARIA SOUZA",
                                                                                       .nroIntEnderecoAlternativo = 2, .nroIntEnderecoAlternativoSpecified = True}, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim sEndereco As String = ""
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"),
                Function(j)
                    If j.GetType.Name <> "frmEnderecoAlternativo" Then Return False
                    sEndereco = Programa.Controle(Of prTextBox)(j, "prEndereco").Text
                    Return False
                End Function)
            Assert.True(sEndereco = "RUA DAS FLORES, 200", sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Termo de Ciência > Cancelamento of case 1002: its step stays, marked cancelled.
    <Fact>
    Public Sub CancelamentoDoTermoDeCiencia()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim iLog As Integer = Programa.Chamadas().Length
            Dim oProcesso As pesquisaProcessoED = Dados.Processo()
            oProcesso.codProcessoPenalidade = 1002
            sDialogos &= Programa.FechaDialogos(Sub() Call New PRILAREN.frmObsTermoCiencia().CarregarForm(oProcesso, "C", ZALVORO.Enums.enEmissao.CANCELAR),
                Function(j)
                    If j.GetType.Name <> "frmObsTermoCiencia" Then Return False
                    Programa.Controle(Of PRILAREN.ucLiberacaoCumprimento)(j, "ucCumprimento").Motivo = "Termo assinado por engano"
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("cancelaTermoCiencia: marked andamentoProcessoED{") AndAlso l.Contains("indCan=S"))
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
