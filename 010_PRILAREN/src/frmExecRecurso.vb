' Drives the dialog that either executes an appeal for a penalty process or alters an existing
' judgment of one. CarregaForm stores the request, instance and process in fields, asks the
' defense-appeal web service to validate the judging conditions, and then shows the form. The OK
' handler reads those same fields and chooses which action to call. mbOK starts False and is set
' True only by a successful OK, and CarregaForm returns it.
Imports ZALVORO

Public Class frmExecRecurso

    Private mbOK As Boolean
    Private moGpdGen As Object
    Private miCodServ As Integer
    Private mlNroReq As Long
    Private miInstancia As Integer
    Private moPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED
    Private moJulgamento As GpnJulgamentoWS.julgamentoED

    ''' <summary>
    ''' With oJulgamento (the judgment with the motive of its alteration) OK alters that judgment
    ''' instead of executing the request.
    ''' </summary>
    Public Function CarregaForm(ByVal lNroReq As Long, ByVal iCodServ As Integer, ByVal iInstancia As Integer, ByVal oPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED, Optional ByVal oJulgamento As GpnJulgamentoWS.julgamentoED = Nothing) As Boolean
        Try
            moJulgamento = oJulgamento
            prExecRecurso.CodigoServico = iCodServ
            mlNroReq = lNroReq
            miInstancia = iInstancia
            moPpED = oPpED
            prProcPenalidade.Text = oPpED.codigoProcessoFormatado
            ' The title depends on the mode; for example, instance 2 and request 123 without a
            ' judgment give "Execução de Recurso de PSDD 2ª Instância [123]".
            Me.Text = IIf(moJulgamento Is Nothing, "Execução", "Alteração do Julgamento") & " de Recurso de PSDD " & iInstancia & "ª Instância [" & lNroReq & "]"

            Dim poGpnRecursoRN As New ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnDefesaRecurso"))
            Try
                ZALVORO.CGpnGen.gSubSetaDadosSessao(poGpnRecursoRN)

                Dim Ped As New ZALVORO.GpnDefesaRecursoWS.defesaRecursoED
                Ped.codProcessoPenalidade = moPpED.codProcessoPenalidade
                Ped.codProcessoPenalidadeSpecified = True
                ' The appeal type sent is one above the instance, so instance 1 sends 2.
                Ped.codGddTpDefesaRecurso = CShort(iInstancia + 1)
                Ped.codGddTpDefesaRecursoSpecified = True
                ' If validation throws, the outer Catch rewraps the error and the form is never
                ' shown.
                Ped = poGpnRecursoRN.validaCondicoesParaJulgar(Ped)
            Finally
                ' Runs even when validation fails, so the client is closed on every path.
                ZALVORO.CGpnGen.FechaCliente(poGpnRecursoRN)
            End Try

            goGeral.ShowForm(Me, True)
            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub New()
        MyBase.New()
        mbOK = False
        miCodServ = 0
        mlNroReq = 0
        miInstancia = 0

        InitializeComponent()

        Try
            moGpdGen = goTrataBD.CreateCGpdGen
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    ''' <summary>
    ''' The form closes only when the chosen call returns True; otherwise it stays open and mbOK
    ''' stays False. Exceptions go to TrataErro instead of propagating.
    ''' </summary>
    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Try
            If moJulgamento IsNot Nothing Then
                If prExecRecurso.AlterarJulgamento(moJulgamento, mlNroReq, miInstancia, moPpED.codProcessoPenalidade) Then
                    goGeral.FunGen.Aviso("Julgamento alterado com sucesso.", Nothing)
                    mbOK = True
                    Me.Close()
                End If
            ElseIf prExecRecurso.ExecutarRecurso(mlNroReq, miInstancia, moPpED.nroRequerimentoGpd, False) Then
                goGeral.FunGen.Aviso("Recurso executado com sucesso.", Nothing)
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
