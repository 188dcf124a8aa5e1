Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' Jobs that rest on the stand-in's own seed (stubs/SoapServices/Dados.xml, beside the stand-in):
''' a CNH seizure cancelled, the driver of a seizure identified, a manual cassation with its default
''' penalty, the exams and body of a manual case re-opened, the Detalhes of an address just added, a
''' Termo de Ciência cancelled, the table of penalties.
''' </summary>
Public Class SementeTests

    ''' <summary>
    ''' Path of the seed file Dados.xml; tests that load it restore Dados.Arquivo() in their Finally
    ''' block, since the records are shared by every test.
    ''' </summary>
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
            ' Seq 1 exists in the seed and seq 9 does not; both are added to the batch before a
            ' single OK, so the result lists one line for each.
            For Each sSeq As String In {"1", "9"}
                Programa.Controle(Of prTextBox)(oTela, "prSeqRecolhe").Text = sSeq
                Programa.Controle(Of prTextBox)(oTela, "prMotivo").Text = "CNH devolvida"
                Programa.Clica(oTela, "btnAdicionar")
            Next
            ' The OK button sits inside the PrOk control, so Clica is aimed at that container, not
            ' at the screen.
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of Control)(oTela, "PrOk"), "btnOK"))
            Dim sResultado As String = Programa.Controle(Of TextBox)(oTela, "txtResultado").Text
            Assert.Contains("SEQ-RECOLH 1 - OK", sResultado)
            Assert.Contains("SEQ-RECOLH 9 - ERRO", sResultado)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' TELTALIX > Teste Recolhimento of JOSE DA SILVA's request: Identificar Condutor with MARIA
    ' SOUZA shows her CNH (the seed's, by consultaDadosCNH) and lists her case.
    <Fact>
    Public Sub IdentificaCondutorDoRecolhimento()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuTesteRecolhimento", "FrmTesteRecolhimento", sDialogos)
            ' Request number held by the seed, whose recolhimento the screen opens.
            Programa.Controle(Of prTextBox)(oTela, "prReq").Text = "202600000044"
            ' Filled inside the handler while the window is still open and checked only after
            ' FechaDialogos returns.
            Dim sCondutor As String = "", asProcessos As String() = Nothing
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oTela, "btnRecolhimento"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmRecolhimentoCNH"
                            ' Once the window runs: the driver search opens inside the click.
                            j.BeginInvoke(New Action(
                                Sub()
                                    Dim oAbas As TabControl = Programa.Controle(Of TabControl)(j, "tbcRecolhe")
                                    oAbas.SelectedTab = Programa.Controle(Of TabPage)(j, "tabCondutor")
                                    Programa.Clica(j, "btnIndetificaCondutor")
                                    ' Name, CNH text and situation joined with a bar, compared as
                                    ' one string below so a failure shows all three.
                                    sCondutor = String.Join("|", {"prNomeIdent", "prCnhIdent", "prSituacaoCond"}.Select(Function(c) Programa.Controle(Of prTextBox)(j, c).Text))
                                    oAbas.SelectedTab = Programa.Controle(Of TabPage)(j, "tabProcessos")
                                    ' The processes list is read only after pending events have
                                    ' run once the tab is selected.
                                    Application.DoEvents()
                                    asProcessos = Programa.Linhas(Programa.Controle(Of prLista)(j, "prListaProcessos"), "codProcesso")
                                End Sub))
                        Case "frmPesquisaCondutor"
                            ' Licence 9876543210 is the one that appears in the CNH text expected
                            ' below.
                            Programa.LocalizaCondutor(j, "Cnh", "9876543210")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case Else
                            Return False
                    End Select
                    Return True
                End Function)
            ' The closed dialogs' text is added to the message, so a failure shows what the
            ' screens reported.
            Assert.True(sCondutor = "MARIA SOUZA|Modelo novo - 9876543210 - SP - AB|CNH SUSPENSA", sCondutor & vbNewLine & sDialogos)
            Assert.Equal({"1002/2024"}, asProcessos)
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
            ' Abre's dialogs are dropped here: sDialogos is replaced by this run's text only.
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmPesquisaCondutor"
                            Programa.LocalizaCondutor(j, "Cnh", "1234567890")
                            Programa.ClicaDepois(Programa.Controle(Of prLista)(j, "PrLista1"), "btnFechar")
                        Case "frmPainelProcesso"
                            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(j)
                            oTipo.SelectedIndex = oTipo.IndexOfText("CASSACAO DO DIREITO DE DIRIGIR - MANUAL")
                            ' Read right after the type is chosen, so it holds the default the
                            ' type brought in, checked as "2" below.
                            sAno = Programa.Controle(Of prTextBox)(j, "prQtdAno").Text
                            ' Both document combos take index 1, so the test does not depend on
                            ' the texts of their entries in the seed.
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
            ' Each name is appended with a leading space, which the final Trim removes, so an
            ' empty panel gives "".
            If oExame.Checked Then sMarcados &= " " & oExame.Name
            ' Without a list the function only reads.
            If asExames Is Nothing Then Continue For
            oExame.Checked = asExames.Contains(oExame.Name)
            Dim oPagamento As prCombo = Programa.Controle(Of prCombo)(oPainel, Exames(i, 1))
            ' Payments are set only for ticked exams; unticked ones keep whatever the panel shows.
            If oExame.Checked Then oPagamento.SelectedIndex = oPagamento.IndexOfText("Isento")
        Next
        Return sMarcados.Trim()
    End Function

    ' Novo of a case of type 13 with the psychological exam alone (the seed's penalty 4, of case
    ' 1003, holds it with the medical one), then two Editar in a row: each re-opens with exactly
    ' the exams chosen, and with the Tipo Órgão and Órgão Oficial chosen (the body's type is read
    ' from the varaED the case is read back with).
    <Fact>
    Public Sub ExamesAoReabrir()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim oLista As prLista = Programa.Controle(Of prLista)(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), "prLista")
            ' Calls before Novo are skipped, so the code below is taken from this inclusion only.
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
                            ' The psychological exam alone; Marcados' return value is not needed
                            ' here.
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
            ' The row is built by hand with the new code and type 13, so Editar opens the case
            ' just created.
            oLista.AddElemento(New pesquisaProcessoED With {.codProcessoPenalidade = CLng(sCodigo), .codProcessoPenalidadeSpecified = True, .codigoProcessoFormatado = sCodigo & "/2026",
                                                            .codIndiv = 5001, .codIndivSpecified = True, .codTipoProcessoPenalidade = 13, .codTipoProcessoPenalidadeSpecified = True}, True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim asAbertos As New List(Of String)
            ' Three rounds: the first two tick the listed exams and save; the third, with Nothing,
            ' only reads what the panel reopened with.
            Dim aasExames As String()() = {New String() {"chkExPsico", "chkExTeorico"}, New String() {"chkExTeorico"}, Nothing}
            For i As Integer = 0 To 2
                Dim asExames As String() = aasExames(i)
                ' Body type 1 in the first round and 2 in the second; the third round does not use
                ' it.
                Dim iTipoOrgao As Integer = i + 1
                sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"),
                    Function(j)
                        If j.GetType.Name <> "frmPainelProcesso" Then Return False
                        Dim aoOrgao As prCombo() = {Programa.Controle(Of prCombo)(j, "cbTipOrgao"), Programa.Controle(Of prCombo)(j, "cbOrgaoOficial")}
                        ' Records, before any change, the exams and both combos' texts as the
                        ' panel opened this time.
                        asAbertos.Add(Marcados(j, asExames) & "|" & String.Join("|", aoOrgao.Select(Function(c) c.Text)))
                        ' Returning False leaves the panel to FechaDialogos, so the third round
                        ' saves nothing.
                        If asExames Is Nothing Then Return False
                        ' Editar: the body type of this round (1 PODER JUDICIARIO, 2 MINISTERIO PUBLICO), then its one body.
                        aoOrgao(0).SelectedIndex = iTipoOrgao
                        ' The body list is filled by the type just chosen, and index 1 takes its
                        ' one body.
                        aoOrgao(1).SelectedIndex = 1
                        Programa.ClicaDepois(j, "btnOK")
                        Return True
                    End Function)
            Next
            ' Round 1 opens with Novo's psychological exam and no body, then saves psychological
            ' and theoretical with type 1; round 2 reads that back and saves theoretical alone
            ' with type 2; round 3 reads theoretical with type 2's body.
            Assert.Equal({"chkExPsico||", "chkExPsico chkExTeorico|PODER JUDICIARIO|1A VARA CRIMINAL", "chkExTeorico|MINISTERIO PUBLICO|PROMOTORIA DE CAMPINAS"}, asAbertos)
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
            ' Only the address record is added to Dados; the seed is not used here.
            SoapServices.Registros.Carrega(Dados.Com("Endereco",
                <servico nome="GpnEnderecoAlternativo">
                    <enderecoAlternativoED><cep>13010050</cep><codIndiv>5002</codIndiv><endereco>RUA DAS FLORES, 200</endereco><indAtivo>S</indAtivo><municipio>CAMPINAS</municipio><nroIntEnderecoAlternativo>2</nroIntEnderecoAlternativo><uf>SP</uf></enderecoAlternativoED>
                </servico>))
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuEnderecoAlternativo", "frmListaEnderecoAlternativo", sDialogos))
            ' The row is built by hand, with each value field's Specified flag set, as the XML
            ' serializer needs for those fields to count.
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
                    ' Returns False after reading, so the details window is left for FechaDialogos
                    ' to close.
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
            ' The seed's four penalties, in order.
            Assert.Equal({"1", "2", "3", "4"}, Programa.Linhas(oLista, "nroIntPenaCnh"))
            ' Index 3 is the fourth row, penalty 4, which holds the medical and psychological
            ' exams.
            oLista.SelecionarLinha(3)
            Application.DoEvents()
            ' Detalhes opens the penalty beside the list, no dialog.
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDetalhes"))
            Dim sExames As String
            ' The details form is neither an MDI child nor a dialog, so it is looked up among all
            ' open forms; Single requires exactly one, and Using disposes it after reading.
            Using oDetalhes As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.GetType.Name = "frmPenaCNH")
                ' Called without a list, Marcados only reads the ticks.
                sExames = Marcados(oDetalhes)
            End Using
            Assert.Equal("chkExMedico chkExPsico", sExames)
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnNovo"),
                Function(j)
                    If j.GetType.Name <> "frmPenaCNH" Then Return False
                    Dim oPena As prCombo = Programa.Controle(Of prCombo)(j, "prTipoPena")
                    oPena.SelectedIndex = oPena.IndexOfText("Exames")
                    Marcados(j, {"chkExTeorico"})
                    ' As on other screens, the OK button sits inside the prOk control.
                    Programa.ClicaDepois(Programa.Controle(Of Control)(j, "prOk"), "btnOK")
                    Return True
                End Function)
            Assert.Contains("Novo Registro Pena CNH cadastrado.", sDialogos)
            ' The seed's four penalties plus the one just added.
            Assert.Equal(5, oLista.ContaItens())
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

    ' Pesquisar Pena CNH: the term option checked under Suspensão, left disabled by Exames, no
    ' longer filters, so Exames finds the exams penalty of case 1003.
    <Fact>
    Public Sub PenaDeExamesSemPrazoDesabilitado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            SoapServices.Registros.Carrega(Semente())
            Dim asPenas As String() = Nothing
            ' SelecionarPena opens the search as a dialog, so its controls are driven from actions
            ' queued on its own loop, as in IdentificaCondutorDoRecolhimento.
            sDialogos &= Programa.FechaDialogos(Sub() Call New PRILAREN.frmPesquisarPenaCNH().SelecionarPena(0),
                Function(j)
                    If j.GetType.Name <> "frmPesquisarPenaCNH" Then Return False
                    j.BeginInvoke(New Action(
                        Sub()
                            Dim oTipo As prCombo = Programa.Controle(Of prCombo)(j, "cboTipoPena")
                            ' The order matters: the term option is checked while Suspensão
                            ' enables it, then Exames leaves it checked but disabled.
                            oTipo.SelectedIndex = oTipo.IndexOfText("Suspensão")
                            Programa.Controle(Of RadioButton)(j, "optIndeterminado").Checked = True
                            oTipo.SelectedIndex = oTipo.IndexOfText("Exames")
                            Dim oLista As prLista = Programa.Controle(Of prLista)(j, "prLista")
                            Programa.Clica(oLista, "btnLocalizar")
                            asPenas = Programa.Linhas(oLista, "nroIntPenaCnh")
                        End Sub))
                    Return True
                End Function)
            ' The Nothing check catches the case where the queued actions never ran; the search
            ' must find penalty 4 alone.
            Assert.True(asPenas IsNot Nothing AndAlso asPenas.SequenceEqual({"4"}), sDialogos)
        Finally
            oMDI.Dispose()
            SoapServices.Registros.Carrega(Dados.Arquivo())
        End Try
    End Sub

End Class
