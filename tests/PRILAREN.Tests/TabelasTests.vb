Imports ZALVORO

''' <summary>
''' The tables of the Tabelas menu and the calls other modules make on PRILAREN.
''' </summary>
Public Class TabelasTests

    ' Tipo Documento: Novo opens the edit window, OK saves the type through the service and the
    ' saved type joins the list.
    <Fact>
    Public Sub TipoDocumentoIncluido()
        ' sDialogos is handed to Programa.Abre and then grows with the text each FechaDialogos
        ' call returns. The assertions search it for messages, and it is passed as the failure
        ' message so that a failing run shows everything collected.
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    ' The cast to Object makes ClickMenu a late-bound call, resolved by name at
                    ' run time. DoEvents lets pending window messages run, so the list window
                    ' exists before it is looked up.
                    CType(oMDI.AutoModulos, Object).ClickMenu("mnuTabTipoDocumento")
                    Application.DoEvents()
                End Sub)
            ' Single needs exactly one open frmListaTipoDocumento child, so a missing copy or a
            ' second copy fails here rather than in a later assertion.
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmListaTipoDocumento"))
            ' iAntes is the row count before the insert, and the new row is expected at index
            ' iAntes, at the end of the list. For example, with 4 rows before, the count becomes 5
            ' and Item("sigla", 4) must be NotifPessoal.
            Dim iAntes As Integer = oLista.ContaItens()
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    ' The handler returns False for every other window, so only the edit form is
                    ' filled and confirmed.
                    If oJanela.GetType.Name <> "frmTipoDocumento" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prsigla").Text = "NotifPessoal"
                    Programa.Controle(Of prTextBox)(oJanela, "prdescricao").Text = "Notificação Pessoal"
                    ' Inside a handler the OK click goes through ClicaDepois; Clica is used
                    ' directly only outside a handler, as in DetalhesDeDataPassadaFecha.
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Registro incluído com sucesso!"), sDialogos)
            Assert.Equal(iAntes + 1, oLista.ContaItens())
            Assert.Equal("NotifPessoal", oLista.Item("sigla", iAntes))
            ' The check is made on the call log returned by Programa.Chamadas. It matches both the
            ' operation and sigla=NotifPessoal, so storing some other type would not pass.
            Assert.Contains(Programa.Chamadas(), Function(l) l.Contains("GpnTipoDocumento.inclui: stored tipoDocumentoED{") AndAlso l.Contains("sigla=NotifPessoal"))
        Finally
            ' Dispose sits in Finally, so the MDI window is closed even when an assertion fails.
            oMDI.Dispose()
        End Try
    End Sub

    ' A text edited from a list (mode EDITAR) is saved by the service's altera.
    <Fact>
    Public Sub TextoEditadoEAlterado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' iLinhas is the log length before the action. Chamadas(iLinhas) is used afterwards to
            ' read only the calls made from then on, so calls made while the program opened can
            ' neither satisfy nor break the assertions.
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim oTexto As New GpnTextoWS.textoED With {.nroIntTexto = 3, .nroIntTextoSpecified = True, .codGddTipoTexto = 1, .codGddTipoTextoSpecified = True,
                                                       .descricao = "Cabeçalho", .texto = "Prezado condutor"}
            Dim bSalvou As Boolean
            sDialogos &= Programa.FechaDialogos(
                Sub() bSalvou = (New PRILAREN.frmCadastroTexto).CarregaForm(PRILAREN.Geral.Permissoes.EDITAR, oTexto),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmCadastroTexto" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "txtDescricao").Text = "Cabeçalho novo"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(bSalvou, sDialogos)
            ' The edited description is read from the same textoED instance that was passed in, so
            ' the form must write its change back into that object.
            Assert.Equal("Cabeçalho novo", oTexto.descricao)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnTexto.altera"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A description of blanks is no description: neither the text nor the stage is saved with it.
    <Fact>
    Public Sub DescricaoEmBrancoNaoESalva()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim oTexto As New GpnTextoWS.textoED With {.nroIntTexto = 3, .nroIntTextoSpecified = True, .codGddTipoTexto = 1, .codGddTipoTextoSpecified = True,
                                                       .descricao = "Cabeçalho", .texto = "Prezado condutor"}
            sDialogos &= Programa.FechaDialogos(
                Sub() Call (New PRILAREN.frmCadastroTexto).CarregaForm(PRILAREN.Geral.Permissoes.EDITAR, oTexto),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmCadastroTexto" Then Return False
                    ' Three spaces, not an empty string, so the check must treat text made only of
                    ' whitespace as missing.
                    Programa.Controle(Of prTextBox)(oJanela, "txtDescricao").Text = "   "
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            ' A second form, frmEtapa in mode "I" with a new etapaED, runs in the same test. The
            ' two forms give different messages, and each message is asserted separately below.
            sDialogos &= Programa.FechaDialogos(
                Sub() Call (New PRILAREN.frmEtapa).CarregaForm(New GpnEtapaWS.etapaED, "I"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEtapa" Then Return False
                    ' A code is filled in so that the description is the only field left missing.
                    Programa.Controle(Of prTextBox)(oJanela, "prCodigo").Text = "9"
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "   "
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.Contains("A descrição deve ser informado.", sDialogos)
            Assert.Contains("Campo descrição é obrigatório.", sDialogos)
            ' One DoesNotContain over the log from iLinhas onward covers both forms' save
            ' operations.
            Assert.DoesNotContain(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnTexto.altera") OrElse l.Contains("GpnEtapa.inclui"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Motivo Alteração Julgamento, Novo: a description of blanks only is refused as an empty one
    ' is, and nothing is sent to the service.
    <Fact>
    Public Sub MotivoSoDeEspacosRecusado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    ' The handler is given to the same FechaDialogos as the menu click, so
                    ' frmMotAlteracaoJulg is expected to appear from the menu action itself.
                    CType(oMDI.AutoModulos, Object).ClickMenu("mnuMotAlteraJulg")
                    Application.DoEvents()
                End Sub,
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmMotAlteracaoJulg" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "   "
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Descrição deve ser informado."), sDialogos)
            Assert.DoesNotContain(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnMotivoAlteracaoJulgamento.inclui"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Motivo Cancelamento Penalidade, Desativar confirmed with the service down: the error is shown
    ' and the row's motive stays active, as the service still holds it (a later edit sends it so).
    <Fact>
    Public Sub MotivoNaoDesativadoFicaAtivo()
        ' Servidor is called before the records are loaded. Carrega then gives the service one
        ' motive with indAtivo S, so the list has a row 0 to select.
        Programa.Servidor()
        SoapServices.Registros.Carrega(Dados.Com("Motivos",
            <servico nome="GpnMotivoCancelamentoPenalidade">
                <motivoCancelamentoPenalidadeED><descricao>ERRO DE CADASTRO</descricao><indAtivo>S</indAtivo><nroIntMotCancelPenl>1</nroIntMotCancelPenl></motivoCancelamentoPenalidadeED>
            </servico>))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuMotCancelPenl", "frmListaMotCancelamentoPenl", sDialogos))
            ' Row 0 is the motive loaded above. DoEvents lets the selection reach
            ' ItemEDSelecionado before the button is clicked.
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            ' oSim answers the confirmation by finding the button whose text, with the "&"
            ' access-key marker removed, is "Yes" or "Sim". This works whichever of the two
            ' captions the dialog shows.
            Dim oSim As Func(Of Form, Boolean) =
                Function(j)
                    Dim oBotao As Button = j.Controls.OfType(Of Button)().FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                    If oBotao Is Nothing Then Return False
                    ' BeginInvoke posts the click to the dialog's message queue instead of
                    ' clicking inside the handler, so the handler returns True first.
                    j.BeginInvoke(New Action(AddressOf oBotao.PerformClick))
                    Return True
                End Function
            ' Desliga comes after the list is open and its row is selected, so only the
            ' deactivation meets the unavailable server. The Finally turns the server back on even
            ' if FechaDialogos throws.
            Programa.Desliga()
            Try
                ' sDialogos is reassigned here, not appended, so only the messages of the
                ' deactivation are checked.
                sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnDesativar"), oSim)
            Finally
                Programa.Servidor()
            End Try
            Assert.True(sDialogos.Contains("Servidor indisponível"), sDialogos)
            ' indAtivo is still "S" on the selected record, which shows the failed call left the
            ' row's record unchanged.
            Assert.Equal("S", CType(oLista.ItemEDSelecionado, GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED).indAtivo)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' The letters' module fills its combo of letter types through PRILAREN (CEspecifica, late
    ' bound): shown by description, valued by sigla.
    <Fact>
    Public Sub TiposDeDocumentoDoOficioMontados()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' A new prCombo that is on no form receives the items.
            Dim oCombo As New prCombo
            ' PegaAutoModulo, CEspecifica and its method are all reached late bound through
            ' Object. Their names are resolved only at run time, so a misspelling fails only when
            ' the test runs.
            Dim oModulo As Object = CType(oMDI.AutoModulos, Object).PegaAutoModulo("PRILAREN")
            oModulo.CEspecifica.fShowMontaComboTipoDocumento(oCombo, True, False)
            Assert.Equal(1, oCombo.ItensCount)
            oCombo.SelectedIndex = 0
            ' Value carries the sigla and Text carries the description of the same single item.
            Assert.Equal("OficioPSDDE", CStr(oCombo.Value))
            Assert.Equal("Ofício PSDDE", oCombo.Text)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Motivos de cancelamento (de julgamento, de penalidade): Novo with a description of spaces is
    ' refused as an empty one is, and nothing is saved.
    <Fact>
    Public Sub MotivoCancelamentoEmBrancoRecusado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' Each entry is {menu, list form, edit form}, so the same steps run for both lists.
            ' asTela(2) names the edit form the handler waits for.
            For Each asTela As String() In {({"mnuMotCancelJulg", "frmListaMotCancelamentoJulg", "frmMotCancelamentoJulg"}),
                                            ({"mnuMotCancelPenl", "frmListaMotCancelamentoPenl", "frmMotCancelamentoPenl"})}
                Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, asTela(0), asTela(1), sDialogos))
                ' iLinhas is taken again on each pass, so calls made while opening the second list
                ' are not counted against it.
                Dim iLinhas As Integer = Programa.Chamadas().Length
                Dim sAvisos As String = Programa.FechaDialogos(
                    Sub() oLista.ItemMenuClick("btnNovo"),
                    Function(oJanela As Form)
                        If oJanela.GetType.Name <> asTela(2) Then Return False
                        Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "   "
                        Programa.ClicaDepois(oJanela, "btnOK")
                        Return True
                    End Function)
                ' The edit form's name is put in front of the failure message to show which table
                ' failed.
                Assert.True(sAvisos.Contains("Descrição deve ser informado."), asTela(2) & ": " & sAvisos)
                ' ".inclui" matches any service's insert, so any insert logged after iLinhas fails
                ' the test.
                Assert.DoesNotContain(Programa.Chamadas(iLinhas), Function(l) l.Contains(".inclui"))
            Next
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Editing a row of a table when the service does not answer, then leaving the window: the
    ' row's record keeps its saved values, so Detalhes and a later edit don't show the unsaved ones.
    <Fact>
    Public Sub AlteracaoQueFalhouDeixaORegistro()
        ' One autorizacaoED is loaded so the Autorizacao list has a row 0. The two document-type
        ' lists are also expected to have a row 0 to select.
        Programa.Servidor()
        SoapServices.Registros.Carrega(Dados.Com("Autorizacao",
            <servico nome="GpnAutorizacao">
                <autorizacaoED><codGddTpAutorizacao>1</codGddTpAutorizacao><codProcessoPenalidade>1001</codProcessoPenalidade><dthPrazoValidade>2030-01-31T00:00:00</dthPrazoValidade><nroIntAutorizacao>1</nroIntAutorizacao><observacao>LIBERADA</observacao></autorizacaoED>
            </servico>))
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' Each entry holds the menu, list form, edit form, the text box to change and the
            ' record property that box edits. asTela(3) is the control and asTela(4) is the
            ' property read through CallByName.
            For Each asTela As String() In {({"mnuTabTipoDocumento", "frmListaTipoDocumento", "frmTipoDocumento", "prDescricao", "descricao"}),
                                            ({"mnuTabTipoDocExterno", "frmListaTipoDocExterno", "frmTipoDocExterno", "prDescricao", "descricao"}),
                                            ({"mnuAutorizacao", "frmListaAutorizacao", "frmAutorizacao", "prObs", "observacao"})}
                Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, asTela(0), asTela(1), sDialogos))
                oLista.SelecionarLinha(0)
                Application.DoEvents()
                ' oRegistro keeps a reference to the row's record object, so after the failed save
                ' the same object is read again to see whether the unsaved text reached it.
                Dim oRegistro As Object = oLista.ItemEDSelecionado
                ' CallByName reads the property by name at run time, because the record type
                ' differs for each table.
                Dim sAntes As String = CallByName(oRegistro, asTela(4), CallType.Get)
                Dim sAvisos As String = Programa.FechaDialogos(
                    Sub() oLista.ItemMenuClick("btnEditar"),
                    Function(oJanela As Form)
                        If oJanela.GetType.Name <> asTela(2) Then Return False
                        Programa.Controle(Of prTextBox)(oJanela, asTela(3)).Text = "NAO GRAVADO"
                        ' The server is switched off inside the handler, after the form has opened
                        ' and been filled, so only the save meets the failure.
                        Programa.Desliga()
                        Programa.ClicaDepois(oJanela, "btnOK")
                        Return True
                    End Function)
                ' The server is turned back on right after each table, so the next pass can open
                ' its list. The outer Finally turns it on again if an assertion throws.
                Programa.Servidor()
                Assert.True(sAvisos.Contains("Servidor indisponível"), asTela(2) & ": " & sAvisos)
                ' For example, for Autorizacao sAntes is "LIBERADA", and it must still be
                ' "LIBERADA" although the box held "NAO GRAVADO".
                Assert.Equal(sAntes, CallByName(oRegistro, asTela(4), CallType.Get))
            Next
        Finally
            Programa.Servidor()
            oMDI.Dispose()
        End Try
    End Sub

    ' Parâmetro, Detalhes of a date value already past: Fechar closes the window, with no warning
    ' of the edit's checks.
    <Fact>
    Public Sub DetalhesDeDataPassadaFecha()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' The event is a full nest of records (process type, event, and the event's stage),
            ' built in the shape the Parametro form is given.
            Dim oEvento As New GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED With {.codEvento = 201, .nroIntTpProcEve = 2, .nroIntTpProcEveSpecified = True,
                .tipoProcessoPenalidadeED = New GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeED With {.codTpProcPenl = 1, .descricao = "SUSPENSAO"},
                .eventoED = New GpnTipoProcessoPenalidadeEventoWS.eventoED With {.descricao = "REQUERIMENTO DE DEFESA", .codEtapa = 2,
                    .etapaED = New GpnTipoProcessoPenalidadeEventoWS.etapaED With {.descricao = "DEFESA PREVIA"}}}
            ' valorDth lies in the past, which is the case under test, and the value is linked to
            ' its parametroED.
            Dim oValor As New GpnParametroWS.valorParametroED With {.nroIntValorParametro = 3, .valorDth = New Date(2024, 6, 30), .valorDthSpecified = True,
                .dthInicioVigencia = New Date(2024, 2, 1), .controlePropriedades = New GpnParametroWS.controlePropriedadesOrg With {.ctrOrgAtu = "GPN"},
                .parametroED = New GpnParametroWS.parametroED With {.nroIntParametro = 3, .nome = "DATA_DEFESA", .descricao = "DATA LIMITE DA DEFESA", .tpFormato = 1}}
            Dim oTela As New PRILAREN.frmParametro
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    ' The form is loaded in mode "D", and btnOK is clicked with Clica straight
                    ' after loading, inside the same action.
                    oTela.CarregaForm(oValor, oEvento, "D")
                    Programa.Clica(oTela, "btnOK")
                End Sub)
            ' An empty sDialogos means no dialog appeared at all, not even a validation warning.
            Assert.True(sDialogos = "", sDialogos)
            ' IsDisposed confirms that OK closed the form and disposed it.
            Assert.True(oTela.IsDisposed)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
