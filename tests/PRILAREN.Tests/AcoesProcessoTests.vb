Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The case search's actions through the list's menu (each item its own service call) and the
''' search's own rules: a new search replaces the list, the case type's blank row comes first, a
''' driver's document is searched by its type's code.
''' </summary>
Public Class AcoesProcessoTests

    ' The list with the case 1001 (or another code) selected.
    Private Shared Function ListaComProcesso(ByVal oPesquisa As Form, Optional ByVal lCodigo As Long = Dados.CodProcesso) As prLista
        Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
        Dim oProcesso As pesquisaProcessoED = Dados.Processo()
        oProcesso.codProcessoPenalidade = lCodigo
        oLista.AddElemento(oProcesso, True)
        oLista.SelecionarLinha(0)
        Application.DoEvents()
        Return oLista
    End Function

    ' Answers a question box (MsgBox) with its button Yes (Sim) or No (Não) once the window's loop
    ' runs again.
    Private Shared Function Responde(ByVal oJanela As Form, ByVal bSim As Boolean) As Boolean
        Dim oBotao As Button = oJanela.Controls.OfType(Of Button)().FirstOrDefault(Function(b) If(bSim, {"Yes", "Sim"}, {"No", "Não"}).Contains(b.Text.Replace("&", "")))
        If oBotao Is Nothing Then Return False
        oJanela.BeginInvoke(New Action(AddressOf oBotao.PerformClick))
        Return True
    End Function

    ' An item that records an event of the case sends it to the events' service once confirmed
    ' (Reativar), or with the motive typed (a cancellation of the personal notice); a No sends
    ' nothing. The case's row is read again after each. (A case of its own: the stand-in keeps one
    ' operation per case, the last one merged into it.)
    <Fact>
    Public Sub AcaoDoMenuRegistraOEventoDoProcesso()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = ListaComProcesso(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), 1003)
            Assert.True(oLista.ItemMenu("btnReativar").Enabled)
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnReativar"), Function(j) Responde(j, False))
            Assert.DoesNotContain(Programa.Chamadas(iLog), Function(l) l.Contains("GpnEvento.executaOperacao"))

            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnReativar"), Function(j) Responde(j, True))
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnEvento.executaOperacao") AndAlso l.Contains("REATIVACAO_DE_PROCESSO") AndAlso l.Contains("codProcesso=1003"))
            Assert.Contains("Operação realizada com sucesso.", sDialogos)

            iLog = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnCancelaInstauracao"),
                Function(j)
                    If j.GetType.Name <> "frmObsCancelaNotificacao" Then Return False
                    Programa.Controle(Of prTextBox)(j, "prTxtMotivo").Text = "ENDERECO ERRADO"
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("CANCELAMENTO_NOTIFICACAO_PESSOAL_DE_INSTAURACAO") AndAlso l.Contains("ENDERECO ERRADO"))
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnProcessoPenalidade.pesquisaProcessoPenalidade") AndAlso l.Contains("codProcessoPenalidade=1003"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Revelia, Confirma Deferimento and Detalhes of the judgment are each their own service call,
    ' none the execution screen; Editar sends the motive chosen with the judgment it alters.
    <Fact>
    Public Sub AcoesDoJulgamentoChamamCadaUmaOSeuServico()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = ListaComProcesso(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos))
            For Each oPar As KeyValuePair(Of String, String) In New Dictionary(Of String, String) From {
                    {"btnReveliaJulg", "GpnJulgamento.executaJulgamentoReveliaManual"},
                    {"btnConfDefer", "GpnJulgamento.confirmaDeferimento"},
                    {"btnDetalhesJulg", "GpnJulgamento.consultaJulgamentoDefesaAtivo"}}
                Dim iLog As Integer = Programa.Chamadas().Length
                Dim sJanelas As String = Programa.FechaDialogos(Sub() oLista.ItemMenuClick(oPar.Key), Function(j) Responde(j, True))
                Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains(oPar.Value) AndAlso l.Contains("1001"))
                Assert.DoesNotContain("Execução de Recurso", sJanelas)
            Next

            ' A motive of the alteration (the service stores what it is sent).
            Using oMotivos As New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoAlteracaoJulgamento"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oMotivos)
                oMotivos.inclui(New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED With {.nroIntMotAltJulg = 7, .nroIntMotAltJulgSpecified = True, .descricao = "ERRO MATERIAL", .indAtivo = "S"})
            End Using
            Dim oProcesso As pesquisaProcessoED = Dados.Processo()
            oProcesso.tipoServicoGpd = "DEF-SDD"
            oProcesso.nroRequerimentoGpd = 202600000011
            oProcesso.nroRequerimentoGpdSpecified = True
            oLista.AtualizaElemento(oProcesso, 0, True)
            Dim iInicio As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditarJulg"),
                Function(j)
                    Select Case j.GetType.Name
                        Case "frmSelMotAltJulg"
                            Programa.Controle(Of prCombo)(j, "cboMotivo").SelectedIndex = 0
                            Programa.ClicaDepois(j, "btnOK")
                        Case "frmExecRecurso"
                            Dim oResultado As prCombo = Programa.Controle(Of prCombo)(j, "prResultado")
                            oResultado.SelectedIndex = oResultado.IndexOfText("INDEFERIDO")
                            Programa.Controle(Of ZALVORO.prTextoOBS)(j, "txtParecer").Text = "ALTERADO POR ERRO MATERIAL"
                            Programa.ClicaDepois(j, "btnOK")
                        Case Else
                            Return False
                    End Select
                    Return True
                End Function)
            Assert.Contains("Julgamento alterado com sucesso.", sDialogos)
            Assert.Contains(Programa.Chamadas(iInicio), Function(l) l.Contains("GpnJulgamento.alteraExecucaoJulgamentoDefesa") AndAlso l.Contains("nroIntMotAltJulg=7") AndAlso l.Contains("ALTERADO POR ERRO MATERIAL"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Cancela Julgamento Revelia needs the motive of the cancellation: OK with none chosen warns
    ' and cancels nothing.
    <Fact>
    Public Sub CancelaReveliaSemMotivoNaoCancela()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Using oMotivos As New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoCancelamentoJulgamento"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oMotivos)
                oMotivos.inclui(New ZALVORO.GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED With {.nroIntMotCancJulg = 3, .nroIntMotCancJulgSpecified = True, .descricao = "REVELIA INDEVIDA", .indAtivo = "S"})
            End Using
            Dim oLista As prLista = ListaComProcesso(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos))
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnCancJulgRevelia"),
                Function(j)
                    If j.GetType.Name <> "frmCancelarJulgamento" Then Return False
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.Contains("Campo Motivo Cancelamento deve ser informado.", sDialogos)
            Assert.DoesNotContain(Programa.Chamadas(iLog), Function(l) l.Contains("GpnJulgamento.cancelaJulgamentoReveliaManual"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Encerrar takes the closure in its panel and records it as the case's
    ' manual closure, with its motive and justifying document.
    <Fact>
    Public Sub EncerrarRegistraOEncerramentoManual()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' A motive of manual closure and a court (the stand-in stores what it is sent).
            Using oMotivos As New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoEncerramentoPenalidade"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oMotivos)
                oMotivos.inclui(New ZALVORO.GpnMotivoEncerramentoPenalidadeWS.motivoEncerramentoPenalidadeED With {.nroIntMotEncerrPenl = 4, .nroIntMotEncerrPenlSpecified = True, .descricao = "DECISAO JUDICIAL", .indAtivo = "S", .tpEncerramento = 2, .tpEncerramentoSpecified = True})
            End Using
            Using oVaras As New ZALVORO.GpnVaraWS.GpnVaraRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnVara"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(oVaras)
                oVaras.inclui(New ZALVORO.GpnVaraWS.varaED With {.nroIntVara = 1, .nroIntVaraSpecified = True, .descricao = "1A VARA CIVEL", .indAtivo = "S", .nroIntTipoOrgaoOficial = 1, .nroIntTipoOrgaoOficialSpecified = True})
            End Using
            Dim oLista As prLista = ListaComProcesso(Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos), 1004)
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEncerrar"),
                Function(j)
                    If j.GetType.Name <> "frmPainelProcesso" Then Return False
                    Programa.Controle(Of prCombo)(j, "cboMotEncerramento").SelectedIndex = 0
                    ' After the blank row: LAUDO MEDICO, the test records' one type.
                    Programa.Controle(Of prCombo)(j, "cboTipoDoc").SelectedIndex = 1
                    Programa.Controle(Of prTextBox)(j, "txtNroDoc").Text = "778"
                    Programa.Controle(Of prTextBox)(j, "txtDataDoc").Text = "10/12/2026"
                    Programa.Controle(Of prTextBox)(j, "txtObs").Text = "LIMINAR JUDICIAL"
                    Programa.ClicaDepois(j, "btnOK")
                    Return True
                End Function)
            Assert.Contains("Operação realizada com sucesso.", sDialogos)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("ENCERRAMENTO_MANUAL_DE_PROCESSO") AndAlso l.Contains("codProcesso=1004") AndAlso l.Contains("nroIntMotEncerrPenl=4") AndAlso l.Contains("nroDoc=778"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A second Localizar lists the case found once, not after the first search's rows.
    <Fact>
    Public Sub LocalizarDuasVezesListaCadaProcessoUmaVez()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            Programa.Controle(Of prCombo)(oPesquisa, "cmbCodProcPen").Text = CStr(Dados.CodProcesso)
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens())
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' The case types' combo (sorted) shows its blank row first and the types by their names; the
    ' first type chosen is sent as the search's type.
    <Fact>
    Public Sub TipoDoProcessoTemOBrancoPrimeiro()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 1)
            Dim oTipo As prCombo = Programa.Controle(Of prCombo)(oPesquisa, "cboTPP")
            Dim oItens As ComboBox = Programa.Primeiro(Of ComboBox)(oTipo)
            Assert.Equal({"", "MEDIDA ADMINISTRATIVA", "SUSPENSAO"}, oItens.Items.Cast(Of Object).Select(Function(o) oItens.GetItemText(o)).ToArray())

            oTipo.SelectedIndex = 1
            Programa.Controle(Of prTextBox)(oPesquisa, "txtDtInstInicialCRIT").Text = "01/01/2024"
            Programa.Controle(Of prTextBox)(oPesquisa, "txtDtInstFinalCRIT").Text = "31/12/2024"
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of prLista)(oPesquisa, "prLista"), "btnLocalizar"))
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("pesquisaProcessoPenalidade") AndAlso l.Contains("codTpProcPenl=13"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' The driver's document tab searches the driver by the code of the type chosen (CNH: his
    ' licence's register).
    <Fact>
    Public Sub DocumentoDoCondutorPesquisadoPeloTipo()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            sDialogos &= Programa.FechaDialogos(Sub() Programa.Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 4)
            Dim oDocumento As Control = Programa.Controle(Of Control)(oPesquisa, "ucDocumento")
            Dim oTipo As prCombo = Programa.Primeiro(Of prCombo)(oDocumento)
            oTipo.SelectedIndex = oTipo.IndexOfText("Cnh")
            Programa.Primeiro(Of prTextBox)(oDocumento).Text = "9876543210"
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(Sub() Programa.Clica(Programa.Controle(Of prLista)(oPesquisa, "prLista"), "btnLocalizar"))
            Assert.DoesNotContain("Conversion", sDialogos)
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnCondutor.") AndAlso l.Contains("tipoConsulta=CNH") AndAlso l.Contains("registro=9876543210"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
