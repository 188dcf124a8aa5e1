Imports ZALVORO

''' <summary>
''' Ofício → Ofício: what the search does with a letter listed (Enviar E-mail, Visualizar, Cancelar).
''' </summary>
Public Class UsoDoOficioTests

    ' Opens the letters' search, fills its criteria as the user does, searches and selects the
    ' first letter listed.
    Private Shared Function Localiza(ByVal oMDI As Programa.MDI, ByVal oCriterios As Action(Of Form)) As prLista
        oMDI.AutoModulos.ClickMenu("mnuOficio")
        Application.DoEvents()
        Dim oJanela As Form = oMDI.ActiveMdiChild
        oCriterios(oJanela)
        ' The search list is a control inside the letters' window, not the window itself.
        Dim oLista As prLista = Programa.Controle(Of prLista)(oJanela, "prPesqOficio")
        Dim sDialogos As String = Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
        ' The search must find at least one letter. Otherwise the dialogs' texts are shown as the
        ' reason.
        Assert.True(oLista.ContaItens() > 0, sDialogos)
        ' The row is selected because the list's item buttons act on the selected letter.
        Programa.Controle(Of DataGridView)(oLista, "dgvLista").Rows(0).Selected = True
        Return oLista
    End Function

    Private Shared Function PeloCodigo(ByVal sCodigo As String) As Action(Of Form)
        ' The returned Action keeps sCodigo and types it into the code field of whichever window
        ' it is given.
        Return Sub(oJanela) Programa.Controle(Of prTextBox)(oJanela, "prCodOficio").Text = sCodigo
    End Function

    ' A letter written with its addressee/vocative and generated: its e-mail opens with that
    ' vocative.
    <Fact>
    Public Sub OEmailDoOficioAbreComSeuVocativo()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Programa.FechaDialogos(Sub()
                                       ' The module is cast to Object so CEspecifica is reached
                                       ' late-bound. The driver number 77 given here is the one
                                       ' the search below puts in txtCondutor's Tag, so it finds
                                       ' this very letter.
                                       CType(Programa.Modulo(oMDI), Object).CEspecifica.fShowNovoOficioCondutor("C", 77, "MARIA SOUZA")
                                       Application.DoEvents()
                                   End Sub)
            Dim oOficio As Form = oMDI.ActiveMdiChild
            Dim sVocativo As String = Nothing
            Programa.FechaDialogos(Sub()
                                       OficioTests.PreencheGeral(oOficio)
                                       ' The vocative is read after PreencheGeral has chosen it
                                       ' and before the letter is prepared and generated, so it is
                                       ' the one the letter carries.
                                       sVocativo = Programa.Controle(Of prCombo)(oOficio, "prDestVocativo").Text
                                       Programa.Clica(oOficio, "btnPreparaOficio")
                                       Programa.Clica(oOficio, "btnGerarOficio")
                                   End Sub)
            Dim oLista As prLista = Localiza(oMDI, Sub(oJanela) Programa.Controle(Of prTextBox)(oJanela, "txtCondutor").Tag = 77)

            Dim sCorpo As String = Nothing
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEnviarEmail"),
                                               Function(oJanela As Form)
                                                   ' The callback only reads the body of the e-mail
                                                   ' window and returns False, as it does for every
                                                   ' other window.
                                                   If oJanela.Name <> "frmEmail" Then Return False
                                                   sCorpo = Programa.Controle(Of Control)(oJanela, "prCorpo").Text
                                                   Return False
                                               End Function)
            Assert.True(sCorpo IsNot Nothing, sDialogos)
            ' The body must start with the vocative followed by a semicolon. For example, "Prezado
            ' Senhor" gives a body starting "Prezado Senhor;".
            Assert.StartsWith(sVocativo & ";", sCorpo)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Visualizar writes the letter's stored document and, with no program here to open a PDF,
    ' tells where it was written.
    <Fact>
    Public Sub VisualizarDizOndeODocumentoFoiGravado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Localiza(oMDI, PeloCodigo("00001-2024"))
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnVisualizar"))
            ' The greedy ".+" takes everything after "Arquivo gerado: " up to ".pdf", so a path
            ' with spaces is still captured whole.
            Dim oArquivo = Text.RegularExpressions.Regex.Match(sDialogos, "Arquivo gerado: (.+\.pdf)")
            Assert.True(oArquivo.Success, sDialogos)
            ' A PDF file begins with the text "%PDF", so this checks that the file written is a
            ' PDF, not just that a path was named.
            Assert.StartsWith("%PDF", IO.File.ReadAllText(oArquivo.Groups(1).Value))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' Cancelar, confirmed, keeps the letter: a new search lists it as cancelled.
    <Fact>
    Public Sub OficioCanceladoContinuaListadoComoCancelado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oLista As prLista = Localiza(oMDI, PeloCodigo("00002-2024"))
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnCancelar"),
                                               Function(oJanela As Form)
                                                   Dim oSim = oJanela.Controls.OfType(Of Button).FirstOrDefault(Function(b) {"Yes", "Sim"}.Contains(b.Text.Replace("&", "")))
                                                   If oSim Is Nothing Then Return False
                                                   oJanela.BeginInvoke(New Action(AddressOf oSim.PerformClick))
                                                   Return True
                                               End Function)
            Assert.Contains("Registro cancelado com sucesso!", sDialogos)

            ' The same search is run again, and the cancelled letter must still be its first row,
            ' now with situacao CANCELADO.
            Programa.FechaDialogos(Sub() Programa.Clica(oLista, "btnLocalizar"))
            Assert.Equal("CANCELADO", oLista("situacao", 0))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A letter with no driver (one to a body): Editar opens it with the driver's field free for
    ' typing and the letter's other fields filled all the same; so does a module that hands such a
    ' letter to a new one.
    <Fact>
    Public Sub OficioSemCondutorPreencheOsDemaisCampos()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            ' The letter is created directly through the service with no driver, and its Sedex
            ' number is what the search below uses to find it.
            EmailTests.ServicoOficio().gera(New GpnOficioWS.oficioED With {.siglaOficio = "OficioPadrao", .nroSedex = "SX0001BR", .nomeDestinatario = "DR ANA LIMA",
                                                                          .clienteAssinatura = "GPN", .usuarioAssinatura = "1234567"})
            Dim oLista As prLista = Localiza(oMDI, Sub(oJanela) Programa.Controle(Of prTextBox)(oJanela, "prSedex").Text = "SX0001BR")
            sDialogos = Programa.FechaDialogos(Sub() oLista.ItemMenuClick("btnEditar"))
            Dim oOficio As Form = oMDI.ActiveMdiChild
            ' Without a driver on the letter, the driver's field must be open for typing, not
            ' read-only.
            Assert.False(Programa.Controle(Of prTextBox)(oOficio, "txtCondutor").ReadOnly, sDialogos)
            Assert.Equal("DR ANA LIMA", Programa.Controle(Of prCombo)(oOficio, "prDestinatario").Text)

            ' fCarregaOficio is called late-bound with a record holding only the addressee, which
            ' must still reach the new letter's addressee field.
            sDialogos = Programa.FechaDialogos(Sub() CType(Programa.Modulo(oMDI), Object).CEspecifica.fCarregaOficio("OficioPadrao", New GpnOficioWS.oficioED With {.nomeDestinatario = "DR ANA LIMA"}))
            Assert.True(Programa.Controle(Of prCombo)(oMDI.ActiveMdiChild, "prDestinatario").Text = "DR ANA LIMA", sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
