Imports ZALVORO

''' <summary>
''' The e-mail of a case (PRILAREN's Verificar Prontuário asks the module for it): the user writes
''' it and OK sends it through the e-mail service.
''' </summary>
Public Class EmailTests

    <Fact>
    Public Sub EmailEnviado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim iLog As Integer = Programa.Chamadas().Length
            Dim oProcesso As New GpnProcessoPenalidadeWS.pesquisaProcessoED With {.codProcessoPenalidade = 1001, .codTipoProcessoPenalidade = 1}
            Dim oJanelaEmail As Form = Nothing
            sDialogos = Programa.FechaDialogos(
                Sub() CType(Programa.Modulo(oMDI), Object).CEspecifica.fCarregaEmail("CFC", oProcesso),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEmail" Then Return False
                    oJanelaEmail = oJanela
                    Programa.Controle(Of prTextBox)(oJanela, "prPara").Text = "cfc@example.org"
                    Programa.Controle(Of prCombo)(oJanela, "prRemetente").Text = "protocolo@example.org"
                    Programa.Controle(Of prTextBox)(oJanela, "prCC").Text = "protocolo@example.org, arquivo@example.org"
                    Programa.Controle(Of prTextBox)(oJanela, "prAssunto").Text = "Processo 1001"
                    Programa.Controle(Of Control)(oJanela, "prCorpo").Text = "Segue a carta."
                    Programa.ClicaDepois(oJanela, "btnOK")
                    Return True
                End Function)
            Assert.True(sDialogos.Contains("Email enviado com sucesso!"), sDialogos)
            Assert.Equal({"1001"}, Programa.Controle(Of ListBox)(oJanelaEmail, "lstProcessos").Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
            Assert.Contains(Programa.Chamadas(iLog), Function(l) l.Contains("GpnEmail.enviarEmailPorTipo"))
        Finally
            oMDI.Dispose()
        End Try
    End Sub

    ' A client of the letters' service with the session, as the module makes it (to store the
    ' tests' own letters).
    Friend Shared Function ServicoOficio() As GpnOficioWS.GpnOficioRNImplClient
        Dim oWS As New GpnOficioWS.GpnOficioRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnOficio"))
        CGpnGen.gSubSetaDadosSessao(oWS)
        Return oWS
    End Function

    ' The e-mail of the letter still to send of a case: of its letters, one already sent and one
    ' not, the one not sent opens, whatever its place in the list.
    <Fact>
    Public Sub EmailDoOficioPendenteAbreOOficioNaoEnviado()
        Dim sDialogos As String = ""
        Dim oMDI As Programa.MDI = Programa.Abre(sDialogos)
        Try
            Dim oWS As GpnOficioWS.GpnOficioRNImplClient = ServicoOficio()
            Dim aOficios = {"CONDUTOR DO ENVIADO", "CONDUTOR DO PENDENTE"}.Select(
                Function(sNome) oWS.gera(New GpnOficioWS.oficioED With {.codProcessoPenalidade = 1077, .codProcessoPenalidadeSpecified = True,
                                                                       .siglaOficio = "OficioPadrao", .nomeCondutor = sNome, .destVocativo = "SENHOR JUIZ"})).ToArray()
            oWS.confirmaEmailEnviado(New GpnOficioWS.oficioED With {.nroIntOficio = aOficios(0).nroIntOficio, .nroIntOficioSpecified = True,
                                                                   .codGddSituacOfi = CGpnGen.e_gddSituacOfi.OfiEmailEnviado, .codGddSituacOfiSpecified = True})
            Dim sAssunto As String = Nothing
            sDialogos = Programa.FechaDialogos(
                Sub() CType(Programa.Modulo(oMDI), Object).CEspecifica.fCarregaEmailOficio(New GpnOficioWS.oficioED With {.codProcessoPenalidade = 1077}),
                Function(oJanela As Form)
                    If oJanela.GetType.Name <> "frmEmail" Then Return False
                    sAssunto = Programa.Controle(Of prTextBox)(oJanela, "prAssunto").Text
                    Return False
                End Function)
            Assert.True(sAssunto = "CONDUTOR DO PENDENTE", sAssunto & " | " & sDialogos)
        Finally
            oMDI.Dispose()
        End Try
    End Sub

End Class
