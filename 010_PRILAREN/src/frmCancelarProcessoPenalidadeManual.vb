' Cancels a manual penalty process that was picked elsewhere. CarregaForm keeps the search record,
' fills the display fields from it, can preselect a cancellation reason, shows the form and
' returns mbOK. The OK handler checks the chosen reason, fetches the full manual process by its
' code, puts the reason on it and calls the cancel operation. The stored record and mbOK carry
' state from CarregaForm to the handler and back.
Imports JalsaRia
Imports ZALVORO

Public Class frmCancelarProcessoPenalidadeManual

    ''' <summary>
    ''' Set by CarregaForm. The OK handler reads only its codProcessoPenalidade from it.
    ''' </summary>
    Private moPesqusiaProcesso As New GpnProcessoPenalidadeWS.pesquisaProcessoED

    ''' <summary>
    ''' Becomes True only after the cancel call returns without an exception.
    ''' </summary>
    Private mbOK As Boolean = False
    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        ' Declared outside Try so that Finally can close it. It stays Nothing when validation
        ' exits early.
        Dim oDados As GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient = Nothing
        Try
            Dim oProcessoPenalidadeManual As GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim oMotivoCancelamento As GpnMotivoCancelamentoPenalidadeWS.motivoCancelamentoPenalidadeED
            If prMotivoCancelamento.SelectedItem Is Nothing Then
                goGeral.FunGen.Aviso("Motivo Cancelamento deve ser informado.")
                Exit Sub
            Else
                oMotivoCancelamento = prMotivoCancelamento.SelectedItem
                ' A selected item whose number is 0 is rejected before any service call.
                If oMotivoCancelamento.nroIntMotCancelPenl = 0 Then
                    goGeral.FunGen.Aviso("Motivo Cancelamento Inválido.")
                    Exit Sub
                End If
            End If
            oDados = New GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidadeManual"))
            CGpnGen.gSubSetaDadosSessao(oDados)

            oProcessoPenalidadeManual = New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED()
            oProcessoPenalidadeManual.codProcessoPenalidade = moPesqusiaProcesso.codProcessoPenalidade
            ' Under .NET XML serialization, an optional value field is sent only when its
            ' Specified flag is True.
            oProcessoPenalidadeManual.codProcessoPenalidadeSpecified = True

            ' The reply replaces the request object. A Nothing reply takes the warning branch.
            oProcessoPenalidadeManual = oDados.consultaPorCodProcessoPenalidade(oProcessoPenalidadeManual)

            If Not oProcessoPenalidadeManual Is Nothing Then
                oProcessoPenalidadeManual.processoPenalidadeED.nroIntMotCancelPenl = oMotivoCancelamento.nroIntMotCancelPenl
                oProcessoPenalidadeManual.processoPenalidadeED.nroIntMotCancelPenlSpecified = True
                ' Only the nested processoPenalidadeED, now holding the chosen reason, is sent for
                ' cancellation.
                oDados.cancelaProcessoPenalidadeManual(oProcessoPenalidadeManual.processoPenalidadeED)
                mbOK = True
                goGeral.FunGen.Aviso("Processo Penalidade Manual cancelado com sucesso.")
                Me.Close()
            Else
                goGeral.FunGen.Aviso("Não foi possível obter o Processo Penalidade Manual.")
            End If
        Catch ex As Exception
            ' On any error the form stays open and mbOK keeps its value.
            Call CFunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(oDados)
        End Try
    End Sub

    Public Function CarregaForm(ByVal oPesquisaProcesso As GpnProcessoPenalidadeWS.pesquisaProcessoED, Optional ByVal iIndice As Integer = 0) As Boolean
        Try
            moPesqusiaProcesso = oPesquisaProcesso

            prProcessoPenalidade.Text = oPesquisaProcesso.codigoProcessoFormatado
            prTipoProcessoPenalidade.Text = oPesquisaProcesso.tipoProcessoFormatado
            prCondutor.Text = oPesquisaProcesso.nomeIndividuo
            prCNH.Text = oPesquisaProcesso.cnh
            prCategoria.Text = oPesquisaProcesso.cnhCategoriaAtual

            ' With the default 0 the user picks the reason. With a nonzero value, for example 3,
            ' the combo is set to value 3 and locked.
            If iIndice <> 0 Then
                prMotivoCancelamento.Value = iIndice
                prMotivoCancelamento.ReadOnly = True
            End If

            Me.Text = "Cancelar Processo"

            goGeral.ShowForm(Me, True)

            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Sub New()
        Try
            ' This call is required by the designer.
            InitializeComponent()

            ' The combo is filled here, so its items exist before CarregaForm sets its Value.
            Call CGpnGen.goMontaCombo.MontarComboMotivoCancelamentoPenalidade(Me.prMotivoCancelamento, False)
            ' Add any initialization after the InitializeComponent() call.
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
