Imports PRILAREN.Modulo

Public Class frmMotAlteracaoJulg

    ''' <summary>
    ''' Declaracao de atributos privados
    ''' </summary>
    Private msFuncao As String = ""
    Private mbOK As Boolean = False
    Private moMotAlteraJulg As New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED

    ''' <summary>
    ''' Carrega a tela com base nos dados passados como parametro
    ''' </summary>
    ''' <param name="oMotAlteraJulg">Objeto com os dados carregados</param>
    ''' <param name="sFuncao">Tipo de operacao (Novo, Alterar ou Detalhar)</param>
    ''' <returns>True ou false</returns>
    Public Function CarregaForm(ByVal oMotAlteraJulg As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED, ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao

            ' Clonando os dados recebidos para caso seja necessario recuperar os valores originais no caso de
            ' cancelamento de uma operacao de alteracao
            JalsaRia.CFunGen.ClonarObjeto(moMotAlteraJulg, oMotAlteraJulg)

            PopulaTela()

            ' Only "I", "A" and "D" show the form; any other code returns False without showing
            ' it.
            Select Case msFuncao
                Case "I"
                    Me.Text = "Novo Motivo Alteração de Julgamento"

                    Me.Height = 171
                    Me.prDescricao.Visible = True
                    Me.prSituacao.Visible = False
                    Me.prOperador.Visible = False
                    Me.prUltimaAlteracao.Visible = False

                    goGeral.ShowForm(Me, True)
                Case "A"
                    Me.Text = "Editar Motivo Alteração de Julgamento"

                    ' When editing, only the description can change.
                    Me.prSituacao.ReadOnly_ = True

                    goGeral.ShowForm(Me, True)
                Case "D"
                    Me.Text = "Detalhes do Motivo Alteração de Julgamento"

                    Me.prDescricao.ReadOnly_ = True
                    Me.prSituacao.ReadOnly_ = True
                    Me.prOK.OKText = "Fechar"

                    goGeral.ShowForm(Me, True)
            End Select

            ' Only the OK handler sets mbOK, after a successful save; it stays False for cancel,
            ' detail mode or any failed call.
            Return mbOK

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try
    End Function

    ''' <summary>
    ''' Popula a tela com os dados carregados para edicao
    ''' </summary>
    Public Sub PopulaTela()
        Try
            With moMotAlteraJulg
                Me.prDescricao.Text = .descricao
                ' Any value other than "S", including Nothing, is shown as "Inativa".
                Me.prSituacao.Text = IIf(.indAtivo = "S", "Ativa", "Inativa")

                ' With no control data, the operator and date fields stay blank.
                If Not .controlePropriedades Is Nothing Then
                    With .controlePropriedades
                        ' For example, ctrOrgAtu "10" and ctrUsuAtu "ana" display as "10/ana".
                        Me.prOperador.Text = .ctrOrgAtu & "/" & .ctrUsuAtu
                        Me.prUltimaAlteracao.Text = .ctrDthAtu
                    End With
                End If
            End With

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try
    End Sub

    ''' <summary>
    ''' Validando se os dados estao em conformidade com o requisito para submetê-los ao servidor para ser armazenado no BD
    ''' </summary>
    ''' <returns>True ou False</returns>
    Private Function Validar() As Boolean
        Try

            ' In detail mode the OK button reads "Fechar" and only closes, so returning False
            ' keeps anything from being sent.
            If msFuncao = "D" Then
                Me.Close()

                Return False
            End If

            If Me.prDescricao.Text.Trim = "" Then
                goGeral.FunGen.Aviso("Descrição deve ser informado.", Nothing)
                Return False
            End If

            Return True

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Dim oMotAlteraJulgWS As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImplClient = Nothing

        Try
            If Validar() Then
                oMotAlteraJulgWS = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS _
                                        .GpnMotivoAlteracaoJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, _
                                                                                  ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoAlteracaoJulgamento"))

                ZALVORO.CGpnGen.gSubSetaDadosSessao(oMotAlteraJulgWS)

                moMotAlteraJulg.descricao = Me.prDescricao.Text.Trim

                If msFuncao = "I" Then
                    ' New reasons always start active.
                    moMotAlteraJulg.indAtivo = "S"

                    ' The object returned by the service replaces the local one, so later reads
                    ' see the server's values.
                    moMotAlteraJulg = oMotAlteraJulgWS.inclui(moMotAlteraJulg)
                    goGeral.FunGen.Aviso("Motivo de Alteração incluído com sucesso.", Nothing)
                ElseIf msFuncao = "A" Then
                    ' Without this flag the generated proxy leaves the optional id out of the
                    ' request, so the service cannot tell which reason to change.
                    moMotAlteraJulg.nroIntMotAltJulgSpecified = True
                    oMotAlteraJulgWS.altera(moMotAlteraJulg)
                    goGeral.FunGen.Aviso("Motivo de Alteração alterado com sucesso.", Nothing)
                End If

                'definindo a Flag de retorno como true, para informar que inclusao/alteracao foi feita
                mbOK = True

                ' The form closes only after the save succeeds; if the call throws, it stays open
                ' and mbOK stays False.
                Me.Close()
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(oMotAlteraJulgWS)
        End Try
    End Sub
End Class
