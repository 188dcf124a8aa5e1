' Shows one alegação in a dialog for inclusion ("I"), editing ("A") or read-only viewing ("D"),
' and sends changes to the GpnAlegacao web service. CarregaForm stores the mode in msFuncao,
' clones the caller's record into moAlegacaoED, sets up the screen and shows it. The OK handler
' then runs Validar, copies the trimmed fields into moAlegacaoED and calls inclui or altera.
' CarregaForm returns mbOK once ShowForm gives back control.
Imports JalsaRia.CFunGen
Imports ZALVORO
Imports ZALVORO.CGpnGen

Public Class frmAlegacao

    ' -- Nome: frmAlegacao
    ' -- Função:  Não se aplica
    ' -- Data:    02/APR/2014

    Private msFuncao As String = ""
    ''' <summary>
    ''' Stays False unless the OK handler saves, so cancelling, closing or viewing in mode D makes
    ''' CarregaForm return False.
    ''' </summary>
    Private mbOK As Boolean = False
    Dim strResumoUpdate As String = ""
    Private moAlegacaoED As New GpnAlegacaoWS.alegacaoED

#Region "CarregaForm"
    Public Function CarregaForm(ByRef oAlegacaoED As GpnAlegacaoWS.alegacaoED, ByVal sFuncao As String) As Boolean
        Try
            Me.msFuncao = sFuncao

            ClonarObjeto(moAlegacaoED, oAlegacaoED)

            ' Any mode other than I, A or D shows nothing and returns False.
            Select Case msFuncao
                Case "I"
                    Me.Text = "Nova Alegação"

                    ' A new record has no last-change data yet, so those fields are hidden.
                    Me.prUltimaAlteracao.Visible = False
                    Me.prOperador.Visible = False

                    goGeral.ShowForm(Me, True)
                Case "A"
                    Me.Text = "Editar Alegação"

                    ' The summary can't be changed while editing, which is why Validar checks it
                    ' only for inclusion.
                    Me.prResumo.ReadOnly_ = True

                    Me.PopulaTela()

                    Me.strResumoUpdate = Me.prResumo.Text

                    goGeral.ShowForm(Me, True)
                Case "D"
                    Me.Text = "Detalhes da Alegação"

                    Me.prOk.OKText = "Fechar"
                    Me.prAlegacao.ReadOnly_ = True
                    Me.prResumo.ReadOnly_ = True
                    Me.prParecer.ReadOnly_ = True

                    Me.PopulaTela()

                    goGeral.ShowForm(Me, True)
            End Select

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Carrega Tela"
    Private Sub PopulaTela()
        Try
            Me.prAlegacao.Text = Me.moAlegacaoED.alegacao
            Me.prResumo.Text = Me.moAlegacaoED.resumo
            Me.prParecer.Text = Me.moAlegacaoED.parecer

            Me.prUltimaAlteracao.Text = Me.moAlegacaoED.controlePropriedades.ctrDthAtu
            Me.prOperador.Text = Me.moAlegacaoED.controlePropriedades.ctrOrgAtu & "/" & Me.moAlegacaoED.controlePropriedades.ctrUsuAtu

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Grava"

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Try
            If Validar() Then
                Dim WSAlegacao As New GpnAlegacaoWS.GpnAlegacaoRNImplClient(GetBind(), GetEndpointAddress("GpnAlegacao"))
                Try
                gSubSetaDadosSessao(WSAlegacao)

                moAlegacaoED.alegacao = Me.prAlegacao.Text.Trim
                moAlegacaoED.resumo = Me.prResumo.Text.Trim
                moAlegacaoED.parecer = Me.prParecer.Text.Trim

                Select Case (Me.msFuncao)
                    Case "I"
                        moAlegacaoED.indAtivo = "S"
                        ' The record the service returns replaces the local one, so later reads
                        ' see what the server stored.
                        moAlegacaoED = WSAlegacao.inclui(moAlegacaoED)
                        goGeral.FunGen.Aviso("Alegação incluída com sucesso.", Nothing)
                    Case "A"
                        ' Marks the id as set so that it is sent with the altera request.
                        moAlegacaoED.nroIntAlegacaoSpecified = True
                        WSAlegacao.altera(moAlegacaoED)
                        goGeral.FunGen.Aviso("Alegação alterada com sucesso.", Nothing)
                End Select

                Me.mbOK = True
                Me.Close()
                Finally
                    ' Runs whether the call succeeds or throws, so the client is closed before any
                    ' error reaches the outer Catch.
                    CGpnGen.FechaCliente(WSAlegacao)
                End Try
            End If

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Validar"
    Private Function Validar() As Boolean
        Try
            ' In view mode the OK button reads Fechar, so pressing it only closes the form and
            ' nothing is saved.
            If Me.msFuncao = "D" Then 'Rotina Visualizar
                Me.Close()
                Return (False)
            End If

            If Me.prResumo.Text = "" And msFuncao = "I" Then
                goGeral.FunGen.Aviso("Resumo deve ser informado.", Nothing)
                Return False
            End If


            If Me.prParecer.Text = "" Then
                goGeral.FunGen.Aviso("Parecer deve ser informado.", Nothing)
                Return False
            End If

            Return True

        Catch ex As Exception
            ' After an error the function returns its default False, so the save is skipped.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function
#End Region

End Class
