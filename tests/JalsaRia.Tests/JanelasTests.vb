' The windows and controls are created on one thread, one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JanelasTests

    ' Every control of the framework that the modules' designers place, and the framework's own
    ' dialogs that need no session, can be built and laid out.
    <Theory>
    <InlineData(GetType(prLista))>
    <InlineData(GetType(prCombo))>
    <InlineData(GetType(prTextBox))>
    <InlineData(GetType(prDataHora))>
    <InlineData(GetType(prCPFCNPJ))>
    <InlineData(GetType(prUF))>
    <InlineData(GetType(prVeiChassi))>
    <InlineData(GetType(prFrame))>
    <InlineData(GetType(prButton))>
    <InlineData(GetType(prOkCancelarAjuda))>
    <InlineData(GetType(prEditorRTF))>
    <InlineData(GetType(frmEdita_prList))>
    <InlineData(GetType(frmSelecionaData))>
    <InlineData(GetType(FrmRequisitos))>
    <InlineData(GetType(frmSplash))>
    Public Sub ControlesEJanelasSaoCriados(ByVal tipo As Type)
        Using oForm As New Form
            Dim oControle As Control = CType(Activator.CreateInstance(tipo), Control)
            If TypeOf oControle Is Form Then
                CType(oControle, Form).Show()
            Else
                oForm.Controls.Add(oControle)
                oForm.Show()
            End If
            Application.DoEvents()
            Assert.True(oControle.IsHandleCreated)
            oControle.Dispose()
        End Using
    End Sub

    ' A blank first row (an item whose display property is Nothing) shows blank, as on Windows,
    ' and not its type's name.
    <Fact>
    Public Sub LinhaEmBrancoDoComboFicaEmBranco()
        Using oCombo As New prCombo
            oCombo.AddItem(New Object() {New ItemDescrito, New ItemDescrito With {.descricao = "LAUDO MEDICO"}})
            oCombo.DisplayMember = "descricao"
            Dim oLista As ComboBox = oCombo.Controls.OfType(Of ComboBox).First()
            Assert.Equal("", oLista.GetItemText(oLista.Items(0)))
            Assert.Equal("LAUDO MEDICO", oLista.GetItemText(oLista.Items(1)))
        End Using
    End Sub

    ' A selection handler that fails once (its service down) does not stop the combo from
    ' reporting the next selection.
    <Fact>
    Public Sub ComboSegueAvisandoDepoisDeUmErro()
        Using oForm As New Form
            Dim oCombo As New prCombo
            oForm.Controls.Add(oCombo)
            oForm.Show()
            oCombo.AddItem("RS")
            oCombo.AddItem("SC")
            Dim iAvisos As Integer = 0
            AddHandler oCombo.SelectedIndexChanged, Sub()
                                                        iAvisos += 1
                                                        If iAvisos = 1 Then Throw New Exception("Serviço indisponível")
                                                    End Sub
            FechaDialogos(Sub() oCombo.SelectedIndex = 0)
            oCombo.SelectedIndex = 1
            Assert.Equal(2, iAvisos)
        End Using
    End Sub

    Public Class ItemDescrito
        Public Property descricao As String
    End Class

    ' TrataErro opens the error dialog, modal, with the message of the exception.
    <Fact>
    Public Sub AvisoDeErroAbreComAMensagem()
        Dim ex As New Exception("Operação não permitida")
        Dim sDialogos As String = FechaDialogos(Sub() CFunGen.TrataErro(ex))
        Assert.Contains("Operação não permitida", sDialogos)
    End Sub

    ' Runs the action; every modal window that opens meanwhile is closed, and its texts returned.
    Friend Shared Function FechaDialogos(ByVal oAcao As Action) As String
        Dim sDialogos As String = ""
        Dim oGuarda As New Timer With {.Interval = 200}
        AddHandler oGuarda.Tick, Sub()
                                     For Each oJanela As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If oJanela.Modal Then
                                             sDialogos &= TextosDe(oJanela) & vbNewLine
                                             oJanela.Close()
                                         End If
                                     Next
                                 End Sub
        oGuarda.Start()
        Try
            oAcao()
        Finally
            oGuarda.Stop()
        End Try
        Return sDialogos
    End Function

    Private Shared Function TextosDe(ByVal oControle As Control) As String
        Dim sTexto As String = oControle.Text
        For Each oFilho As Control In oControle.Controls
            sTexto &= "|" & TextosDe(oFilho)
        Next
        Return sTexto
    End Function

End Class
