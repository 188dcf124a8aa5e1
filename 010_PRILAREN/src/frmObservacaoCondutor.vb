' Displays, creates or edits an observation record held in an observacaoCondutorED and saves it
' through a service client. CarregaForm must be called first. It stores the record and the mode
' code, sets up the controls and shows the form. Once the form closes, it returns the record. The
' OK handler reads that shared mode and record, calls the service, and sets mbOk only on a
' non-Nothing reply, which is what lets CarregaForm return the record. Errors are passed to
' CFunGen.TrataErro instead of reaching the caller.
Imports ZALVORO.GpnObservacaoCondutorWS
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports ZALVORO.CGpnGen
Imports JalsaRia
Public Class frmObservacaoCondutor

    ''' <summary>
    ''' Becomes True only after a successful service save; CarregaForm returns the record only in
    ''' that case.
    ''' </summary>
    Private mbOk As Boolean = False
    Private msFuncao As String
    Private mObsCondED As observacaoCondutorED

    Public Function CarregaForm(ByVal edObs As observacaoCondutorED, ByVal sFuncao As String) As Object
        Try

            mObsCondED = edObs

            msFuncao = sFuncao

            If msFuncao = "D" Then
                PopulaTela()
                prObservacao.Enabled = False
            ElseIf msFuncao = "A" Then
                PopulaTela()
                ' Year 1 is the DateTime default, so a year above 1 means an end date is set, and
                ' the text then stays locked for editing.
                If mObsCondED.dthFimVigencia.Year > 1 Then
                    prObservacao.Enabled = False
                End If
            ElseIf msFuncao = "I" Then
                prAtivo.Visible = False
                prDthVigenciaIni.Visible = False
                prDthVigenciaFim.Visible = False
            End If

            ' Validity dates and status are read-only in every mode; they come from the record or
            ' are set by the OK handler.
            prDthVigenciaIni.Enabled = False
            prDthVigenciaFim.Enabled = False
            prAtivo.Enabled = False

            ' CarregaForm returns Nothing for "D", for an "A" or "I" dialog closed without a save,
            ' and after a handled exception.
            If msFuncao = "A" Or msFuncao = "I" Then
                goGeral.ShowForm(Me, True)
                If mbOk Then
                    Return mObsCondED
                End If
            ElseIf msFuncao = "D" Then
                goGeral.ShowForm(Me, True)
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Dim oGpnObservacaoCondutorRNImpl As GpnObservacaoCondutorRNImplClient = Nothing
        Try

            ' A new client is created on each click and closed in Finally, even when validation
            ' fails.
            oGpnObservacaoCondutorRNImpl = New GpnObservacaoCondutorRNImplClient(GetBind(), GetEndpointAddress("GpnObservacaoCondutor"))
            gSubSetaDadosSessao(oGpnObservacaoCondutorRNImpl)

            Dim retObsCondED As New observacaoCondutorED

            If msFuncao = "I" Then

                If ValidaCampos() Then

                    mObsCondED.observacao = prObservacao.Text
                    ' A new record starts now and is active; its end date is left unset.
                    mObsCondED.dthInicioVigencia = DateTime.Now
                    mObsCondED.indAtivo = "A"

                    ' The service result replaces the held note when it is not Nothing. If it is
                    ' Nothing, the dialog stays open and mbOk stays False.
                    retObsCondED = oGpnObservacaoCondutorRNImpl.inclui(mObsCondED)
                    If Not (retObsCondED Is Nothing) Then
                        mObsCondED = retObsCondED
                        goGeral.FunGen.Aviso("Registro incluído com sucesso", Nothing)
                        mbOk = True
                        Me.Close()
                    End If

                End If

            ElseIf msFuncao = "A" Then

                If ValidaCampos() Then

                    ' The old text is kept so that a failed altera call leaves the held record
                    ' unchanged; the rethrown exception then reaches the outer handler.
                    Dim sObservacaoAnt As String = mObsCondED.observacao
                    mObsCondED.observacao = prObservacao.Text

                    Try
                        retObsCondED = oGpnObservacaoCondutorRNImpl.altera(mObsCondED)
                    Catch
                        mObsCondED.observacao = sObservacaoAnt
                        Throw
                    End Try
                    If Not (retObsCondED Is Nothing) Then
                        mObsCondED = retObsCondED
                        goGeral.FunGen.Aviso("Registro alterado com sucesso", Nothing)
                        mbOk = True
                        Me.Close()
                    End If

                End If

            ElseIf msFuncao = "D" Then

                Me.Close()

            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            FechaCliente(oGpnObservacaoCondutorRNImpl)
        End Try
    End Sub

    Private Sub PopulaTela()
        Try
            prObservacao.Text = mObsCondED.observacao

            prDthVigenciaIni.Text = CStr(mObsCondED.dthInicioVigencia)

            ' Skipped for the default year-1 date, so a record with no end date shows an empty end
            ' field.
            If (mObsCondED.dthFimVigencia.Year > 1) Then
                prDthVigenciaFim.Text = CStr(mObsCondED.dthFimVigencia)
            End If

            prAtivo.Value = mObsCondED.indAtivo

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function ValidaCampos() As Boolean
        Try

            ' Text made only of whitespace counts as empty. If an exception is handled here, the
            ' function returns the default False.
            If prObservacao.Text.Trim = "" Then
                goGeral.FunGen.Aviso("O campo Observação é obrigatório", Nothing)
                Return False
            End If

            Return True

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function

End Class
