' Shows an authorization record for insert, edit or delete, and saves it through the
' GpnAutorizacao web service. CarregaForm stores the mode letter the caller passes, fills the
' controls and shows the form. The OK handler then runs Valida to copy the controls into
' moAutorizacao and calls inclui or altera. It sets mbOk only after a call returns a record, and
' CarregaForm returns moAutorizacao only when mbOk is set, otherwise Nothing.
Imports JalsaRia
Imports ZALVORO
Imports System.Windows.Forms

Public Class frmAutorizacao

    Private msFuncao As String
    ''' <summary>
    ''' Stays False unless a save returns a record; CarregaForm reads it once the form has closed.
    ''' </summary>
    Private mbOk As Boolean

    ''' <summary>
    ''' Valida writes the form values into this record, and the OK handler replaces it with the
    ''' service's reply.
    ''' </summary>
    Private moAutorizacao As GpnAutorizacaoWS.autorizacaoED

    Public Function CarregaForm(ByVal ed As GpnAutorizacaoWS.autorizacaoED, ByVal sFuncao As String) As GpnAutorizacaoWS.autorizacaoED
        Try

            msFuncao = sFuncao

            ' The combo gets its domain items before the record's type is assigned to it.
            goTrataBD.MontaComboDominio(prTpAutorizacao, "GPNTPAUTORIZACAO", False, False)

            If ed Is Nothing Then
                prDataUtilizacao.Visible = False
                goGeral.ShowForm(Me, True)
                If mbOk Then
                    CarregaForm = moAutorizacao
                    Exit Try
                End If
            Else
                prCodProcesso.Text = ed.codProcessoPenalidade
                prTpAutorizacao.Value = ed.codGddTpAutorizacao

                ' An unset Date is 1 January of year 1, so Year > 1 leaves the field blank rather
                ' than showing 01/01/0001.
                If ed.dthPrazoValidade.Year > 1 Then
                    prPrazoValidade.Text = ed.dthPrazoValidade
                End If

                prObs.Text = ed.observacao

                If ed.dthUtilizacao.Year > 1 Then
                    prDataUtilizacao.Text = ed.dthUtilizacao
                End If

                ' The utilization date is display-only; Valida never reads it.
                prDataUtilizacao.Enabled = False

                If msFuncao = "D" Then
                    'Exclusão
                    prCodProcesso.Enabled = False
                    prTpAutorizacao.Enabled = False
                    prPrazoValidade.Enabled = False
                    prObs.Enabled = False
                    ' With OK disabled, delete mode only displays the record.
                    PrOkCancelarAjuda1.Enabled = False

                    goGeral.ShowForm(Me, False)

                Else
                    ' In edit mode Valida writes into the caller's record, which is then sent as
                    ' is; a failed save gives it back its old values.
                    moAutorizacao = ed
                    goGeral.ShowForm(Me, True)
                    If mbOk Then
                        CarregaForm = moAutorizacao
                        Exit Try
                    End If
                End If
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim ws As GpnAutorizacaoWS.GpnAutorizacaoRNImplClient = Nothing
        Try

            ws = New GpnAutorizacaoWS.GpnAutorizacaoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnAutorizacao"))

            CGpnGen.gSubSetaDadosSessao(ws)

            If msFuncao = "I" Then
                moAutorizacao = New GpnAutorizacaoWS.autorizacaoED
                ' Valida fills a fresh record; the record inclui returns replaces it and is what
                ' CarregaForm hands back.
                If Me.Valida() Then
                    moAutorizacao = ws.inclui(moAutorizacao)
                    If Not moAutorizacao Is Nothing Then
                        goGeral.FunGen.Aviso("Registro incluído com sucesso", Nothing)
                        mbOk = True
                        Me.Close()
                    End If
                End If
            ElseIf msFuncao = "A" Then
                Dim oAnterior As New GpnAutorizacaoWS.autorizacaoED
                ' The snapshot is taken before Valida because Valida writes straight into
                ' moAutorizacao.
                CFunGen.ClonarObjeto(oAnterior, moAutorizacao)
                If Me.Valida() Then
                    Try
                        ws.altera(moAutorizacao)
                    Catch
                        ' The rethrow reaches the outer Catch, which reports the error, and mbOk
                        ' stays False.
                        CFunGen.ClonarObjeto(moAutorizacao, oAnterior)
                        Throw
                    End Try
                    If Not moAutorizacao Is Nothing Then
                        goGeral.FunGen.Aviso("Registro alterado com sucesso", Nothing)
                        ' The record is reloaded so that the caller gets the stored values.
                        moAutorizacao = ws.consultaSimples(moAutorizacao)
                        mbOk = True
                        Me.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            ' Runs on every path, including after an error.
            CGpnGen.FechaCliente(ws)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the fields in order and stops at the first missing or invalid one with a warning.
    ''' Values that passed earlier checks stay written in moAutorizacao. Each Specified flag marks
    ''' its value as present in the serialized request.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            If prCodProcesso.Text <> "" Then
                moAutorizacao.codProcessoPenalidade = prCodProcesso.Text
                moAutorizacao.codProcessoPenalidadeSpecified = True
            Else
                goGeral.FunGen.Aviso("Informe o Código Processo", Nothing)
                Return False
            End If

            If prTpAutorizacao.Value > 0 Then
                moAutorizacao.codGddTpAutorizacao = prTpAutorizacao.Value
                moAutorizacao.codGddTpAutorizacaoSpecified = True
            Else
                goGeral.FunGen.Aviso("Informe Tipo Autorização", Nothing)
                Return False
            End If
            Dim data As Date
            If prPrazoValidade.Text <> "" Then
                If Date.TryParse(prPrazoValidade.TextMask, data) Then
                    moAutorizacao.dthPrazoValidade = prPrazoValidade.TextMask
                    moAutorizacao.dthPrazoValidadeSpecified = True
                Else
                    goGeral.FunGen.Aviso("Prazo Validade inválido", Nothing)
                    Return False
                End If
            Else
                goGeral.FunGen.Aviso("Informe Prazo Validade", Nothing)
                Return False
            End If

            ' The observation has no check and is copied even when empty.
            moAutorizacao.observacao = prObs.Text

            Return True


        Catch ex As Exception
            CFunGen.TrataErro(ex)
            ' After the error is reported the function ends without Return, so it yields False and
            ' no save is made.
            GoTo finaliza
        End Try
finaliza:
    End Function


End Class
