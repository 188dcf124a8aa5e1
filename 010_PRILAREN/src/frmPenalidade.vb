' Shows a read-only view of a penalty process. Header fields are copied from the given search
' record, then the penalty imposition is fetched from the GpnPenaCnh web service and passed to the
' embedded penalty control. When the process type code is 13, the captions change and the
' observation panel is shown; otherwise the penalty control moves up into the panel's place. The
' service client is closed in a Finally block before the form is displayed.
Imports ZALVORO
Imports ZALVORO.GpnPenaCnhWS
Public Class frmPenalidade

    Private moPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED = Nothing

    ''' <summary>
    ''' The function sets no return value, so callers use it only to fill and show the form.
    ''' </summary>
    Public Function CarregaForm(ByVal processo As GpnProcessoPenalidadeWS.pesquisaProcessoED, ByVal bShowPagamentos As Boolean)
        Try
            moPpED = processo

            prOk.ReadOnly = True
            ucPenaCNH.ReadOnly = True
            ucPenaCNH.ShowPagamentos = bShowPagamentos
            txtObservacao.ReadOnly = True
            With moPpED
                txtProcPenal.Text = .codigoProcessoFormatado
                txtCodutor.Text = .nomeIndividuo
                txtCNH.Text = .cnh
                txtCateg.Text = .cnhCategoriaAtual
                prTxtTipo.Text = .tipoProcessoFormatado
            End With
            ' Session data is set on the client before the query, and the Finally block closes the
            ' client even if the query throws.
            Dim oSrv As New GpnPenaCnhWS.GpnPenaCnhRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnPenaCnh"))
            Try
            CGpnGen.gSubSetaDadosSessao(oSrv)

            Dim oPenID As New GpnPenaCnhWS.processoPenalidadeED
            oPenID.codProcessoPenalidade = processo.codProcessoPenalidade
            ' The Specified flags make each value part of the request; the type code is sent only
            ' when the source record has one.
            oPenID.codProcessoPenalidadeSpecified = True
            If processo.codTipoProcessoPenalidadeSpecified Then
                oPenID.codTpProcPenl = processo.codTipoProcessoPenalidade
                oPenID.codTpProcPenlSpecified = True
            End If
            Dim oTpPena As GpnPenaCnhWS.penaCnhED
            oTpPena = oSrv.consultaPenaImposicao(oPenID)
            ' A Nothing result leaves the penalty control unfilled and the layout unchanged.
            If oTpPena IsNot Nothing Then
                ucPenaCnh.Refresh(oTpPena, moPpED.cnhCategoriaAtual)

                If processo.codTipoProcessoPenalidadeSpecified Then
                    If processo.codTipoProcessoPenalidade = 13 Then 'Medida Administrativa
                        Me.Text = "Medida Administrativa"
                        Me.txtProcPenal.LabelText = "Medida Administrativa:"
                        'Aumenta Width caso necessario
                        If TextRenderer.MeasureText(Me.txtProcPenal.LabelText, Me.Font).Width > Me.txtProcPenal.LeftControl Then
                            Me.txtProcPenal.LeftControl = TextRenderer.MeasureText(Me.txtProcPenal.LabelText, Me.Font).Width + 5
                        End If

                        ucPenaCNH.prTipoPena.LabelText = "Medida:"
                        pnlObservacao.Visible = True
                        txtObservacao.Text = oTpPena.observacao
                    Else
                        ' The observation panel stays hidden here, so the control takes its
                        ' vertical position to close the gap.
                        ucPenaCNH.Location = New System.Drawing.Point(ucPenaCNH.Location.X, pnlObservacao.Location.Y)
                    End If

                End If
            End If
            Finally
                CGpnGen.FechaCliente(oSrv)
            End Try
            Call goGeral.ShowForm(Me, False)
            Me.WindowState = FormWindowState.Normal
        Catch ex As Exception
            ' Any failure is rethrown with the same message, and the original exception is kept as
            ' the inner exception.
            Throw New Exception(ex.Message, ex)

        End Try
    End Function


End Class
