' Shows a driver's latest medical exam record for one penalty process as a read-only screen, and
' lets the user start a measure, open the cancel screen or send an e-mail. Carregaform must run
' first: it keeps the process code and a copy of the search data, queries the manual penalty
' service, fills and locks the fields, sets the buttons by permission and shows the form. The
' button handlers then reuse the stored code and search data. Each service client is created
' inside a single call and closed in that call's Finally block.
Imports JalsaRia
Imports ZALVORO.GpnProcessoPenalidadeWS
Imports ZALVORO.GpnProcessoPenalidadeManualWS
Imports ZALVORO.GpnDocumentoArmazenadoWS
Imports ZALVORO.CGpnGen

Public Class frmVerificarProntuario

    ''' <summary>
    ''' Process code stored by Carregaform. The record lookup, the medical info date lookup and the
    ''' verification record all use it.
    ''' </summary>
    Private mlCodProcessoPenalidade As Long
    ''' <summary>
    ''' The cancel screen and the e-mail module receive this object, which is filled from the
    ''' caller's search data by ClonarObjeto.
    ''' </summary>
    Private moPesquisaED As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED


    Public Sub New()
        MyBase.New()
        Try
            InitializeComponent()
        Catch ex As Exception
            ' The new exception keeps the same message and holds the original as its inner
            ' exception, so the caller still sees the first error.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub Carregaform(ByVal lCodProcessoPenalidade As Long, ByVal oPesquisaED As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED)
        ' Starts as Nothing so the Finally block can pass it to FechaCliente even when creating
        ' the client fails.
        Dim oGpnProcessoPenalidadeManualWS As GpnProcessoPenalidadeManualRNImplClient = Nothing
        Try

            ' pesquisar no BD as informações do último exame do Condutor, pelo campo CodProcessoPenalidade
            ' caso existam registros na tabela, preencher os campos que serão exibidos valores na tela.
            ' Tela deve ser apenasconsulta.

            moPesquisaED = New ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED
            CFunGen.ClonarObjeto(Me.moPesquisaED, oPesquisaED)
            Me.mlCodProcessoPenalidade = lCodProcessoPenalidade
            oGpnProcessoPenalidadeManualWS = New GpnProcessoPenalidadeManualRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidadeManual"))
            ' Session data is set on the client before any service call is made through it.
            CGpnGen.gSubSetaDadosSessao(oGpnProcessoPenalidadeManualWS)
            Dim oED As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
            Dim oProntuarioED As New exameMedicoProntuarioED
            Dim sDataInfMedica As String
            oED.codProcessoPenalidade = Me.mlCodProcessoPenalidade
            ' With the generated Specified pattern, the serializer sends codProcessoPenalidade
            ' only when this flag is True.
            oED.codProcessoPenalidadeSpecified = True
            oProntuarioED = oGpnProcessoPenalidadeManualWS.consultaExameMedicoProntuario(oED)

            ' Each field is copied only when its check passes, so a control whose check fails
            ' keeps its current text. The CNH and the exam date use their Specified flags instead
            ' of a string check.
            With oProntuarioED
                If (.nomeCondutor IsNot String.Empty) Then Me.txtNomeCondutor.Text = .nomeCondutor
                ' The CNH is shown with its state. For example, cnh 123 with ufCnh SP gives "123 -
                ' SP".
                If .cnhSpecified Then Me.txtCNH.Text = .cnh & " - " & .ufCnh
                If (.rg IsNot String.Empty) Then Me.txtRG.Text = .rg
                If .uf IsNot String.Empty Then Me.txtUFRG.Text = .uf
                If .tipoExame IsNot String.Empty Then Me.txtExame.Text = .tipoExame
                If .dthRealizacaoSpecified Then Me.txtDataRealizacao.Text = FormatDateTime(.dthRealizacao)
                If .resultado IsNot String.Empty Then Me.txtResultado.Text = .resultado
                If .localExecucao IsNot String.Empty Then Me.txtLocalExame.Text = .localExecucao
                ' A second service call returns the medical info date as a string. ForData formats
                ' it only when the string is neither Nothing nor empty.
                sDataInfMedica = oGpnProcessoPenalidadeManualWS.consultaSamdInfMedica(oED)
                If Not String.IsNullOrEmpty(sDataInfMedica) Then Me.prDthInfMed.Text = JalsaRia.CFunGen.ForData(sDataInfMedica)
            End With


            ' All displayed fields are locked, so the screen only shows data.
            Me.txtNomeCondutor.ReadOnly = True
            Me.txtCNH.ReadOnly = True
            Me.txtRG.ReadOnly = True
            Me.txtUFRG.ReadOnly = True
            Me.txtExame.ReadOnly = True
            Me.txtDataRealizacao.ReadOnly = True
            Me.txtResultado.ReadOnly = True
            Me.txtLocalExame.ReadOnly = True
            Me.prDthInfMed.ReadOnly = True

            ' Buttons are set by permission before the form is shown.
            HabilitaBotoes()
            goGeral.ShowForm(Me, True)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' Runs on success and on failure, after ShowForm has returned.
            CGpnGen.FechaCliente(oGpnProcessoPenalidadeManualWS)
        End Try
    End Sub

    ''' <summary>
    ''' Each button is enabled only when PossuiPerm grants its permission.
    ''' </summary>
    Private Sub HabilitaBotoes()
        Try
            Me.btnInstaurarMedida.Enabled = PossuiPerm("GPN", "PROC-INC-013", "")
            Me.btnCancelarMedida.Enabled = PossuiPerm("GPN", "PROC-CAN-013", "")
            Me.btnEnviarEmail.Enabled = PossuiPerm("GPN", "PROCESSO", "ECF")
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation, records the verification and reports success. It then offers a PDF
    ''' preview of the postal notice. The form closes whether or not the user confirms.
    ''' </summary>
    Private Sub btnInstaurarMedida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstaurarMedida.Click
        Dim oGpnProcessoPennalidatereManualWS As GpnProcessoPenalidadeManualRNImplClient = Nothing
        Dim oGpnDocumentoArmazenadoWS As GpnDocumentoArmazenadoRNImplClient = Nothing
        Try
            Dim mensagem As Boolean = MessageBox.Show(Me, "Instaurar medida?", _
                                   "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes
            If (mensagem = True) Then

                oGpnProcessoPennalidatereManualWS = New GpnProcessoPenalidadeManualRNImplClient(GetBind(), GetEndpointAddress("GpnProcessoPenalidadeManual"))
                CGpnGen.gSubSetaDadosSessao(oGpnProcessoPennalidatereManualWS)
                Dim oED As New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
                oED = New GpnProcessoPenalidadeManualWS.processoPenalidadeManualED
                oED.codProcessoPenalidade = Me.mlCodProcessoPenalidade
                oED.codProcessoPenalidadeSpecified = True

                ' Records the verification for the stored process code.
                oGpnProcessoPennalidatereManualWS.incluiVerificacaoProntuario(oED, 77)
                goGeral.FunGen.Aviso("Medida instaurada com sucesso!", Nothing)


                ' This client is created after the verification is recorded, even if the user then
                ' declines the preview.
                oGpnDocumentoArmazenadoWS = New GpnDocumentoArmazenadoRNImplClient(GetBind(), GetEndpointAddress("GpnDocumentoArmazenado"))
                CGpnGen.gSubSetaDadosSessao(oGpnDocumentoArmazenadoWS)
                Dim andamentoED As New GpnDocumentoArmazenadoWS.andamentoProcessoED

                mensagem = MessageBox.Show(Me, "Visualizar preview da Notifição Postal?", _
                                   "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes

                If (mensagem = True) Then

                    ' The preview request uses event 303 and the same process code as the
                    ' verification just recorded.
                    andamentoED.codEvento = 303
                    andamentoED.codEventoSpecified = True
                    andamentoED.codProcessoPenalidade = oED.codProcessoPenalidade
                    andamentoED.codProcessoPenalidadeSpecified = True
                    Me.Cursor = Cursors.WaitCursor
                    Dim oPdf As GpnDocumentoArmazenadoWS.pdfED = oGpnDocumentoArmazenadoWS.geraPreviewDocumentoArmazenado(andamentoED)
                    Me.Cursor = Cursors.Default
                    If (Not oPdf Is Nothing) Then
                        ' The preview opens only when the result is returned and both the pdf and
                        ' pdfBase64 fields are set.
                        If (Not oPdf.pdf Is Nothing) And (Not oPdf.pdfBase64 Is Nothing) Then
                            mostraPDF(Me, oPdf, "Preview da Notificação Postal", Nothing)
                        End If
                    End If
                End If

            End If
            Me.Close()


        Catch ex As Exception
            ' Errors go to TrataErro here instead of being rethrown.
            CFunGen.TrataErro(ex)

        Finally
            ' Either client may still be Nothing when an earlier step failed or the user declined.
            CGpnGen.FechaCliente(oGpnProcessoPennalidatereManualWS)
            CGpnGen.FechaCliente(oGpnDocumentoArmazenadoWS)
        End Try

    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()

    End Sub

    Private Sub btnAjuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAjuda.Click
        Try
            goGeral.TrataAjuda(Me.Text)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelarMedida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelarMedida.Click
        Try
            Dim oForm As New PRILAREN.frmCancelarProcessoPenalidadeManual
            ' The cancel screen gets the stored search copy and the value 6. This form then
            ' closes.
            oForm.CarregaForm(moPesquisaED, 6)
            Me.Close()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviarEmail.Click
        Dim oCtrlEspecifica As Object

        Try
            oCtrlEspecifica = Nothing
            ' Looks up the module by name. fCarregaEmail is called only when the lookup returns an
            ' object. The call is late-bound through Object, so the member is resolved at run
            ' time.
            oCtrlEspecifica = goGeral.PegaAutoModulo("PRAGPNOFI")
            If Not oCtrlEspecifica Is Nothing Then
                oCtrlEspecifica.CEspecifica.fCarregaEmail("CFC", moPesquisaED)
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub
End Class
