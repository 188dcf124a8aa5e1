Imports ZALVORO.GpnProcessoPenalidadeWS

''' <summary>
''' The case search (Processo Penalidade): a case found by its code, its details, and the rules of
''' the search screen's events.
''' </summary>
Public Class PesquisaTests

    ' The list's Localizar (BotaoLocalizarEnvia) sends the code typed on the case tab to the
    ' service's search, and lists the case it finds.
    <Fact>
    Public Sub ProcessoPesquisadoPeloCodigo()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            Programa.Controle(Of prCombo)(oPesquisa, "cmbCodProcPen").Text = CStr(Dados.CodProcesso)
            Dim iLinhas As Integer = Programa.Chamadas().Length
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    Programa.Controle(Of Button)(oLista, "btnLocalizar").PerformClick()
                    Application.DoEvents()
                End Sub)
            Assert.Contains(Programa.Chamadas(iLinhas), Function(l) l.Contains("GpnProcessoPenalidade.pesquisaProcessoPenalidade") AndAlso l.Contains("{codProcessoPenalidade=1001 abaPesquisa=ABA_IDENTIFICACAO}"))
            Assert.True(sDialogos = "", sDialogos)
            Assert.Equal(1, oLista.ContaItens())
            Assert.Equal(Dados.CodProcesso, CType(oLista.ItemED(0), pesquisaProcessoED).codProcessoPenalidade)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Selecting a listed case enables its menu (SelectionChanged); its Detalhes... (MenuClick) opens
    ' the case's details with the stages and events the service holds.
    <Fact>
    Public Sub ProcessoDetalhado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            oLista.AddElemento(Dados.Processo(), True)
            oLista.SelecionarLinha(0)
            Application.DoEvents()
            Assert.True(oLista.ItemMenu("btnDetalhes").Enabled)
            Assert.True(oLista.ItemMenu("btnHistorico").Enabled)

            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oLista.ItemMenuClick("btnDetalhes")
                    Application.DoEvents()
                End Sub)
            Assert.True(oMDI.MdiChildren.Any(Function(f) f.GetType.Name = "frmDetalhesProcesso"), sDialogos)
            Dim oDetalhes As Form = oMDI.MdiChildren.Single(Function(f) f.GetType.Name = "frmDetalhesProcesso")
            ' The window's own GroupBox1 (the identification panel it shows holds another).
            Assert.Contains("1001/2024", Programa.Controle(Of SplitContainer)(oDetalhes, "SplitContainer1").Panel1.Controls("GroupBox1").Text)
            Dim oEtapas As TreeNode = Programa.Controle(Of TreeView)(oDetalhes, "treeMenu").Nodes("nodoEtapas")
            Assert.Equal("Instauração", oEtapas.Nodes(0).Text)
            Assert.Contains("INSTAURACAO PROCESSO", oEtapas.Nodes(0).Nodes(0).Text)
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' With nothing selected, the case actions are off; clearing the driver's name drops his code
    ' (txtCodutor.TextChanged); the origin of the measure is a criterion of case type 13 only
    ' (cboTPP.SelectedIndexChanged), filled from the service.
    <Fact>
    Public Sub CriteriosSeguemOsEventosDaTela()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oPesquisa As Form = Programa.AbreTela(oMDI, "mnuProcessoPenalidade", "frmPesquisaPenalidade", sDialogos)
            Dim oLista As prLista = Programa.Controle(Of prLista)(oPesquisa, "prLista")
            Assert.False(oLista.ItemMenu("btnConsultaProcesso").Enabled, "btnConsultaProcesso")

            Dim oCondutor As prTextBox = Programa.Controle(Of prTextBox)(oPesquisa, "txtCodutor")
            oCondutor.Text = "JOSE DA SILVA"
            oCondutor.Tag = 5001
            oCondutor.Text = ""
            Assert.Null(oCondutor.Tag)

            sDialogos &= Programa.FechaDialogos(
                Sub()
                    Programa.Controle(Of TabControl)(oPesquisa, "tabCriterios").SelectedIndex = 1
                    Application.DoEvents()
                End Sub)
            Dim oTipo As prCombo = Programa.Controle(Of prCombo)(oPesquisa, "cboTPP")
            Dim oOrigem As prCombo = Programa.Controle(Of prCombo)(oPesquisa, "cboOrigem")
            sDialogos &= Programa.FechaDialogos(
                Sub()
                    oTipo.SelectedIndex = oTipo.IndexOf(13)
                    Application.DoEvents()
                End Sub)
            Assert.True(oOrigem.Enabled, sDialogos)
            Assert.Equal(2, oOrigem.ItensCount)
            oTipo.SelectedIndex = oTipo.IndexOf(1)
            Assert.False(oOrigem.Enabled)
            Assert.True(sDialogos = "", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
