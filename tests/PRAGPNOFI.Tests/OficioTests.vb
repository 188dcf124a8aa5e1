Imports ZALVORO

''' <summary>
''' A new letter, from the driver's consultation (PRILAREN asks the module for it) or from Novo of
''' the letters' search: the user picks its type and fills it, the service prepares the text, and
''' the letter is generated (directly, or from the preview of its PDF) and saved in the letters'
''' folder.
''' </summary>
Public Class OficioTests

    Private Shared ReadOnly msPasta As String = IO.Path.Combine(IO.Path.GetTempPath(), "PRAGPNOFI.Tests.Oficios") & IO.Path.DirectorySeparatorChar

    ' Logs on; the letters' folder of the preferences is an empty folder of the test.
    Private Shared Function Abre() As Programa.MDI
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        If IO.Directory.Exists(msPasta) Then IO.Directory.Delete(msPasta, True)
        IO.Directory.CreateDirectory(msPasta)
        CType(oMDI.objPref.Configuracoes, ConfigGPNED).PastaOficio = msPasta
        Return oMDI
    End Function

    ' Fills the general tab as the user does: the body (Poder Judiciário, its first court), the
    ' subject, the writer's initials, the vocative and the addressee.
    Friend Shared Sub PreencheGeral(ByVal oJanela As Form)
        Dim oTipoOrgao As prCombo = Programa.Controle(Of prCombo)(oJanela, "prTipoOrgao")
        oTipoOrgao.SelectedIndex = oTipoOrgao.IndexOfText("PODER JUDICIARIO")
        Programa.Controle(Of prCombo)(oJanela, "prOrgaoOficial").SelectedIndex = 0
        Programa.Controle(Of prTextBox)(oJanela, "prAssunto").Text = "CNH DO CONDUTOR"
        Programa.Controle(Of prTextBox)(oJanela, "prInicialDR").Text = "OL"
        Programa.Controle(Of prCombo)(oJanela, "prDestVocativo").SelectedIndex = 0
        Programa.Controle(Of prCombo)(oJanela, "prDestinatario").Text = "JUIZ DE DIREITO"
    End Sub

    ' From the driver's consultation: the standard letter opens with the driver; Preparar brings
    ' the text, Gerar stores the letter and saves its PDF in the letters' folder.
    <Fact>
    Public Sub OficioGeradoParaOCondutor()
        Dim oMDI As Programa.MDI = Abre()
        Try
            Dim iLog As Integer = Programa.Chamadas().Length
            Dim sDialogos As String = Programa.FechaDialogos(
                Sub()
                    CType(Programa.Modulo(oMDI), Object).CEspecifica.fShowNovoOficioCondutor("C", 10, "JOSE DA SILVA")
                    Application.DoEvents()
                End Sub)
            Assert.True(sDialogos = "", sDialogos)
            Dim oJanela As Form = oMDI.ActiveMdiChild
            Assert.Equal("frmOficio", oJanela.GetType.Name)
            Assert.Equal("OficioPadrao", Programa.Controle(Of prCombo)(oJanela, "PrTipoOficio").Value)
            Assert.Equal("JOSE DA SILVA", Programa.Controle(Of prTextBox)(oJanela, "txtCondutor").Text)

            sDialogos = Programa.FechaDialogos(
                Sub()
                    PreencheGeral(oJanela)
                    Programa.Controle(Of Button)(oJanela, "btnPreparaOficio").PerformClick()
                    Application.DoEvents()
                End Sub)
            Assert.True(sDialogos = "", sDialogos)
            Assert.Contains("JOSE DA SILVA", Programa.Controle(Of Control)(oJanela, "prEditorRTF").Text)

            sDialogos = Programa.FechaDialogos(
                Sub()
                    Programa.Controle(Of Button)(oJanela, "btnGerarOficio").PerformClick()
                    Application.DoEvents()
                End Sub)
            Assert.Contains("Ofício salvo com sucesso no sistema e na pasta: " & msPasta, sDialogos)
            Assert.True(oJanela.IsDisposed)
            Assert.Single(IO.Directory.GetFiles(msPasta, "Oficio-EVNOLIA-*.pdf"))
            Assert.Contains("codIndivKgid251d=10", Programa.Chamadas(iLog).Single(Function(l) l.Contains("GpnOficio.gera")))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' From Novo of the search: a blank letter is typed by the user; Preview shows the PDF the
    ' service makes of it, and Gerar Ofício of the preview stores it and saves the PDF.
    <Fact>
    Public Sub OficioGeradoDoPreview()
        Dim oMDI As Programa.MDI = Abre()
        Try
            oMDI.AutoModulos.ClickMenu("mnuOficio")
            Application.DoEvents()
            Dim oLista As prLista = Programa.Controle(Of prLista)(oMDI.ActiveMdiChild, "prPesqOficio")
            Dim sDialogos As String = Programa.FechaDialogos(
                Sub()
                    oLista.ItemMenuClick("btnNovo")
                    Application.DoEvents()
                End Sub)
            Assert.True(sDialogos = "", sDialogos)
            Dim oJanela As Form = oMDI.ActiveMdiChild
            Dim oTipo As prCombo = Programa.Controle(Of prCombo)(oJanela, "PrTipoOficio")
            Dim sPdf As String = Nothing
            sDialogos = Programa.FechaDialogos(
                Sub()
                    oTipo.SelectedIndex = oTipo.IndexOf("OficioBranco")
                    Programa.Controle(Of prTextBox)(oJanela, "txtCondutor").Text = "MARIA SOUZA"
                    PreencheGeral(oJanela)
                    Programa.Controle(Of Control)(oJanela, "prEditorRTF").Text = "Solicitamos a CNH da condutora."
                    Programa.Controle(Of Button)(oJanela, "btnPreview").PerformClick()
                End Sub,
                Function(oPreview As Form)
                    If oPreview.GetType.Name <> "frmPreviewOficio" Then Return False
                    sPdf = Programa.Primeiro(Of AxAcroPDFLib.AxAcroPDF)(oPreview).src
                    Programa.ClicaDepois(oPreview, "btnGerarOficio")
                    Return True
                End Function)
            Assert.Contains("Ofício salvo com sucesso no sistema e na pasta: " & msPasta, sDialogos)
            Assert.StartsWith("%PDF", IO.File.ReadAllText(sPdf))
            Assert.True(oJanela.IsDisposed)
            Assert.Single(IO.Directory.GetFiles(msPasta, "Oficio-EVNOLIA-*.pdf"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' The visible name of each field of a tab of the letter (the tab is shown to read them).
    Private Shared Function Campos(ByVal oJanela As Form, ByVal sAba As String) As String()
        Dim oAbas As TabControl = Programa.Controle(Of TabControl)(oJanela, "tabCriterios")
        Dim oAba As TabPage = oAbas.TabPages(sAba)
        If oAba Is Nothing Then Return {}
        oAbas.SelectedTab = oAba
        Application.DoEvents()
        Return oAba.Controls.Cast(Of Control).Where(Function(c) c.Visible).OrderBy(Function(c) c.Top * 10000 + c.Left).Select(Function(c) c.Name).ToArray()
    End Function

    ' Each type of letter shows the fields and tabs its group asks for, laid out from the top; a
    ' body typed as free text (Outros) asks for its address too.
    <Fact>
    Public Sub CamposSeguemOTipoDeOficio()
        Dim oMDI As Programa.MDI = Abre()
        Try
            Dim sDialogos As String = Programa.FechaDialogos(
                Sub()
                    CType(Programa.Modulo(oMDI), Object).CEspecifica.fShowNovoOficioCondutor("C", 10, "JOSE DA SILVA")
                    Application.DoEvents()
                End Sub)
            Dim oJanela As Form = oMDI.ActiveMdiChild
            Dim oTipo As prCombo = Programa.Controle(Of prCombo)(oJanela, "PrTipoOficio")
            Dim aGeral = {"txtCondutor", "btnPesqCondutor", "prTipoOrgao", "prOrgaoOficial", "prAssunto", "prAssinatura", "prInicialDR", "prDestVocativo", "prDestinatario"}

            Assert.Equal(aGeral, Campos(oJanela, "tabGeral"))
            Assert.Equal({"prDataSolicitada", "prSedex"}, Campos(oJanela, "tabParametros"))
            Assert.Empty(Campos(oJanela, "tabProcesso"))
            Assert.Equal(New Drawing.Point(5, 10), Programa.Controle(Of Control)(oJanela, "txtCondutor").Location)
            Assert.Equal(60, Programa.Controle(Of Control)(oJanela, "prAssunto").Top)

            oTipo.SelectedIndex = oTipo.IndexOf("OfMedAdmDJud")
            Application.DoEvents()
            Assert.Equal(aGeral, Campos(oJanela, "tabGeral"))
            Assert.Empty(Campos(oJanela, "tabParametros"))
            Assert.Equal({"prNroProcesso"}, Campos(oJanela, "tabProcesso"))

            Dim oTipoOrgao As prCombo = Programa.Controle(Of prCombo)(oJanela, "prTipoOrgao")
            oTipoOrgao.SelectedIndex = oTipoOrgao.IndexOfText("Outros")
            Application.DoEvents()
            Assert.Equal({"txtCondutor", "btnPesqCondutor", "prTipoOrgao", "prOrgaoOficial", "prEndereco", "prMunicipio", "prUf", "prCep",
                          "prAssunto", "prAssinatura", "prInicialDR", "prDestVocativo", "prDestinatario"}, Campos(oJanela, "tabGeral"))
            Assert.Equal(110, Programa.Controle(Of Control)(oJanela, "prAssunto").Top)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A field the type requires and the user left empty stops the preparation: the user is told
    ' which, and the service is not called.
    <Fact>
    Public Sub CampoObrigatorioVazioNaoPreparaOOficio()
        Dim oMDI As Programa.MDI = Abre()
        Try
            Programa.FechaDialogos(
                Sub()
                    CType(Programa.Modulo(oMDI), Object).CEspecifica.fShowNovoOficioCondutor("C", 10, "JOSE DA SILVA")
                    Application.DoEvents()
                End Sub)
            Dim oJanela As Form = oMDI.ActiveMdiChild
            Dim iLog As Integer = Programa.Chamadas().Length
            Dim sDialogos As String = Programa.FechaDialogos(
                Sub()
                    PreencheGeral(oJanela)
                    Programa.Controle(Of prCombo)(oJanela, "prDestVocativo").SelectedIndex = -1
                    Programa.Controle(Of Button)(oJanela, "btnPreparaOficio").PerformClick()
                    Application.DoEvents()
                End Sub)
            Assert.Contains("Destinatário/Vocativo deve ser informado.", sDialogos)
            Assert.DoesNotContain(Programa.Chamadas(iLog), Function(l) l.Contains("GpnOficio.prepara"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
