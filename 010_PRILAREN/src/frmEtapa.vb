' Creates or edits one etapa record through the GpnEtapa web service in a dialog. CarregaForm
' stores the function code, passes the caller's record and the private moEtapaED to
' CFunGen.ClonarObjeto, sets the form up for "I" or "A" and shows it. prOk_OKClick validates,
' fills moEtapaED from the fields, sends it to the service, sets mbOK and closes. The caller's
' ByRef record is replaced only when mbOK ends up True.
Imports JalsaRia
Imports ZALVORO

Public Class frmEtapa

    Private msFuncao As String = ""     'Função para inclusão, alteração, consulta, etc
    Private mbOK As Boolean = False      'se ao sair clicou OK ou Cancelar
    Private moEtapaED As New GpnEtapaWS.etapaED

    Public Function CarregaForm(ByRef oEtapaED As GpnEtapaWS.etapaED, ByVal sFuncao As String) As Boolean

        Try
            msFuncao = sFuncao
            CFunGen.ClonarObjeto(moEtapaED, oEtapaED)

            ' Any code other than "I" or "A" shows nothing and returns False.
            Select Case msFuncao
                Case "I"            'inclusao de registro
                    Me.Text = "Nova Etapa"
                    prOperador.Visible = False
                    prUltimaAlteracao.Visible = False
                    ' mbOK is read just after this call, so the OK handler must already have run
                    ' by then.
                    goGeral.ShowForm(Me, True)
                Case "A"            'alteracao de registro
                    Me.Text = "Editar Etapa"
                    PopulaTela()
                    prCodigo.ReadOnly = True
                    goGeral.ShowForm(Me, True)
            End Select

            If mbOK Then
                ' The caller gets the record returned by the service, not the one it passed in.
                oEtapaED = moEtapaED
            End If

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Dim oCampanhaWS As GpnEtapaWS.GpnEtapaRNImplClient = Nothing
        Try
            If valida() Then
                oCampanhaWS = New GpnEtapaWS.GpnEtapaRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnEtapa"))
                CGpnGen.gSubSetaDadosSessao(oCampanhaWS)

                ' CInt throws on non-numeric text; TrataErro handles it, and the form stays open
                ' with mbOK still False.
                moEtapaED.codEtapa = CInt(prCodigo.Text.Trim())
                moEtapaED.codEtapaSpecified = True
                moEtapaED.descricao = prDescricao.Text.Trim()

                Select Case msFuncao
                    Case "I"            'inclusao de registro
                        moEtapaED = oCampanhaWS.inclui(moEtapaED)
                        goGeral.FunGen.Aviso("Etapa incluída com sucesso.", Nothing)
                    Case "A"            'alteracao de registro
                        ' The audit data loaded for display is cleared before the record is sent
                        ' to altera.
                        moEtapaED.controlePropriedades = Nothing
                        moEtapaED = oCampanhaWS.altera(moEtapaED)
                        goGeral.FunGen.Aviso("Etapa alterada com sucesso.", Nothing)
                End Select

                mbOK = True
                Me.Close()
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ' Runs on success, on error and when validation fails, when the client is still
            ' Nothing.
            CGpnGen.FechaCliente(oCampanhaWS)
        End Try

    End Sub

    Private Function valida() As Boolean

        Try
            If prCodigo.Text = "" Then
                goGeral.FunGen.Aviso("Campo código é obrigatório.", prCodigo)
                Return False
            End If

            If prDescricao.Text.Trim() = "" Then
                goGeral.FunGen.Aviso("Campo descrição é obrigatório.", prDescricao)
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub PopulaTela()
        Try
            prCodigo.Text = moEtapaED.codEtapa
            prDescricao.Text = moEtapaED.descricao
            ' Only the "A" path reaches this, and it needs controlePropriedades to be set.
            prOperador.Text = moEtapaED.controlePropriedades.ctrOrgAtu & "/" & moEtapaED.controlePropriedades.ctrUsuAtu
            prUltimaAlteracao.Text = moEtapaED.controlePropriedades.ctrDthAtu
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
