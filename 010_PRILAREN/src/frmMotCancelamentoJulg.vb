' Lets a user create, edit or view one cancellation-reason record, then saves it through a web
' service client. CarregaForm copies the caller's record into the form's field, fills the controls
' from it, sets up the screen for mode "I", "A" or "D", and shows the form modally. The OK click
' validates the input, calls the service and sets the success flag that CarregaForm returns once
' the form closes.
Imports JalsaRia
Imports System.Windows.Forms
Imports ZALVORO
Imports ZALVORO.GpnMotivoCancelamentoJulgamentoWS

Public Class frmMotCancelamentoJulg

    Dim msFuncao As String = ""
    Dim mbOK As Boolean = False
    Dim moMotCancelJulg As New GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED

    Public Function CarregaForm(ByVal oMotCancelJulg As GpnMotivoCancelamentoJulgamentoWS.motivoCancelamentoJulgamentoED, ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao
            ' PopulaTela reads the field, so this copy has to happen before it is called.
            CFunGen.ClonarObjeto(moMotCancelJulg, oMotCancelJulg)

            PopulaTela()

            ' Any other mode value never shows the form, so the call returns False.
            Select Case msFuncao
                Case "I"
                    ' A new record has no status or audit data yet, so those rows are hidden.
                    Text = "Novo Motivo Cancelamento de Julgamento"
                    Me.Height = 171
                    prDescricao.Visible = True
                    prSituacao.Visible = False
                    prOperador.Visible = False
                    prUltimaAlteracao.Visible = False
                    goGeral.ShowForm(Me, True)
                Case "A"
                    Text = "Editar Motivo Cancelamento de Julgamento"
                    prSituacao.ReadOnly_ = True
                    goGeral.ShowForm(Me, True)
                Case "D"
                    Text = "Detalhes do Motivo Cancelamento de Julgamento"
                    prDescricao.ReadOnly_ = True
                    prSituacao.ReadOnly_ = True
                    prOK.OKText = "Fechar"
                    goGeral.ShowForm(Me, True)
            End Select

            ' This is True only if a save in prOK_OKClick finished without an exception.
            Return mbOK
        Catch oExcept As Exception
            Throw New Exception(oExcept.Message, oExcept)
        End Try
    End Function

    Public Sub PopulaTela()
        Try
            prDescricao.Text = moMotCancelJulg.descricao
            ' Only "S" shows as active; any other value, including Nothing, shows "Inativa".
            prSituacao.Text = IIf(moMotCancelJulg.indAtivo = "S", "Ativa", "Inativa")

            ' With no audit block, the operator and last-change labels are left unchanged.
            If Not moMotCancelJulg.controlePropriedades Is Nothing Then
                prOperador.Text = moMotCancelJulg.controlePropriedades.ctrOrgAtu & "/" & moMotCancelJulg.controlePropriedades.ctrUsuAtu
                prUltimaAlteracao.Text = moMotCancelJulg.controlePropriedades.ctrDthAtu
            End If
        Catch oExcept As Exception
            Throw New Exception(oExcept.Message, oExcept)
        End Try
    End Sub

    Private Function Validar() As Boolean
        Try
            ' In details mode the OK button reads "Fechar", so it only closes the form and never
            ' reaches the service.
            If msFuncao = "D" Then
                Me.Close()
                Return False
            End If

            If prDescricao.Text.Trim = "" Then
                goGeral.FunGen.Aviso("Descrição deve ser informado.", Nothing)
                Return False
            End If

            Return True
        Catch ex As Exception
            ' After TrataErro the function returns its default, False, so nothing is saved.
            CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Dim sError As String = ""

        Try
            If Validar() Then
                ' A new client is made on each click, and the Finally block closes it even if the
                ' call fails.
                Dim oGpnRN As New GpnMotivoCancelamentoJulgamentoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnMotivoCancelamentoJulgamento"))
                Try
                    CGpnGen.gSubSetaDadosSessao(oGpnRN)

                    moMotCancelJulg.descricao = prDescricao.Text.Trim

                    If Me.msFuncao = "I" Then
                        moMotCancelJulg.indAtivo = "S"
                        moMotCancelJulg = oGpnRN.inclui(moMotCancelJulg)
                        goGeral.FunGen.Aviso("Motivo de cancelamento incluído com sucesso.", Nothing)

                    ElseIf Me.msFuncao = "A" Then
                        ' Without this flag the key is left out of the serialized request.
                        moMotCancelJulg.nroIntMotCancJulgSpecified = True
                        oGpnRN.altera(moMotCancelJulg)
                        goGeral.FunGen.Aviso("Motivo de cancelamento alterado com sucesso.", Nothing)
                    End If

                    ' If the service throws, this line is skipped, TrataErro reports the error and
                    ' the form stays open.
                    mbOK = True
                Finally
                    CGpnGen.FechaCliente(oGpnRN)
                End Try

                Me.Close()
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
