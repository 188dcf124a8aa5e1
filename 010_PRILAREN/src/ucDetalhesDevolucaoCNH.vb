''' <summary>
''' Shows the details of a CNH return record in read-only fields. Refresh passes the given record
''' and the control's own record to JalsaRia.CFunGen.ClonarObjeto, then PopularTela fills every
''' field from the control's record. The Observacao setter places the notes box according to whether
''' the request-number box is visible, so it should be set after Refresh.
''' </summary>
Public Class ucDetalhesDevolucaoCNH

    Dim recolhimentoED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.recolhimentoCNHGpnED = New ZALVORO.GpnDetalhesProcessoPenalidadeWS.recolhimentoCNHGpnED

    Public Sub Refresh(ByVal recolhED As ZALVORO.GpnDetalhesProcessoPenalidadeWS.recolhimentoCNHGpnED)
        Try
            JalsaRia.CFunGen.ClonarObjeto(recolhimentoED, recolhED)
            PopularTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Property Observacao() As String
        Get
            Return txtObs.Text
        End Get
        Set(ByVal Value As String)
            txtObs.Visible = True
            txtObs.Text = Value

            ' The request-number box's visibility is set by PopularTela, so setting Observacao
            ' before Refresh places the notes box using the previous record's state.
            If txtNroReqRecCnh.Visible = False Then
                txtObs.Location = New Point(41, 116)
            Else
                txtObs.Location = New Point(41, 142)
            End If
        End Set
    End Property

    Private Sub PopularTela()
        Try
            ' The date is shown only when its Specified flag is set, otherwise the field is
            ' cleared.
            If recolhimentoED.dataDevolucaoSpecified Then
                txtDataDevolucao.Text = JalsaRia.CFunGen.ForData(CStr(recolhimentoED.dataDevolucao))
            Else
                txtDataDevolucao.Text = String.Empty
            End If

            Select Case recolhimentoED.tpDocto
                Case ZALVORO.GpnDetalhesProcessoPenalidadeWS.tipoRecolhimentoGpnEnum.CNH
                    txtTipoDocumento.Text = "CNH"
                Case ZALVORO.GpnDetalhesProcessoPenalidadeWS.tipoRecolhimentoGpnEnum.BO
                    txtTipoDocumento.Text = "BO"
                Case ZALVORO.GpnDetalhesProcessoPenalidadeWS.tipoRecolhimentoGpnEnum.Recibo
                    txtTipoDocumento.Text = "Recibo"
                ' Any type other than CNH, BO or Recibo leaves the field blank.
                Case Else
                    txtTipoDocumento.Text = String.Empty
            End Select

            txtSituacao.Text = goTrataBD.DescrDominio("HABSITUACAOCNH", recolhimentoED.sitFinal)

            ' VB string comparison treats Nothing as equal to String.Empty, so a missing holder
            ' also hides the box.
            If recolhimentoED.posseAtual <> String.Empty Then
                txtPosseCNH.Visible = True
                txtPosseCNH.Text = recolhimentoED.posseAtual
            Else
                txtPosseCNH.Text = String.Empty
                txtPosseCNH.Visible = False
            End If

            If recolhimentoED.nroRequerimentoSpecified Then
                txtNroReqRecCnh.Visible = True
                ' The number is formatted using the service code looked up for "REC-CNH".
                txtNroReqRecCnh.Text = goGPDLib.FormataNroReq(recolhimentoED.nroRequerimento, goGPDLib.BuscaCodServico("REC-CNH"))
            Else
                txtNroReqRecCnh.Visible = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
