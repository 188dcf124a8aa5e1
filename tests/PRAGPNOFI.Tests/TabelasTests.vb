Imports ZALVORO

''' <summary>
''' Each table of the Tabelas menu: Novo in its list opens the edit window, OK saves the record
''' through the service, and the saved record joins the list.
''' </summary>
Public Class TabelasTests

    ' Opens the menu's list, clicks Novo, lets preenche fill the edit window and clicks its OK;
    ' returns the list and the dialogs' texts.
    Private Shared Function Inclui(ByVal oMDI As Programa.MDI, ByVal sMenu As String, ByVal sJanela As String, ByVal sBotaoOK As String,
                                   ByVal preenche As Action(Of Form), ByRef iAntes As Integer) As prLista
        Dim sDialogos As String = ""
        oMDI.AutoModulos.ClickMenu(sMenu)
        Application.DoEvents()
        ' DoEvents lets the window opened by the menu click become the active MDI child, and the
        ' first prLista found in it is the table's list.
        Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.ActiveMdiChild)
        ' The count is taken before Novo, so callers can check that exactly one record was added
        ' and read it at index iAntes. With 3 rows before, the new record is ItemED(3) and the
        ' count becomes 4.
        iAntes = oLista.ContaItens()
        ' Only a window whose type name is sJanela is filled and confirmed. Any other window gets
        ' False from the callback. The OK click goes to ClicaDepois only after preenche has set
        ' the fields.
        sDialogos = Programa.FechaDialogos(
            Sub() oLista.ItemMenuClick("btnNovo"),
            Function(oJanela As Form)
                If oJanela.GetType.Name <> sJanela Then Return False
                preenche(oJanela)
                Programa.ClicaDepois(oJanela, sBotaoOK)
                Return True
            End Function)
        ' The dialogs' texts are the assert's message, so a failed save shows what the program
        ' said instead of the success notice.
        Assert.True(sDialogos.Contains("com sucesso"), sDialogos)
        Return oLista
    End Function

    <Fact>
    Public Sub SetorIncluido()
        Dim sDialogos As String = "", iAntes As Integer
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' The sector window's OK button is named prOk, while the other tables' windows use
            ' btnOK.
            Dim oLista As prLista = Inclui(oMDI, "mnuTabSetor", "frmSetor", "prOk",
                Sub(oJanela)
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "ARQUIVO"
                    Programa.Controle(Of prTextBox)(oJanela, "prEmail").Text = "arquivo@example.org"
                End Sub, iAntes)
            Assert.Equal(iAntes + 1, oLista.ContaItens())
            ' The new record is the one appended at the end of the list. A nroIntSetor above zero
            ' shows that the service gave it a number.
            Dim oSetor As GpnSetorWS.setorED = oLista.ItemED(iAntes)
            Assert.Equal("ARQUIVO", oSetor.descricao)
            Assert.Equal("arquivo@example.org", oSetor.email)
            Assert.True(oSetor.nroIntSetor > 0)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DestinatarioVocativoIncluido()
        Dim sDialogos As String = "", iAntes As Integer
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Inclui(oMDI, "mnuDestinatarioVocativo", "frmDestinatarioVocativo", "btnOK",
                Sub(oJanela)
                    Programa.Controle(Of prTextBox)(oJanela, "prVocativo").Text = "Excelentíssimo Senhor"
                    Programa.Controle(Of prTextBox)(oJanela, "prDestinatario").Text = "Juiz de Direito"
                End Sub, iAntes)
            Assert.Equal(iAntes + 1, oLista.ContaItens())
            Dim oDest As GpnDestinatarioVocativoWS.destinatarioVocativoED = oLista.ItemED(iAntes)
            Assert.Equal("Excelentíssimo Senhor", oDest.vocativo)
            ' The test never sets indAtivo, so this checks that a record created through Novo
            ' comes back active.
            Assert.Equal("S", oDest.indAtivo)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TipoOrgaoOficialIncluido()
        Dim sDialogos As String = "", iAntes As Integer
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Inclui(oMDI, "mnuTabTpOrgaoOficial", "frmTipoOrgaoOficial", "btnOK",
                Sub(oJanela)
                    Programa.Controle(Of prTextBox)(oJanela, "prSigla").Text = "DP"
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "DEFENSORIA PUBLICA"
                End Sub, iAntes)
            Assert.Equal(iAntes + 1, oLista.ContaItens())
            Dim oTipo As GpnTipoOrgaoOficialWS.tipoOrgaoOficialED = oLista.ItemED(iAntes)
            Assert.Equal("DEFENSORIA PUBLICA", oTipo.descricao)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OrgaoOficialIncluido()
        Dim sDialogos As String = "", iAntes As Integer
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Inclui(oMDI, "mnuOrgaoOficial", "frmOrgaoOficial", "btnOK",
                Sub(oJanela)
                    ' Index 0 picks the first type of organ in the combo, so the service's data
                    ' must list at least one type.
                    Programa.Controle(Of prCombo)(oJanela, "prTipoOrgao").SelectedIndex = 0
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "1A VARA CRIMINAL"
                    Programa.Controle(Of prTextBox)(oJanela, "prEmail").Text = "vara@example.org"
                End Sub, iAntes)
            Assert.Equal(iAntes + 1, oLista.ContaItens())
            ' The list of official organs holds varaED records, so the record is cast to that
            ' type.
            Dim oVara As GpnVaraWS.varaED = oLista.ItemED(iAntes)
            Assert.Equal("1A VARA CRIMINAL", oVara.descricao)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A sector's e-mail must be a valid address: OK with an invalid one says so and saves
    ' nothing.
    <Fact>
    Public Sub SetorComEmailInvalidoNaoEIncluido()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            oMDI.AutoModulos.ClickMenu("mnuTabSetor")
            Application.DoEvents()
            Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.ActiveMdiChild)
            ' The number of calls logged so far. Chamadas(iLog) then returns only the calls made
            ' after this point, so only this Novo and OK are searched for an insert.
            Dim iLog As Integer = Programa.Chamadas().Length
            sDialogos = Programa.FechaDialogos(
                Sub() oLista.ItemMenuClick("btnNovo"),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmSetor" Then Return False
                    Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "ARQUIVO"
                    ' This address has no dot after the "@", and the test expects the window to
                    ' reject it before any call to the service.
                    Programa.Controle(Of prTextBox)(oJanela, "prEmail").Text = "arquivo@example"
                    Programa.ClicaDepois(oJanela, "prOk")
                    Return True
                End Function)
            Assert.Contains("Email inválido", sDialogos)
            Assert.DoesNotContain(Programa.Chamadas(iLog), Function(l) l.Contains("GpnSetor.inclui"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Deleting (deactivating) a row of a table when the service does not answer: the row stays
    ' listed and its record active, so a later edit does not save it inactive.
    <Fact>
    Public Sub ExclusaoQueFalhouDeixaORegistroAtivo()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        ' ZALVORO's settings are reached by reflection on My.MySettings.Default, a shared
        ' property, hence GetValue(Nothing). As an ApplicationSettingsBase, they can be written by
        ' setting name.
        Dim oConfig As Configuration.ApplicationSettingsBase = GetType(CGpnGen).Assembly.GetType("ZALVORO.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Try
            ' Each pair is a table's menu and the button that removes a row in that list. The
            ' organ list deactivates rather than deletes.
            For Each aTabela As String() In {({"mnuDestinatarioVocativo", "btnExcluir"}), ({"mnuOrgaoOficial", "btnDesativar"}), ({"mnuTabTpOrgaoOficial", "btnExcluir"})}
                oMDI.AutoModulos.ClickMenu(aTabela(0))
                Application.DoEvents()
                Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.ActiveMdiChild)
                ' A list that has criteria shows no rows until Localizar runs, so the search is
                ' run first and its dialogs are closed.
                If oLista.TemCriterios Then Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
                ' The first row is selected because Excluir and Desativar act on the selected row.
                ' This needs the service's data to hold at least one row per table.
                Programa.Controle(Of DataGridView)(oLista, "dgvLista").Rows(0).Selected = True
                ' This is a reference to the listed record itself, so its indAtivo can be checked
                ' after the failed call.
                Dim oRegistro As Object = oLista.ItemED(0)
                Dim iAntes As Integer = oLista.ContaItens()
                ' Nothing answers at this address: the service's call fails.
                For Each sNome As String In {"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}
                    ' All three service addresses are changed, so whichever one the client reads
                    ' leads nowhere.
                    oConfig(sNome) = "http://127.0.0.1:9/"
                Next
                sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick(aTabela(1)),
                                                   Function(oJanela As Form)
                                                       ' The confirmation is found by its Yes/Sim button.
                                                       ' The "&" is stripped from the caption because it
                                                       ' marks a keyboard shortcut.
                                                       Dim oSim = oJanela.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                                                       If oSim Is Nothing Then Return False
                                                       ' BeginInvoke posts the click, so it runs after the
                                                       ' callback has returned True, not inside it.
                                                       oJanela.BeginInvoke(New Action(AddressOf oSim.PerformClick))
                                                       Return True
                                                   End Function)
                ' Programa.Servidor is called after each table and again in Finally, so a failed
                ' assert is also followed by it.
                Programa.Servidor()
                Assert.Equal(iAntes, oLista.ContaItens())
                ' If the failed call had marked the record inactive before answering, indAtivo
                ' would no longer be "S" and a later edit would save it that way.
                Assert.True(oRegistro.indAtivo = "S", aTabela(0) & ": " & sDialogos)
            Next
        Finally
            Programa.Servidor()
            oMDI.Dispose()
        End Try
    End Sub

    ' Editing a row of a table when the service does not answer, then leaving the window: the
    ' row's record keeps its saved values, so Detalhes and a later edit don't show the unsaved ones.
    <Fact>
    Public Sub AlteracaoQueFalhouDeixaORegistro()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Dim oConfig As Configuration.ApplicationSettingsBase = GetType(CGpnGen).Assembly.GetType("ZALVORO.My.MySettings").GetProperty("Default").GetValue(Nothing)
        Try
            For Each aTabela As String() In {({"mnuTabTpOrgaoOficial", "frmTipoOrgaoOficial", "btnOK"}), ({"mnuOrgaoOficial", "frmOrgaoOficial", "btnOK"}), ({"mnuTabSetor", "frmSetor", "prOk"})}
                oMDI.AutoModulos.ClickMenu(aTabela(0))
                Application.DoEvents()
                Dim oLista As prLista = Programa.Primeiro(Of prLista)(oMDI.ActiveMdiChild)
                If oLista.TemCriterios Then Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
                Programa.Controle(Of DataGridView)(oLista, "dgvLista").Rows(0).Selected = True
                Dim oRegistro As Object = oLista.ItemED(0)
                ' The saved description is kept before Editar. The record is the list's own
                ' object, so an edit written into it before the save would change it.
                Dim sDescricao As String = oRegistro.descricao
                sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"),
                                                   Function(oJanela As Form)
                                                       If oJanela.GetType.Name <> aTabela(1) Then Return False
                                                       ' The address is broken only once the edit window is
                                                       ' open, so loading the record still reaches the
                                                       ' service and only the OK's save fails.
                                                       Programa.Controle(Of prTextBox)(oJanela, "prDescricao").Text = "NAO GRAVADO"
                                                       ' Nothing answers at this address: the save fails.
                                                       For Each sNome As String In {"EnderecoServicosProducao", "EnderecoServicosDesenvolvimento", "EnderecoServicosHomologacao"}
                                                           oConfig(sNome) = "http://127.0.0.1:9/"
                                                       Next
                                                       Programa.ClicaDepois(oJanela, aTabela(2))
                                                       Return True
                                                   End Function)
                Programa.Servidor()
                ' The failed save must be reported as the server being unavailable, not pass
                ' silently.
                Assert.Contains("Servidor indisponível", sDialogos)
                Assert.True(sDescricao = oRegistro.descricao, aTabela(0) & ": " & sDialogos)
            Next
        Finally
            Programa.Servidor()
            oMDI.Dispose()
        End Try
    End Sub

End Class
