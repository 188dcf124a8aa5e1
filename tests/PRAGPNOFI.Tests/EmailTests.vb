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

End Class
