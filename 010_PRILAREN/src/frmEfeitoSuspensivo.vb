' Lets the user either record (mode "I") or release (mode "L") a suspensive effect on a penalty
' process, and submits it to the event web service. The caller runs CarregaForm, which copies the
' passed record into moEfSuspED, prefills the process, protocol and court fields in release mode,
' loads the motive list through MontaComboMotivo and shows the form. When the OK click passes
' ValidaTela, the handler fills the working copy from the controls, sends it to the event service
' and copies the returned record back. It then sets mbOK, so CarregaForm hands the result to the
' caller. The constructor derives the mbCETRAN and mbCALMETEC flags from the session's client and
' sector text, and these flags steer labels, motive lists and validation.
Imports ObveTra
Imports JalsaRia
Imports ZALVORO

Public Class frmEfeitoSuspensivo
    ''' <summary>
    ''' Working record for the dialog. CarregaForm builds it fresh and fills it through
    ''' ClonarObjeto, and the caller's reference is only reassigned at the end when mbOK is True.
    ''' </summary>
    Private moEfSuspED As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED = Nothing
    ''' <summary>
    ''' Mode code set by CarregaForm. MontaComboMotivo treats any value other than "I" as release.
    ''' </summary>
    Private msFuncao As String = ""
    ''' <summary>
    ''' Set only at the end of a successful OK handler, and read by CarregaForm after ShowForm
    ''' returns.
    ''' </summary>
    Private mbOK As Boolean = False
    Private mbCETRAN As Boolean = False
    Private mbCALMETEC As Boolean = False

    ''' <summary>
    ''' Returns mbOK. Only when it is True is the ByRef oEfSuspED replaced with the working record;
    ''' otherwise the caller's variable keeps its object. Exceptions are rethrown wrapped with the
    ''' same message.
    ''' </summary>
    Public Function CarregaForm(ByVal sFuncao As String, ByRef oEfSuspED As ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED) As Boolean
        Dim GpnVaraWS As ZALVORO.GpnVaraWS.GpnVaraRNImplClient = Nothing
        Try
            moEfSuspED = New ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED
            JalsaRia.CFunGen.ClonarObjeto(moEfSuspED, oEfSuspED)

            msFuncao = sFuncao

            If msFuncao = "I" Then
                'incluir
                Me.Text = "Incluir Efeito Suspensivo"
                txtDataInicio.LabelText = "Data Início:"

            ElseIf msFuncao = "L" Then
                'liberar
                Me.Text = "Liberar Efeito Suspensivo"
                txtDataInicio.LabelText = "Data Liberação:"

                ' Release prefill reads the inclusion document (documentoExternoEDInc) first and
                ' uses documentoExternoED only when that is Nothing. A protocol of 0, an empty
                ' process or a court of 0 leaves the matching field blank.
                If Not oEfSuspED.documentoExternoEDInc Is Nothing Then
                    If Not oEfSuspED.documentoExternoEDInc.nroProtocolo = 0 Then
                        txtNroProtocolo.Text = CStr(oEfSuspED.documentoExternoEDInc.nroProtocolo)
                    End If

                    If Not oEfSuspED.documentoExternoEDInc.nroProcesso = String.Empty Then
                        txtNroProcesso.Text = oEfSuspED.documentoExternoEDInc.nroProcesso
                    End If

                    If Not oEfSuspED.documentoExternoEDInc.nroIntVara = 0 Then

                        If oEfSuspED.documentoExternoEDInc.nroIntVara Then

                            ' A court id not yet in the combo is fetched by consultaSimples and
                            ' appended so it can be selected. If the service returns Nothing, the
                            ' combo keeps its current selection.
                            If cboVara.IndexOf(oEfSuspED.documentoExternoEDInc.nroIntVara) < 0 Then
                                GpnVaraWS = New ZALVORO.GpnVaraWS.GpnVaraRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnVara"))

                                CGpnGen.gSubSetaDadosSessao(GpnVaraWS)

                                Dim VaraED As New ZALVORO.GpnVaraWS.varaED
                                VaraED.nroIntVara = oEfSuspED.documentoExternoEDInc.nroIntVara
                                VaraED.nroIntVaraSpecified = True

                                VaraED = GpnVaraWS.consultaSimples(VaraED)

                                If Not VaraED Is Nothing Then
                                    cboVara.AddItem(VaraED, -1)
                                    cboVara.Value = VaraED.nroIntVara
                                End If
                            Else
                                cboVara.Value = oEfSuspED.documentoExternoEDInc.nroIntVara
                            End If
                        End If

                    End If

                ElseIf Not oEfSuspED.documentoExternoED Is Nothing Then
                    If Not oEfSuspED.documentoExternoED.nroProtocolo = 0 Then
                        txtNroProtocolo.Text = CStr(oEfSuspED.documentoExternoED.nroProtocolo)
                    End If

                    If Not oEfSuspED.documentoExternoED.nroProcesso = String.Empty Then
                        txtNroProcesso.Text = oEfSuspED.documentoExternoED.nroProcesso
                    End If

                    If Not oEfSuspED.documentoExternoED.nroIntVara = 0 Then
                        ' Same lookup as for the inclusion document, here applied to
                        ' documentoExternoED.
                        If cboVara.IndexOf(oEfSuspED.documentoExternoED.nroIntVara) < 0 Then
                            GpnVaraWS = New ZALVORO.GpnVaraWS.GpnVaraRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnVara"))

                            CGpnGen.gSubSetaDadosSessao(GpnVaraWS)

                            Dim VaraED As New ZALVORO.GpnVaraWS.varaED
                            VaraED.nroIntVara = oEfSuspED.documentoExternoED.nroIntVara
                            VaraED.nroIntVaraSpecified = True

                            VaraED = GpnVaraWS.consultaSimples(VaraED)

                            If Not VaraED Is Nothing Then
                                cboVara.AddItem(VaraED, -1)
                                cboVara.Value = VaraED.nroIntVara
                            End If
                        Else
                            cboVara.Value = oEfSuspED.documentoExternoED.nroIntVara
                        End If
                    End If

                End If
                
            End If

            ' The motive list depends on msFuncao, so this runs after msFuncao is assigned.
            MontaComboMotivo()

            goGeral.ShowForm(Me, True)

            ' mbOK can only be True here if prOK_OKClick reached its end, so a cancelled or failed
            ' dialog returns False with the caller's record unchanged.
            If mbOK Then oEfSuspED = moEfSuspED

            Return mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            ' GpnVaraWS stays Nothing unless a court lookup ran, so FechaCliente may receive
            ' Nothing here.
            CGpnGen.FechaCliente(GpnVaraWS)
        End Try
    End Function

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' The court combo is filled before CarregaForm runs, so the IndexOf checks there can
            ' find courts that are already listed.
            ZALVORO.CGpnGen.goMontaCombo.MontaComboVara(cboVara, True, 1, Nothing, "")

            ' Defaults the date to today in dd/MM/yyyy form, which already meets ValidaTela's rule
            ' that the date is not after today.
            txtDataInicio.Text = Date.Today.ToString("dd/MM/yyyy")

            txtObs.Obrigatorio = True

            ' True when the client has DESCETRA and the sector has CETRAN, or the client has CETRA
            ' but not DESCETRA.
            mbCETRAN = goGeral.MTM.cliente.ToString.Contains("DESCETRA") And goGeral.MTM.setor.ToString.Contains("CETRAN") Or (goGeral.MTM.cliente.ToString.Contains("CETRA") And Not goGeral.MTM.cliente.ToString.Contains("DESCETRA"))
            ' True when the client text contains DESDETRA or CALMETEC. Only MontaComboMotivo reads
            ' it, in release mode, where it widens the list to 62, 63, 68 and 69 unless mbCETRAN
            ' is also set.
            mbCALMETEC = goGeral.MTM.cliente.ToString.Contains("DESDETRA") Or goGeral.MTM.cliente.ToString.Contains("CALMETEC")

            If mbCETRAN Then
                txtObs.LabelText = "Justificativa do Presidente/Conselheiro Relator"
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless ValidaTela passes. Any exception goes to TrataErro and leaves the form
    ''' open with mbOK False.
    ''' </summary>
    Private Sub prOK_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Dim GpnEfeitoSuspensivoWS As ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImplClient = Nothing
        Dim oEventoWS As ZALVORO.GpnEventoWS.GpnEventoRNImplClient = Nothing
        Try
            If ValidaTela() Then
                Dim lProcessoPenalidade As Long = moEfSuspED.codProcessoPenalidade

                If moEfSuspED Is Nothing Then
                    moEfSuspED = New ZALVORO.GpnEfeitoSuspensivoWS.efeitoSuspensivoED
                End If

                ' The penalty process id is carried over and flagged Specified so the service
                ' receives it.
                moEfSuspED.codProcessoPenalidade = lProcessoPenalidade
                moEfSuspED.codProcessoPenalidadeSpecified = True

                ' In inclusion mode the motive and date fill the suspension fields. The
                ' observation is only written when it is not blank, so a blank box keeps any value
                ' the record already had.
                If msFuncao = "I" Then
                    moEfSuspED.codGddMotEfeitoSusp = CShort(cboMotivo.Value)
                    moEfSuspED.codGddMotEfeitoSuspSpecified = True

                    moEfSuspED.dthSuspensao = CDate(txtDataInicio.TextMask)
                    moEfSuspED.dthSuspensaoSpecified = True

                    If txtObs.Text.Trim <> "" Then
                        moEfSuspED.observacaoEfeito = txtObs.Text
                    End If

                ElseIf msFuncao = "L" Then
                    ' Outside the CETRAN context, releasing a record whose owner-organ text
                    ' contains CETRAN or DESCETRA asks for confirmation. Answering No exits with
                    ' the form still open and mbOK still False.
                    If Not mbCETRAN And (moEfSuspED.controlePropriedades.ctrOrgAtu.ToString.Contains("CETRAN") Or moEfSuspED.controlePropriedades.ctrOrgAtu.ToString.Contains("DESCETRA")) Then
                        If MsgBox("Efeito Suspensivo incluído pelo CETRAN. Deseja efetuar a liberação?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If

                    ' Release mode fills the parallel liberation fields: motive, date and
                    ' observation.
                    moEfSuspED.codGddMotLiberSusp = CShort(cboMotivo.Value)
                    moEfSuspED.codGddMotLiberSuspSpecified = True

                    moEfSuspED.dthLiberacao = CDate(txtDataInicio.TextMask)
                    moEfSuspED.dthLiberacaoSpecified = True

                    If txtObs.Text.Trim <> "" Then
                        moEfSuspED.observacaoLiberacao = txtObs.Text
                    End If
                End If

                ' A document record is built only for a court above index 0, matching ValidaTela
                ' and ValidaCampos2, which treat index 0 or less as no court. A blank protocol is
                ' sent as 0 with Specified True. Example: court at index 3, process "X", protocol
                ' blank gives nroProcesso "X" and nroProtocolo 0.
                If cboVara.SelectedIndex > 0 Then
                    Dim oDocExtEd As New ZALVORO.GpnEfeitoSuspensivoWS.documentoExternoED
                    oDocExtEd.nroIntVara = CInt(cboVara.Value)
                    oDocExtEd.nroIntVaraSpecified = True

                    oDocExtEd.nroIntTpDocExterno = 1
                    oDocExtEd.nroIntTpDocExternoSpecified = True

                    oDocExtEd.nroProcesso = txtNroProcesso.Text

                    If txtNroProtocolo.Text <> String.Empty Then
                        oDocExtEd.nroProtocolo = CLng(txtNroProtocolo.Text)
                    Else
                        oDocExtEd.nroProtocolo = 0
                    End If

                    oDocExtEd.nroProtocoloSpecified = True

                    moEfSuspED.documentoExternoED = oDocExtEd
                End If

                GpnEfeitoSuspensivoWS = New ZALVORO.GpnEfeitoSuspensivoWS.GpnEfeitoSuspensivoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEfeitoSuspensivo"))

                CGpnGen.gSubSetaDadosSessao(GpnEfeitoSuspensivoWS)

                ' Both modes send the record to executaOperacao and differ only in the event code.
                ' The event service uses its own efeitoSuspensivoED type, so the record is cloned
                ' into it and the returned one is cloned back into moEfSuspED, which reaches the
                ' caller.
                If msFuncao = "I" Then
                    oEventoWS = New ZALVORO.GpnEventoWS.GpnEventoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEvento"))

                    CGpnGen.gSubSetaDadosSessao(oEventoWS)

                    Dim oEventoOperacaoED As New ZALVORO.GpnEventoWS.operacaoED
                    oEventoOperacaoED.efeitoSuspensivoED = New ZALVORO.GpnEventoWS.efeitoSuspensivoED

                    With oEventoOperacaoED
                        JalsaRia.CFunGen.ClonarObjeto(oEventoOperacaoED.efeitoSuspensivoED, moEfSuspED)

                        .codigoEventoEnum = ZALVORO.GpnEventoWS.codigoEventoEnum.INCLUSAO_EFEITO_SUSPENSIVO_MANUAL
                        .codigoEventoEnumSpecified = True
                    End With

                    oEventoOperacaoED = oEventoWS.executaOperacao(oEventoOperacaoED)
                    JalsaRia.CFunGen.ClonarObjeto(moEfSuspED, oEventoOperacaoED.efeitoSuspensivoED)

                    goGeral.FunGen.Aviso("Efeito Suspensivo incluído com sucesso.", Nothing)
                ElseIf msFuncao = "L" Then
                    oEventoWS = New ZALVORO.GpnEventoWS.GpnEventoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnEvento"))

                    CGpnGen.gSubSetaDadosSessao(oEventoWS)

                    Dim oEventoOperacaoED As New ZALVORO.GpnEventoWS.operacaoED
                    oEventoOperacaoED.efeitoSuspensivoED = New ZALVORO.GpnEventoWS.efeitoSuspensivoED

                    With oEventoOperacaoED
                        JalsaRia.CFunGen.ClonarObjeto(oEventoOperacaoED.efeitoSuspensivoED, moEfSuspED)

                        .codigoEventoEnum = ZALVORO.GpnEventoWS.codigoEventoEnum.LIBERACAO_EFEITO_SUSPENSIVO
                        .codigoEventoEnumSpecified = True
                    End With

                    oEventoOperacaoED = oEventoWS.executaOperacao(oEventoOperacaoED)
                    JalsaRia.CFunGen.ClonarObjeto(moEfSuspED, oEventoOperacaoED.efeitoSuspensivoED)

                    goGeral.FunGen.Aviso("Efeito Suspensivo liberado com sucesso.", Nothing)
                End If

                ' Reached only when executaOperacao returned without throwing.
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ' Both clients are closed whether or not the operation ran. Either one may still be
            ' Nothing if validation failed or the user declined.
            CGpnGen.FechaCliente(GpnEfeitoSuspensivoWS)
            CGpnGen.FechaCliente(oEventoWS)
        End Try
    End Sub

    ''' <summary>
    ''' Works as a first-match chain. A missing motive fails first. A non-blank observation then
    ''' returns only txtObs.Valida. In CETRAN mode a blank observation fails. Otherwise the date
    ''' must be present, parse with IsDate and not be after today, and the motive codes 52, 53, 62
    ''' and 63 need an observation or a complete court document.
    ''' </summary>
    Private Function ValidaTela() As Boolean
        Try
            If cboMotivo.SelectedIndex < 0 Then
                goGeral.FunGen.Aviso("Campo Motivo é obrigatório.", Nothing)
                Return False
            ElseIf txtObs.Text.Trim <> "" Then
                ' Example: motive chosen and observation "abc" returns txtObs.Valida without
                ' reaching the date checks below.
                Return txtObs.Valida
            ElseIf mbCETRAN Then
                ' The earlier branch already handled a non-blank observation, so in CETRAN mode
                ' this branch is reached only with a blank observation and reports the
                ' justification as required.
                If txtObs.Text.Trim = "" Then
                    goGeral.FunGen.Aviso("É obrigatório informar a Justificativa.", Nothing)
                    Return False
                End If
            Else
                ' The date messages reuse the box's current label without its colon, so they say
                ' "Data Início" or "Data Liberação" depending on the mode.
                If txtDataInicio.Text.Trim = "" Then
                    goGeral.FunGen.Aviso("Campo " & txtDataInicio.LabelText.Replace(":", "") & " é obrigatório.", Nothing)
                    Return False
                ElseIf Not IsDate(txtDataInicio.TextMask) Then
                    goGeral.FunGen.Aviso(txtDataInicio.LabelText.Replace(":", "") & " inválida.", Nothing)
                    Return False
                ElseIf CDate(txtDataInicio.TextMask) > Date.Today Then
                    goGeral.FunGen.Aviso(txtDataInicio.LabelText.Replace(":", "") & " deve ser menor ou igual à data atual.", Nothing)
                    Return False
                ElseIf cboMotivo.Value = 52 Or cboMotivo.Value = 62 Or cboMotivo.Value = 53 Or cboMotivo.Value = 63 Then
                    If cboVara.SelectedIndex <= 0 And txtObs.Text.Trim = "" Then
                        goGeral.FunGen.Aviso("É obrigatório informar Observação ou Documento.", Nothing)
                        Return False
                    ElseIf cboVara.SelectedIndex > 0 And txtObs.Text.Trim = "" Then
                        Return ValidaCampos2()
                    ElseIf txtObs.Text.Trim <> "" And cboVara.SelectedIndex = -1 Then
                        Return txtObs.Valida
                    Else
                        Return ValidaCampos2() And txtObs.Valida
                    End If
                End If

            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Requires a court above index 0, a process number and a protocol number, and reports the
    ''' first one that is missing. It is called from ValidaTela only for motives 52, 53, 62 and 63.
    ''' </summary>
    Private Function ValidaCampos2()
        Try
            If cboVara.SelectedIndex <= 0 Then
                goGeral.FunGen.Aviso("Campo Vara Judicial é obrigatório.", Nothing)
                Return False
            ElseIf txtNroProcesso.Text.Trim = "" Then
                goGeral.FunGen.Aviso("Campo Nº Processo é obrigatório.", Nothing)
                Return False
            ElseIf txtNroProtocolo.Text.Trim = "" Then
                goGeral.FunGen.Aviso("Campo Nº Protocolo é obrigatório.", Nothing)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Chooses the source by mode and flags. Inclusion reads GPNEFEITOSUSPENSIVO and release reads
    ''' GPNLIBEFEITOSUSPENS, and mbCETRAN is checked before mbCALMETEC. The combo is cleared first,
    ''' so calling this again does not add duplicate rows.
    ''' </summary>
    Private Sub MontaComboMotivo()
        Try
            Dim RsCon As ObveTra.PRRecordSet
            Dim cSqlConsulta As String = ""

            cboMotivo.Clear()

            If msFuncao = "I" Then
                If mbCETRAN Then
                    cSqlConsulta = "SELECT * FROM GPNEFEITOSUSPENSIVO WHERE codigo IN (58)"
                Else
                    cSqlConsulta = "SELECT * FROM GPNEFEITOSUSPENSIVO WHERE codigo IN (52, 53)"
                End If
            Else
                If mbCETRAN Then
                    cSqlConsulta = "SELECT * FROM GPNLIBEFEITOSUSPENS WHERE codigo IN (68)"
                ElseIf mbCALMETEC Then
                    cSqlConsulta = "SELECT * FROM GPNLIBEFEITOSUSPENS WHERE codigo IN (62, 63, 68, 69)"
                Else
                    cSqlConsulta = "SELECT * FROM GPNLIBEFEITOSUSPENS WHERE codigo IN (62, 63)"
                End If
            End If

            RsCon = goGeral.MDB.OpenPRRecordSet(cSqlConsulta, prTipoPRRecordset.pr_ForwardOnly)

            ' The forward-only recordset is walked once from its first row until EOF.
            RsCon.MoveFirst()
            While Not RsCon.EOF
                ' Each row is added as description and code joined by the combo's column
                ' delimiter, with the code in the second column.
                cboMotivo.AddItem(RsCon.Fields("descricao").Value & cboMotivo.ColDelim & RsCon.Fields("codigo").Value)
                RsCon.MoveNext()
            End While
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the court form in inclusion mode. On success the new court is appended and selected by
    ''' its id. The cursor is restored on both the normal and the error path.
    ''' </summary>
    Private Sub btnNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim oFormVara As New ZALVORO.frmOrgaoOficial
            Dim oVaraED As New ZALVORO.GpnVaraWS.varaED

            If oFormVara.CarregaForm(oVaraED, "I", 1) Then
                cboVara.AddItem(oVaraED, -1)
                ' Selection goes by IndexOf on the new id, so the new court becomes current and
                ' passes the index-above-0 checks in validation and in the OK handler.
                cboVara.SelectedIndex = cboVara.IndexOf(oVaraED.nroIntVara)
            End If

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
