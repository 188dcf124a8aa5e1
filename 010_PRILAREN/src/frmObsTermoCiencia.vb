' Emits or cancels a Termo de Ciência for a penalty process, chosen by the function letter passed
' in. CarregarForm stores the process record, function letter and emission type, fills the display
' control and shows the form, then returns mbOK. The OK button runs EmitirTermoCiencia for "E" or
' CancelarTermoCiencia for "C", and both need a non-empty reason from validaDadosTela. Emission
' fetches a PDF from the document service, prints it from the temp folder and, in EMISSAO mode,
' can confirm the signature through the process service. Any error clears mbOK.
Imports ZALVORO

Public Class frmObsTermoCiencia

#Region "Propriedades"

    ''' <summary>
    ''' Process record received by CarregarForm; its codes feed every service request and the choice
    ''' of event code.
    ''' </summary>
    Private moProcesso As GpnProcessoPenalidadeWS.pesquisaProcessoED

    ''' <summary>
    ''' Value returned by CarregarForm: set True on OK, then cleared by a failed validation or by
    ''' any error.
    ''' </summary>
    Private mbOK As Boolean

    ''' <summary>
    ''' "E" selects emission and "C" cancellation; any other letter leaves the title unchanged, and
    ''' OK then only sets mbOK.
    ''' </summary>
    Private msFuncao As String

    ''' <summary>
    ''' Only EMISSAO leads to the signature question after printing.
    ''' </summary>
    Private mTipoEmissao As ZALVORO.Enums.enEmissao

#End Region

#Region "Métodos"

    ''' <summary>
    ''' The fields must be set before MontarTela, which reads them. mbOK is read only after ShowForm
    ''' returns, so it holds whatever the OK handler left.
    ''' </summary>
    Public Function CarregarForm(ByVal oPpesqED As GpnProcessoPenalidadeWS.pesquisaProcessoED, _
                                 ByVal sFuncao As String, ByVal tipoEmissao As ZALVORO.Enums.enEmissao) As Boolean
        Try
            moProcesso = oPpesqED
            msFuncao = sFuncao
            mTipoEmissao = tipoEmissao

            MontarTela()
            goGeral.ShowForm(Me, True)
            Return mbOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    Private Sub MontarTela()
        Try
            ucCumprimento.Processo = moProcesso.codigoProcessoFormatado
            ucCumprimento.Tipo = moProcesso.tipoProcessoFormatado
            ucCumprimento.Situacao = moProcesso.situacaoProcesso
            ucCumprimento.NomeCondutor = moProcesso.nomeIndividuo
            ucCumprimento.CNH = CStr(moProcesso.cnh)

            If msFuncao.Equals("E") Then
                Me.Text = "Emitir Termo de Ciência"
            ElseIf msFuncao = "C" Then
                Me.Text = "Cancelar Termo de Ciência"
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            ' Set before dispatching so a completed action returns True. validaDadosTela and the
            ' catch below reset it.
            mbOK = True
            If msFuncao.Equals("E") Then
                EmitirTermoCiencia()
            ElseIf msFuncao = "C" Then
                CancelarTermoCiencia()
            End If

        Catch ex As Exception
            ' Errors rethrown by either action stop here and are not passed on. The form is not
            ' closed on this path.
            JalsaRia.CFunGen.TrataErro(ex)
            mbOK = False
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        ucCumprimento.Motivo = String.Empty
    End Sub

    Private Sub CancelarTermoCiencia()
        Try
            If validaDadosTela() Then

                Dim _Web As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = _
                    New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(_Web)

                Dim _OleED As GpnProcessoPenalidadeWS.andamentoProcessoED = New GpnProcessoPenalidadeWS.andamentoProcessoED()
                _OleED.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                ' The Specified flag must be True, or the serializer leaves the value out of the
                ' request.
                _OleED.codProcessoPenalidadeSpecified = True
                _OleED.observacao = ucCumprimento.Motivo

                Me.Cursor = Cursors.WaitCursor
                ' The Finally block closes the client whether the call succeeds or throws; the
                ' outer catch then restores the cursor.
                Try
                    _Web.cancelaTermoCiencia(_OleED)
                Finally
                    ZALVORO.CGpnGen.FechaCliente(_Web)
                End Try

                Me.Cursor = Cursors.Default
                ' The form closes only after the cancel call returns without error.
                Me.Close()
            End If
        Catch ex As Exception
            mbOK = False
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub EmitirTermoCiencia()
        Try
            If validaDadosTela() Then

                Dim _Web As GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient = _
                    New GpnDocumentoArmazenadoWS.GpnDocumentoArmazenadoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnDocumentoArmazenado"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(_Web)

                Dim _OleED As GpnDocumentoArmazenadoWS.andamentoProcessoED = New GpnDocumentoArmazenadoWS.andamentoProcessoED
                ' The event code is 180 when the process type is 25 or tipoInstauracao is 1, and
                ' 380 otherwise. For example, type 25 with instauração 2 gives 180, and type 10
                ' with instauração 2 gives 380.
                _OleED.codEvento = CInt(IIf(moProcesso.codTipoProcessoPenalidade = 25 OrElse moProcesso.tipoInstauracao = 1, 180, 380))
                _OleED.codEventoSpecified = True
                _OleED.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                _OleED.codProcessoPenalidadeSpecified = True
                _OleED.observacao = ucCumprimento.Motivo

                Dim oPDF As GpnDocumentoArmazenadoWS.pdfED

                Me.Cursor = Cursors.WaitCursor
                Try
                    oPDF = _Web.geraDocumentoNaoArmazenado(_OleED, True)
                Finally
                    ZALVORO.CGpnGen.FechaCliente(_Web)
                End Try
                Me.Cursor = Cursors.Default

                ' The name is built from the process code plus a timestamp to the second, so
                ' repeated emissions for the same process get different temp files.
                Dim sNomeArquivo As String = "~Emissao" & moProcesso.codProcessoPenalidade & _
                    "_" & DateTime.Now.ToString("ddMMyyyyHHmmss") & ".pdf"

                ' A null result or an empty Base64 string throws, and the outer catch wraps the
                ' error. A failed conversion only skips printing, and the signature question is
                ' still asked.
                If oPDF IsNot Nothing Then
                    If oPDF.pdfBase64 <> "" Then
                        If JalsaRia.CFunGen.ConvertFileFromBase64(oPDF.pdfBase64, ZALVORO.CGpnGen.PastaTemp & sNomeArquivo) Then
                            Call ZALVORO.CGpnGen.ImprimirArquivo(ZALVORO.CGpnGen.PastaTemp & sNomeArquivo, False, False)
                        End If

                        'Deseja confirmar?
                        If mTipoEmissao = ZALVORO.Enums.enEmissao.EMISSAO Then
                            ' DefaultButton2 makes No the default, so pressing Enter does not
                            ' confirm the signature.
                            If MsgBox("Condutor assinou o Termo de Ciência?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) _
                                = MsgBoxResult.Yes Then
                                Dim _WebTermo As GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient = _
                                        New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                                ZALVORO.CGpnGen.gSubSetaDadosSessao(_WebTermo)

                                Dim _daEneed As GpnProcessoPenalidadeWS.processoPenalidadeED = New GpnProcessoPenalidadeWS.processoPenalidadeED
                                _daEneed.codProcessoPenalidade = moProcesso.codProcessoPenalidade
                                _daEneed.codProcessoPenalidadeSpecified = True

                                Me.Cursor = Cursors.WaitCursor
                                Try
                                    _WebTermo.confirmaTermoCiencia(_daEneed)
                                Finally
                                    ZALVORO.CGpnGen.FechaCliente(_WebTermo)
                                End Try
                                Me.Cursor = Cursors.Default
                                ' The form closes only after a Yes answer and a confirmation call
                                ' that succeeds. No leaves it open.
                                Me.Close()
                            End If
                        End If
                    Else
                        Throw New Exception("A consulta de documentos retornou um arquivo vazio.")
                    End If
                Else
                    Throw New Exception("A consulta de documentos retornou um objeto nulo.")
                End If
            End If

        Catch ex As Exception
            mbOK = False
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Funções auxiliares"

    Private Function validaDadosTela() As Boolean
        Try
            Dim bValido As Boolean = False
            ' Only an exactly empty reason is rejected; a reason made only of spaces passes.
            If ucCumprimento.Motivo = String.Empty Then
                goGeral.FunGen.Aviso("Informe o motivo.", ucCumprimento)
                mbOK = False
            Else
                bValido = True
            End If

            Return bValido
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

End Class
