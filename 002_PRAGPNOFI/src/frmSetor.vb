' Drives a dialog that creates, edits or shows one sector record, picked by the function code
' given to CarregaForm: "I" inserts, "A" edits, "D" shows read-only details. CarregaForm copies
' the record onto the screen, adjusts the controls and shows the form, then reads mbOK. The OK
' handler checks the fields, calls the sector web service to include or alter the record, and on
' success stores the reply and sets mbOK. CarregaForm then hands that reply back through the ByRef
' argument and returns mbOK.
Imports System.ServiceModel
Imports ZALVORO
Imports JalsaRia.CFunGen
Imports ZALVORO.CGpnGen


Public Class frmSetor

    Private msFuncao As String
    ''' <summary>
    ''' Holds the caller's record and, after a successful save, the record the service returned.
    ''' </summary>
    Private moSetorED As GpnSetorWS.setorED

    ''' <summary>
    ''' Set only when the service returns a non-null record; it stays False on cancel, on a failed
    ''' check, and in "D" mode.
    ''' </summary>
    Private mbOK As Boolean

    Public Function CarregaForm(ByRef oSetor As GpnSetorWS.setorED,
                                                ByVal sFuncao As String) As Boolean
        Try
            msFuncao = sFuncao
            ' A Nothing argument leaves any record already held in place.
            If Not oSetor Is Nothing Then
                moSetorED = oSetor
            End If

            PopulaTela()

            Select Case msFuncao
                Case "I"
                    Text = "Novo Setor"
                    prDescricao.Visible = True
                    prSituacao.Visible = False
                    prOperador.Visible = False
                    prUltimaAlteracao.Visible = False
                    goGeralPRP.ShowForm(Me, True)
                    ' oSetor is replaced only on success, so a cancelled dialog leaves the
                    ' caller's reference unchanged.
                    If mbOK Then
                        oSetor = moSetorED
                    End If
                Case "A"
                    Text = "Editar Setor"
                    goGeralPRP.ShowForm(Me, True)

                    If mbOK Then
                        oSetor = moSetorED
                    End If
                Case "D"
                    Text = "Detalhes do Setor"
                    prDescricao.ReadOnly = True
                    prEmail.ReadOnly = True
                    prSituacao.ReadOnly = True
                    prOk.Visible = False
                    ' The Close button takes the place of the hidden OK button.
                    prCancelar.Location = prOk.Location
                    prCancelar.Text = "Fechar"
                    prAjuda.Location = New Point(prAjuda.Location.X, 41)
                    goGeralPRP.ShowForm(Me, True)
            End Select

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub PopulaTela()
        Try
            prDescricao.Text = moSetorED.descricao
            prEmail.Text = moSetorED.email
            ' "S" shows as "Ativo" and any other value shows as "Inativo"; prOk_Click maps the
            ' text back the same way.
            prSituacao.Text = IIf(moSetorED.indAtivo = "S", "Ativo", "Inativo")
            If Not moSetorED.controlePropriedades Is Nothing Then
                prOperador.Text = moSetorED.controlePropriedades.ctrOrgAtu & "/" & moSetorED.controlePropriedades.ctrUsuAtu
                prUltimaAlteracao.Text = moSetorED.controlePropriedades.ctrDthAtu
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub


    Private Sub prOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.Click
        Dim GpnSetorWS As GpnSetorWS.GpnSetorRNImplClient = Nothing
        Try
            GpnSetorWS = New GpnSetorWS.GpnSetorRNImplClient(GetBind(), GetEndpointAddress("GpnSetor"))

            gSubSetaDadosSessao(GpnSetorWS)

            If msFuncao = "D" Then 'se for DETALHES o ok só vai FECHAR o form!
                Me.Close()
                Exit Sub
            End If

            ' Snapshot of the record taken before any screen values are written into it, so a
            ' failed altera call can restore it.
            Dim oAnterior As New GpnSetorWS.setorED
            JalsaRia.CFunGen.ClonarObjeto(oAnterior, moSetorED)
            If prDescricao.Text <> "" Then
                moSetorED.descricao = prDescricao.Text
            Else
                goGeral.FunGen.Aviso("Descrição deve ser informada", Nothing)
                Exit Sub
            End If

            If prEmail.Text <> "" Then
                If ValidaEmail(prEmail.Text) Then
                    moSetorED.email = prEmail.Text
                Else
                    goGeral.FunGen.Aviso("Email inválido", Nothing)
                    Exit Sub
                End If
            Else
                goGeral.FunGen.Aviso("Email deve ser informado", Nothing)
                Exit Sub
            End If

            If msFuncao = "I" Then
                ' New sectors always start active, since the situation field is hidden in insert
                ' mode.
                moSetorED.indAtivo = "S"
                Dim oRetorno As GpnSetorWS.setorED = GpnSetorWS.inclui(moSetorED)
                ' A Nothing reply leaves the dialog open with mbOK still False.
                If Not oRetorno Is Nothing Then
                    moSetorED = oRetorno
                    goGeral.FunGen.Aviso("Setor incluído com sucesso.", Nothing)
                    mbOK = True
                    Me.Close()
                End If
            ElseIf msFuncao = "A" Then

                If prSituacao.Text <> "" Then
                    ' Only the exact strings are accepted, so "ativo" is rejected.
                    If prSituacao.Text.Equals("Ativo") Or prSituacao.Text.Equals("Inativo") Then
                        moSetorED.indAtivo = IIf(prSituacao.Text = "Ativo", "S", "N")
                    Else
                        goGeral.FunGen.Aviso("Situação deve ser Ativo ou Inativo", Nothing)
                        Exit Sub
                    End If
                Else
                    goGeral.FunGen.Aviso("Situação deve ser informada", Nothing)
                    Exit Sub
                End If

                Dim oRetorno As GpnSetorWS.setorED
                Try
                    oRetorno = GpnSetorWS.altera(moSetorED)
                Catch
                    ' Restores the held record from the snapshot before the error is rethrown to
                    ' the outer handler, so its fields match what they were before this click.
                    JalsaRia.CFunGen.ClonarObjeto(moSetorED, oAnterior)
                    Throw
                End Try
                If Not oRetorno Is Nothing Then
                    moSetorED = oRetorno
                    CGpnGen.goGeral.FunGen.Aviso("Setor alterado com sucesso.", Nothing)
                    mbOK = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        Finally
            ' Runs on every path, including the early Exit Sub returns, so the client created
            ' above is always passed to FechaCliente.
            CGpnGen.FechaCliente(GpnSetorWS)
        End Try
    End Sub


    Private Sub prCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prCancelar.Click
        ' Closes without touching mbOK, so CarregaForm returns False unless a save already
        ' succeeded.
        Me.Close()
    End Sub
End Class
