' Drives a dialog for creating, editing or viewing a penalty cancellation reason. CarregaForm
' takes a record and a mode code ("I" insert, "A" edit, "D" details), loads the record into
' moMotCancelPenl through ClonarObjeto, shapes the screen for that mode and shows the form. On OK,
' Validar checks the input, and the record goes to the GpnMotivoCancelamentoPenalidade service
' through inclui or altera. CarregaForm then returns mbOK, which is set to True only after a save
' call returns without error.
Imports JalsaRia.CFunGen
Imports ZALVORO
Imports ZALVORO.CGpnGen
Imports System.ServiceModel

Public Class frmMotCancelamentoPenl

    Private msFuncao As String = ""
    ''' <summary>
    ''' Stays False on close, in detail mode, or when the service call throws.
    ''' </summary>
    Private mbOK As Boolean = False
    Private moMotCancelPenl As New GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED

    Public Sub New()

        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().

    End Sub

    Public Function CarregaForm(ByVal oMotCancelPenl As GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED, _
                                ByVal sFuncao As String) As Boolean
        Try

            msFuncao = sFuncao

            ' Later changes are made on moMotCancelPenl, not on the oMotCancelPenl argument.
            ClonarObjeto(moMotCancelPenl, oMotCancelPenl)

            ' Any mode other than I, A or D shows nothing and returns False.
            Select Case msFuncao

                Case "I"
                    Me.Text = "Novo Motivo Cancelamento de Penalidade"
                    ' Insert mode hides the operator, last-change and status fields, so the form
                    ' is shortened to fit.
                    Me.Height = 171

                    Me.prOperador.Visible = False
                    Me.prUltimaAlteracao.Visible = False

                    Me.prDescricao.Visible = True
                    Me.prSituacao.Visible = False

                    goGeral.ShowForm(Me, True)
                Case "A"
                    Me.Text = "Editar Motivo Cancelamento de Penalidade"
                    PopulaTela()
                    ' Status is display-only here, so editing changes only the description.
                    Me.prSituacao.ReadOnly_ = True
                    goGeral.ShowForm(Me, True)
                Case "D"
                    Text = "Detalhes do Motivo Cancelamento de Penalidade"

                    PopulaTela()

                    Me.prDescricao.ReadOnly_ = True
                    Me.prSituacao.ReadOnly_ = True

                    Me.prOK.OKText = "Fechar"
                    goGeral.ShowForm(Me, True)
            End Select

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub PopulaTela()
        Try
            Me.prDescricao.Text = moMotCancelPenl.descricao
            ' Any indAtivo other than "S", including Nothing, shows "Inativa".
            Me.prSituacao.Text = IIf(moMotCancelPenl.indAtivo = "S", "Ativa", "Inativa")

            ' Audit fields are filled only when the record carries controlePropriedades.
            If Not moMotCancelPenl.controlePropriedades Is Nothing Then
                Me.prOperador.Text = moMotCancelPenl.controlePropriedades.ctrOrgAtu & "/" & moMotCancelPenl.controlePropriedades.ctrUsuAtu
                Me.prUltimaAlteracao.Text = moMotCancelPenl.controlePropriedades.ctrDthAtu
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function Validar() As Boolean
        Try

            ' In detail mode the button reads "Fechar", so OK closes the form without saving.
            If msFuncao = "D" Then
                Me.Close()
                Return False
            End If

            If Me.prDescricao.Text.Trim() = "" Then
                goGeral.FunGen.Aviso("Descrição deve ser informado.")
                Return False
            End If

            Return True

        Catch ex As Exception
            ' After TrataErro the function falls through and returns the default False, so nothing
            ' is saved.
            Call TrataErro(ex)
        End Try
    End Function

    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Try
            If Validar() Then
                Dim oSrvGpnMotivoCancelPenl As New GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImplClient(GetBind, GetEndpointAddress("GpnMotivoCancelamentoPenalidade"))
                Try
                gSubSetaDadosSessao(oSrvGpnMotivoCancelPenl)

                moMotCancelPenl.descricao = Me.prDescricao.Text.Trim()

                Select Case msFuncao
                    Case "I"
                        ' New reasons always start active, and the record returned by the service
                        ' replaces the local one.
                        moMotCancelPenl.indAtivo = "S"
                        moMotCancelPenl = oSrvGpnMotivoCancelPenl.inclui(moMotCancelPenl)
                        goGeral.FunGen.Aviso("Motivo de cancelamento incluído com sucesso.")
                    Case "A"
                        ' Flags the numeric key as set so the serializer includes it in the
                        ' request.
                        moMotCancelPenl.nroIntMotCancelPenlSpecified = True
                        oSrvGpnMotivoCancelPenl.altera(moMotCancelPenl)
                        goGeral.FunGen.Aviso("Motivo de cancelamento alterado com sucesso.")
                End Select
                Finally
                    ' The client is closed even when a call fails. That exception then reaches the
                    ' outer handler, so mbOK stays False and the form stays open.
                    FechaCliente(oSrvGpnMotivoCancelPenl)
                End Try

                mbOK = True

                Me.Close()
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub
End Class
