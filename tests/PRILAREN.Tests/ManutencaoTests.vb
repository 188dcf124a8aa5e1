''' <summary>
''' TELTALIX > Manutenção > Andamentos (the steps of a case) and the table screens whose saves and
''' rows failed: a save that only includes, rows that keep their records, the manual closing motives.
''' </summary>
Public Class ManutencaoTests

    ''' <summary>
    ''' The stand-in's records of these tests: those of Dados, with two steps of case 1001 and two
    ''' alternative addresses.
    ''' </summary>
    Private Shared Sub CarregaRegistros()
        Programa.Servidor()
        ' Step 2 is the current one (indAtual S). Address 1 belongs to individual 5001 and is
        ' active (indAtivo S), which is the condition the deactivation test relies on.
        SoapServices.Registros.Carrega(Dados.Com("Manutencao",
            <servico nome="GpnAndamentoProcesso">
                <andamentoProcessoED><codEvento>1</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><dthEvento>2024-03-05T00:00:00</dthEvento>
                    <eventoED><codEvento>1</codEvento><descricao>PROCESSO INSTAURADO</descricao></eventoED>
                    <indAtual>N</indAtual><nroIntAndamento>1</nroIntAndamento><observacao>Instauração</observacao></andamentoProcessoED>
                <andamentoProcessoED><codEvento>10</codEvento><codProcessoPenalidade>1001</codProcessoPenalidade><dthEvento>2024-03-20T00:00:00</dthEvento>
                    <eventoED><codEvento>10</codEvento><descricao>NOTIFICACAO EMITIDA</descricao></eventoED>
                    <indAtual>S</indAtual><nroIntAndamento>2</nroIntAndamento><observacao>Notificação enviada</observacao></andamentoProcessoED>
            </servico>,
            <servico nome="GpnEnderecoAlternativo">
                <enderecoAlternativoED><cep>90010000</cep><codIndiv>5001</codIndiv><endereco>RUA DOS ANDRADAS, 100</endereco><indAtivo>S</indAtivo>
                    <municipio>PORTO ALEGRE</municipio><nome>JOSE DA SILVA</nome><nroIntEnderecoAlternativo>1</nroIntEnderecoAlternativo><uf>RS</uf></enderecoAlternativoED>
            </servico>))
    End Sub

    ''' <summary>
    ''' sDialogos is ByRef, so messages raised during the search are added to the caller's own text.
    ''' </summary>
    Private Shared Sub Localiza(ByVal oLista As prLista, ByRef sDialogos As String)
        sDialogos &= Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
    End Sub

    ' Andamentos: Localizar lists the steps of the case typed, from the service (date, event);
    ' Editar changes the date and observation of the step selected (alteraAndamentoManualmente)
    ' and the list shows them.
    <Fact>
    Public Sub AndamentosDoProcessoListadosEEditados()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuManutAndamentosProcesso", "frmAndamentosProcessoLista", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oTela, "prListaAndamentos")
            Dim iLinhas As Integer = Programa.Chamadas().Length
            ' The case code is typed into the combo's text rather than chosen from its items.
            Programa.Controle(Of prCombo)(oTela, "cmbCodProcPen").Text = "1001"
            Localiza(oLista, sDialogos)
            ' An empty text means no dialog appeared while searching.
            Assert.True(sDialogos = "", sDialogos)
            ' Programa.Linhas joins the named columns with "|". For example, step 1's dthEvento
            ' 2024-03-05T00:00:00 shows as "05/03/2024", and its event shows as code and
            ' description: "1 - PROCESSO INSTAURADO".
            Assert.Equal({"05/03/2024|1 - PROCESSO INSTAURADO", "20/03/2024|10 - NOTIFICACAO EMITIDA"}, Programa.Linhas(oLista, "Data", "Evento"))

            ' Row 1 is the second step (nroIntAndamento 2, dated 20/03/2024), the one edited
            ' below.
            oLista.SelecionarLinha(1)
            Application.DoEvents()
            Dim sData As String = ""
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnEditar"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEventoManual" Then Return False
                    ' The masked date is read before it is overwritten, to show that the editor
                    ' opened with the selected step's date.
                    sData = Programa.Controle(Of prTextBox)(oJanela, "prDthEvento").TextMask
                    Programa.Controle(Of prTextBox)(oJanela, "prDthEvento").Text = "22/03/2024"
                    Programa.Controle(Of prTextBox)(oJanela, "prTxtMotivo").Text = "AR recebido em 22/03"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.Equal("20/03/2024", sData)
            Assert.Contains("Andamento alterado com sucesso.", sDialogos)
            ' The replace call must carry the new date in ISO form and step number 2, so the edit
            ' lands on the selected step and not on step 1.
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnAndamentoProcesso.alteraAndamentoManualmente: replaced") AndAlso l.Contains("dthEvento=2024-03-22") AndAlso l.Contains("nroIntAndamento=2"))
            ' Row 0 is unchanged and row 1 shows the new date and reason, so the list was
            ' refreshed from the edited record.
            Assert.Equal({"05/03/2024|Instauração", "22/03/2024|AR recebido em 22/03"}, Programa.Linhas(oLista, "Data", "Observacao"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Andamentos' Novo records a manual event on the case typed in the list.
    <Fact>
    Public Sub EventoManualNoProcessoDaLista()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuManutAndamentosProcesso", "frmAndamentosProcessoLista", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oTela, "prListaAndamentos")
            ' The code is typed in the list before Novo. The callback reads the new window's own
            ' combo to show that the code was carried over.
            Programa.Controle(Of prCombo)(oTela, "cmbCodProcPen").Text = "1001"
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim sCodigo As String = ""
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEventoManual" Then Return False
                    sCodigo = Programa.Controle(Of prCombo)(oJanela, "cmbCodProcPen").Text
                    Programa.Controle(Of prTextBox)(oJanela, "prDthEvento").Text = "15/04/2024"
                    Programa.Controle(Of prTextBox)(oJanela, "prTxtMotivo").Text = "Baixa judicial por liminar"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.Equal("1001", sCodigo)
            Assert.Contains("Evento Manual incluído com sucesso.", sDialogos)
            ' The date typed as 15/04/2024 is sent as 2024-04-15, together with case 1001 from the
            ' list.
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnProcessoPenalidade.incluiAndamentoEventosManuais: stored") AndAlso l.Contains("codProcessoPenalidade=1001") AndAlso l.Contains("dthEvento=2024-04-15"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A new case type is saved once, by inclui (the service's altera is not called too), and an
    ' edit only by altera.
    <Fact>
    Public Sub TipoProcessoSalvoUmaVez()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuTabTipoProcessoPenalidade", "frmListaTipoPenalidade", sDialogos))
            ' Rows are zero-based, so the new type is expected at index iAntes. With 3 rows
            ' before, it lands at index 3 and the count becomes 4.
            Dim iAntes As Integer = oLista.ContaItens()
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim sCodigo As String = ""
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmTipoPenalidade" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prsigla").Text = "ADV"
                    Programa.Controle(Of prTextBox)(oJanela, "prdescricao").Text = "ADVERTENCIA POR ESCRITO"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Registro incluído com sucesso!"), sDialogos)
            ' Only the case-type service's calls are kept, so calls to other services made during
            ' the save cannot break the counts below.
            Dim aChamadas As String() = Programa.Chamadas(iLinhas).Where(Function(l) l.Contains("GpnTipoProcessoPenalidade.")).ToArray
            ' Exactly one inclui, with the typed sigla.
            Assert.Single(aChamadas, Function(l) l.Contains(".inclui: stored") AndAlso l.Contains("sigla=ADV"))
            Assert.DoesNotContain(aChamadas, Function(l) l.Contains(".altera"))
            Assert.Equal(iAntes + 1, oLista.ContaItens())

            ' The mark is taken again so the edit's checks do not count the inclui made above.
            iLinhas = Programa.Chamadas().Length
            ' Index iAntes is the row just added.
            oLista.SelecionarLinha(iAntes)
            Application.DoEvents()
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnEditar"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmTipoPenalidade" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prdescricao").Text = "ADVERTENCIA ESCRITA"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            aChamadas = Programa.Chamadas(iLinhas).Where(Function(l) l.Contains("GpnTipoProcessoPenalidade.")).ToArray
            ' The edit must reach the service once, by altera, with the new description, and never
            ' by inclui.
            Assert.Single(aChamadas, Function(l) l.Contains(".altera: replaced") AndAlso l.Contains("descricao=ADVERTENCIA ESCRITA"))
            Assert.DoesNotContain(aChamadas, Function(l) l.Contains(".inclui"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Each row of Tipo Documento keeps its record: Editar opens it filled and saves it by altera;
    ' Textos opens the texts of that type, and says when it has none (with nothing to deactivate).
    <Fact>
    Public Sub TipoDocumentoEditadoESeusTextos()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuConsultaTextoTipoDocumento", "frmListaTipoDocumento", sDialogos))
            ' Row 0's record must reach the editor; the sigla read in the callback shows whether
            ' it did.
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim sSigla As String = ""
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnEditar"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmTipoDocumento" Then Return False
                    sSigla = Programa.Controle(Of prTextBox)(oJanela, "prsigla").Text
                    Programa.Controle(Of prTextBox)(oJanela, "prdescricao").Text = "Ofício PSDDE GPN"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            ' "OficioPSDDE" comes from the row's record, so the form opened filled rather than
            ' blank.
            Assert.Equal("OficioPSDDE", sSigla)
            Assert.True(sDialogos.Contains("Registro alterado com sucesso!"), sDialogos)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnTipoDocumento.altera: replaced") AndAlso l.Contains("nroIntTipoDocumento=1") AndAlso l.Contains("descricao=Ofício PSDDE GPN"))
            ' The list's own cell for row 0 shows the edited description after the save.
            Assert.Equal("Ofício PSDDE GPN", oLista.Item("descricao", 0))

            ' Cleared so the checks on Textos see only messages raised while opening that window.
            sDialogos = ""
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oLista.ItemMenuClick("btnTextos")
                    ' The texts window opens as an MDI child, so DoEvents lets it finish opening
                    ' before it is looked up below.
                    Application.DoEvents()
                End Sub)
            ' Single also asserts that exactly one texts window is open.
            Dim oTextos As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmListaTextosTipoDoc")
            ' The title ends with the description saved just before, so the texts window was built
            ' from the edited row.
            Assert.EndsWith(": Ofício PSDDE GPN", oTextos.Text)
            Assert.Contains("Nenhum Texto associado ao Tipo de Documento.", sDialogos)
            Assert.DoesNotContain("Erro", sDialogos)
            ' With no texts listed, there is nothing to deactivate, so the item stays disabled.
            Assert.False(Programa.Primeiro(Of prLista)(oTextos).ItemMenu("btnDesativar").Enabled)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A new manual closing motive is of type 2, so the list (which asks for type 2) lists it when
    ' it is opened again, and its row selects with no error.
    <Fact>
    Public Sub MotivoEncerramentoManualListado()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oTela As Form = Programa.AbreTela(oMDI, "mnuMotivoEncProcPenManual", "frmListaMotEncerramentoProcPen", sDialogos)
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(oTela)
            Dim iLinhas As Integer = Programa.Chamadas().Length
            Dim sCodigo As String = ""
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmMotEncerramentoProcPen" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "Falecimento do condutor"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            ' The inclui must send tpEncerramento=2, the type the list asks for.
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnMotivoEncerramentoPenalidade.inclui: stored") AndAlso l.Contains("tpEncerramento=2"))
            ' Closing the list makes the next AbreTela build a new list that fetches the motives
            ' again.
            oTela.Close()

            sDialogos = ""
            oLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuMotivoEncProcPenManual", "frmListaMotEncerramentoProcPen", sDialogos))
            ' Only the new motive is listed, and its type column reads "2-Manual".
            Assert.Equal({"Falecimento do condutor|2-Manual"}, Programa.Linhas(oLista, "descricao", "tipoEncerramento"))
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oLista.SelecionarLinha(0)
                    Application.DoEvents()
                End Sub)
            ' Selecting that row raised no dialog.
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Endereço Alternativo: a listed address keeps its record, so it can be deactivated, and once
    ' inactive it can't be deactivated again.
    <Fact>
    Public Sub EnderecoAlternativoDesativado()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuEnderecoAlternativo", "frmListaEnderecoAlternativo", sDialogos))
            ' A search with no criteria lists the loaded address, which is active.
            Localiza(oLista, sDialogos)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            ' The active address, number 1, can be deactivated.
            Assert.True(oLista.ItemMenu("btnDesativar").Enabled)
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oLista.ItemMenuClick("btnDesativar")
                    Application.DoEvents()
                End Sub)
            Assert.Contains("Endereço Alternativo desativado com sucesso.", sDialogos)
            ' The desativa call must name address 1, the selected row's record.
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnEnderecoAlternativo.desativa: marked") AndAlso l.Contains("nroIntEnderecoAlternativo=1"))
            ' Once the address is marked inactive, the same row no longer offers deactivation.
            Assert.False(oLista.ItemMenu("btnDesativar").Enabled)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Endereço Alternativo, Novo: a CEP of eight characters that are not all digits (a point typed
    ' in it) is refused, and nothing is sent to the service.
    <Fact>
    Public Sub CepQueNaoSoDigitosRecusado()
        CarregaRegistros()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(Programa.AbreTela(oMDI, "mnuEnderecoAlternativo", "frmListaEnderecoAlternativo", sDialogos))
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEnderecoAlternativo" Then Return False
                    ' The driver JOSE DA SILVA, as the driver search ("...") leaves him chosen.
                    oJanela.GetType.GetField("miCodIndiv", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(oJanela, 5001)
                    ' The name is only shown; the driver is identified by the code set on the
                    ' window just before this line.
                    Programa.Controle(Of Control)(oJanela, "txtCondutor").Text = "JOSE DA SILVA"
                    Programa.Controle(Of prTextBox)(oJanela, "prEndereco").Text = "RUA DO PORTO, 77"
                    Programa.Controle(Of prTextBox)(oJanela, "prMunicipio").Text = "SANTOS"
                    Programa.Controle(Of prTextBox)(oJanela, "prUF").Text = "SP"
                    ' Each key as typed: the box's KeyPress, then the edit it lets through.
                    Dim oCep As TextBox = Programa.Controle(Of TextBox)(Programa.Controle(Of prTextBox)(oJanela, "prCEP"), "TextBox1")
                    ' Eight characters with a point in fifth place, the case the CEP check must
                    ' refuse.
                    For Each c As Char In "0131.010"
                        Dim e As New KeyPressEventArgs(c)
                        ' OnKeyPress is protected, so it is invoked through reflection on the
                        ' inner TextBox, which runs its KeyPress handlers.
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(oCep, {e})
                        ' The character is appended as the handlers left it in e.KeyChar.
                        oCep.Text &= e.KeyChar
                    Next
                    Programa.Controle(Of prTextBox)(oJanela, "prJustificativa").Text = "Endereco de trabalho"
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            ' The save is refused with the CEP message.
            Assert.True(sDialogos.Contains("CEP inválido."), sDialogos)
            ' No inclui reached the address service after the mark, so the refused address was
            ' never sent.
            Assert.DoesNotContain(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnEnderecoAlternativo.inclui"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
