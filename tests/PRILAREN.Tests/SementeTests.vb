Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' Jobs that rest on the stand-in's own seed (stubs/SoapServices/Dados.xml, beside the stand-in):
''' a CNH seizure cancelled, a manual cassation with its default penalty, the exams of a manual case
''' re-opened, the Detalhes of an address just added, a Termo de Ciência cancelled, the table of
''' penalties.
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

    ' The exams of the panel of a manual case (checkbox and payment), for ExamesAoReabrir.
    Private Shared ReadOnly Exames As String(,) = {{"chkExMedico", "PrPagtoMedico"}, {"chkExPsico", "PrPagtoPsicologico"}, {"chkExTeorico", "PrPagtoTeorico"}}

    ' The exams ticked in the panel; with asExames given, ticks those alone (Isento).
    Private Shared Function Marcados(ByVal oPainel As Form, Optional ByVal asExames As String() = Nothing) As String
        Dim sMarcados As String = ""
        For i As Integer = 0 To Exames.GetLength(0) - 1
            Dim oExame As CheckBox = Programa.Controle(Of CheckBox)(oPainel, Exames(i, 0))
            If oExame.Checked Then sMarcados &= " " & oExame.Name
            If asExames Is Nothing Then Continue For
            oExame.Checked = asExames.Contains(oExame.Name)
            Dim oPagamento As prCombo = Programa.Controle(Of prCombo)(oPainel, Exames(i, 1))
            If oExame.Checked Then oPagamento.SelectedIndex = oPagamento.IndexOfText("Isento")
        Next
        Return sMarcados.Trim()
    End Function

    ' Novo of a case of type 13 with the psychological exam alone (the seed's penalty 4, of case
    ' 1003, holds it with the medical one), then two Editar in a row: each re-opens with exactly
    ' the exams chosen.
    <Fact>
    Public Sub ExamesAoReabrir()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmPesquisaCondutor"
                            Programa.LocalizaCondutor(j, "Cnh", "1234567890")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case "frmPainelProcesso"
                            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(j)
                            oTipo.SelectedIndex = oTipo.IndexOfText("MEDIDA ADMINISTRATIVA - EXAMES")
                            Dim oPena As prCombo = Programa.Controle(Of prCombo)(j, "prTipoPena")
                            oPena.SelectedIndex = oPena.IndexOfText("Exames")
                            Marcados(j, {"chkExPsico"})
                            Programa.ClicaDepois(j, "btnOK")
                        Case Else
                            Return False
                    End Select
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Processo Penalidade incluído com sucesso."), sDialogos)
            ' The new case, as the event of its inclusion kept it.
            Dim sCodigo As String = Programa.Chamadas(iLog).Select(Function(l) System.Text.RegularExpressions.Regex.Match(l, "kept its processoPenalidadeManualED as processoPenalidadeManualED\{\s*codProcessoPenalidade=(\d+)").Groups(1).Value).Last(Function(c) c <> "")
            oLista.LimpaLista()
            oLista.AddElemento(New pesquisaProcessoED With {.codProcessoPenalidade = CLng(sCodigo), .codProcessoPenalidadeSpecified = True, .codigoProcessoFormatado = sCodigo & "/2026",
                                                            .codIndiv = 5001, .codIndivSpecified = True, .codTipoProcessoPenalidade = 13, .codTipoProcessoPenalidadeSpecified = True}, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim asAbertos As New List(Of String)
            For Each asExames As String() In {New String() {"chkExPsico", "chkExTeorico"}, New String() {"chkExTeorico"}, Nothing}
                sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"),
                    Function(j)
                        If j.GetType.Name <> "frmPainelProcesso" Then Return False
                        asAbertos.Add(Marcados(j, asExames))
                        If asExames Is Nothing Then Return False
                        Programa.ClicaDepois(j, "btnOK")
                        Return True
                    End Function)
            Next
            Assert.Equal({"chkExPsico", "chkExPsico chkExTeorico", "chkExTeorico"}, asAbertos)
            Assert.True(sDialogos.Contains("Processo Penalidade alterado com sucesso."), sDialogos)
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

    ' Tabelas > Pena CNH: every penalty of the seed is listed (with its last change and operator);
    ' Detalhes of case 1003's shows its exams, and Novo adds one to the list.
    <Fact>
    Public Sub PenasCnh()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuTabPenaCNH", "frmListaPena", sDialogos))
            Assert.Equal({"1", "2", "3", "4"}, Programa.Linhas(oLista, "nroIntPenaCnh"))
            oLista.SelecionarLinha(3)
            Application.DoEvents()
            ' Detalhes opens the penalty beside the list, no dialog.
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Dim sExames As String
            Using oDetalhes As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType.Name = "frmPenaCNH")
                sExames = Marcados(oDetalhes)
            End Using
            Assert.Equal("chkExMedico chkExPsico", sExames)
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    If j.GetType.Name <> "frmPenaCNH" Then Return False
                    Dim oPena As prCombo = Programa.Controle(Of prCombo)(j, "prTipoPena")
                    oPena.SelectedIndex = oPena.IndexOfText("Exames")
                    Marcados(j, {"chkExTeorico"})
                    Programa.ClicaDepois(Programa.Controle(Of Control)(j, "prOk"), "btnOK")
                    Return True
                End Function)
            Assert.Contains("Novo Registro Pena CNH cadastrado.", sDialogos)
            Assert.Equal(5, oLista.ContaItens())
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
