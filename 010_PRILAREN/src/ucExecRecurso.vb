' Gathers the outcome of a request (result, date, opinion, standard-text title and observation),
' checks it, and either packs it into a name/value field collection for execution through moGpdReq
' or writes it into a julgamentoED sent to the GpnJulgamento web service. CodigoServico must be
' set after construction so the result combo gets filled. Picking a result rebuilds the title
' combo and clears the opinion, and picking a title loads its standard text into the opinion.
' ExecutarRecurso chooses Valida or ValidaJulgDefesa by its own bDefesa argument. Either one shows
' a warning and returns Nothing when a check fails.
Imports ZALVORO.GpnJulgamentoWS

Public Class ucExecRecurso
    'Ocorr. 2018/54349
    Private moGpdGen As Object,                                                                moGpdReq As Object
    ''' <summary>
    ''' Read only by the result-change handlers to preselect the first title on DEFERIDO.
    ''' ExecutarRecurso decides by its bDefesa parameter, not by this flag.
    ''' </summary>
    Private mbEhDefesa As Boolean
    ''' <summary>
    ''' Selected result index captured on Enter and compared on Leave, so the title combo is rebuilt
    ''' only when the selection actually changed.
    ''' </summary>
    Private mValorPrResultadoAnt As Integer

    Public Property EhDefesa() As Boolean
        Get
            Return mbEhDefesa
        End Get
        Set(ByVal Value As Boolean)
            mbEhDefesa = Value
        End Set
    End Property
    ''' <summary>
    ''' Stays 0 until set. It is also passed as the service code when the title combo is rebuilt.
    ''' </summary>
    Private miCodServ As Integer = 0
    Public Property CodigoServico() As Integer
        Get
            Return miCodServ
        End Get
        Set(ByVal Value As Integer)
            Try
                miCodServ = Value
                ' The value is always stored, but the result combo is filled only when moGpdGen
                ' exists and the code is positive. Setting 0 therefore leaves the combo as it was.
                If Not moGpdGen Is Nothing AndAlso Value > 0 Then
                    moGpdGen.MontaComboResultServ(prResultado, miCodServ, True)
                End If
            Catch ex As Exception
                ' Rethrows with the same message and keeps the original as the inner exception.
                Throw New System.Exception(ex.Message, ex)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Returns whatever executa9 or executa7 returns. When validation yields Nothing, it returns
    ''' the Boolean default False, and the validator has already shown the warning.
    ''' </summary>
    Public Function ExecutarRecurso(ByVal lNroReqRecurso As Long, ByVal iTpRecurso As Integer, _
                                    ByVal lCodProcesso As Long, Optional ByVal bDefesa As Boolean = False) As Boolean
        Dim moDados As Object = Nothing                                   'portal
        Try

            'Ocorr. 2018/54349
            If bDefesa Then
                moDados = ValidaJulgDefesa(lNroReqRecurso, lCodProcesso)
            Else
                moDados = Valida(lNroReqRecurso, iTpRecurso, lCodProcesso)
            End If

            If Not moDados Is Nothing Then
                ' Only a title past index 0 sends its code as the extra argument of executa9. At
                ' index 0 or with no selection, executa7 is called without it, even though the
                ' field collection may already hold COD-TEXTO-EXEC.
                If prTituloParecer.SelectedIndex > 0 Then
                    Return moGpdReq.executa9(lNroReqRecurso, CInt(prResultado.Value(1)), txtParecer.Text, moDados, CLng(prTituloParecer.Value(1)))

                Else
                    Return moGpdReq.executa7(lNroReqRecurso, CInt(prResultado.Value(1)), txtParecer.Text, moDados)

                End If
            Else
                Exit Function
            End If
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)

        End Try
    End Function


    ''' <summary>
    ''' Alters the judgment given, which carries the motive chosen for it (frmSelMotAltJulg): the
    ''' result, date, opinion and title typed, checked as for an execution. False when a check fails.
    ''' </summary>
    Public Function AlterarJulgamento(ByVal oJulgamento As julgamentoED, ByVal lNroReqRecurso As Long, ByVal iTpRecurso As Integer, ByVal lCodProcesso As Long) As Boolean
        ' Valida is used only as a gate here: its field collection is discarded and the values are
        ' read again from the controls.
        If Valida(lNroReqRecurso, iTpRecurso, lCodProcesso) Is Nothing Then Return False
        With oJulgamento
            ' CShort is narrower than the CInt used elsewhere, so a result code above 32767 throws
            ' an overflow.
            .nroIntResultServGpd = CShort(prResultado.Value(1))
            .nroIntResultServGpdSpecified = True
            ' Parsing is safe at this point because Valida has already rejected an empty,
            ' unparseable or future date.
            .dthJulgamento = CDate(txtData.TextMask)
            .dthJulgamentoSpecified = True
            .parecer = txtParecer.Text.Trim
            .observacao = txtObs.Text.Trim
            ' The title is optional. Its Specified flag is set only with a positive code, so
            ' without one the service receives no title code.
            If prTituloParecer.Value(1) > 0 Then
                .codTextoExecGpd = CInt(prTituloParecer.Value(1))
                .codTextoExecGpdSpecified = True
            End If
        End With
        ' A new client is built per call from the shared binding and the "GpnJulgamento" endpoint,
        ' and Using disposes it afterwards.
        Using oServico As New GpnJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnJulgamento"))
            ' Session data is applied to the client before the call.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oServico)
            ' Service exceptions are not caught and reach the caller. True is returned only after
            ' this call completes.
            oServico.alteraExecucaoJulgamentoDefesa(oJulgamento)
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Builds the fields in a fixed order: NRO-REQ, COD-PROCESSO, TP-RECURSO, RESULTADO,
    ''' DATA-EXECUCAO, PARECER and OBSERVACAO, then NRO-INT-RESULT-SERV and COD-TEXTO-EXEC only when
    ''' their codes are positive. The first failed check shows a warning and returns Nothing.
    ''' </summary>
    Private Function Valida(ByVal lNroReqRecurso As Long, ByVal iTpRecurso As Integer, ByVal lCodProcesso As Long) As Object
        Dim oCampo As Object = Nothing
        Dim oDados As Object = Nothing
        Dim moTrans As Object
        Try
            oDados = CreateObject("PRGPDLIB.DADOSSERVICOED")
            moTrans = CreateObject("ObveTra.CMfTransacao")

            ' The collection must be assigned before any CAMPOED is added to it.
            oDados.campos = moTrans.NewCollection

            If Not oDados Is Nothing Then
                '{Ini - portal}
                oCampo = CreateObject("PRGPDLIB.CAMPOED")
                oCampo.nome = "NRO-REQ"
                oCampo.valor = lNroReqRecurso
                oDados.campos.Add(oCampo)

                oCampo = CreateObject("PRGPDLIB.CAMPOED")
                oCampo.nome = "COD-PROCESSO"
                oCampo.valor = lCodProcesso
                oDados.campos.Add(oCampo)
                '{Fm - portal}


                oCampo = CreateObject("PRGPDLIB.CAMPOED")
                oCampo.nome = "TP-RECURSO"
                oCampo.valor = iTpRecurso
                oDados.campos.Add(oCampo)

                ' A SelectedIndex below 0 means no result was chosen.
                If prResultado.SelectedIndex < 0 Then
                    goGeral.FunGen.Aviso("Campo Resultado deve ser informado.")
                    Exit Function
                Else
                    oCampo = CreateObject("PRGPDLIB.CAMPOED")
                    oCampo.nome = "RESULTADO"
                    ' RESULTADO carries the displayed text, while the numeric code goes separately
                    ' as NRO-INT-RESULT-SERV.
                    oCampo.valor = prResultado.Text
                    oDados.campos.Add(oCampo)
                End If

                ' The date is checked in three steps: blank text, then TextMask not parseable,
                ' then later than today. Date.Today has no time part, so today's date passes and
                ' only later days fail.
                If txtData.Text.Trim = "" Then
                    goGeral.FunGen.Aviso("Campo Data é obrigatório.")
                    Exit Function
                Else
                    If Not IsDate(txtData.TextMask) Then
                        goGeral.FunGen.Aviso("Data inválida.")
                        Exit Function
                    Else
                        If CDate(txtData.TextMask) > Date.Today Then
                            goGeral.FunGen.Aviso("Data deve ser menor ou igual à data atual.")
                            Exit Function
                        End If

                        oCampo = CreateObject("PRGPDLIB.CAMPOED")
                        oCampo.nome = "DATA-EXECUCAO"
                        ' Sent as eight digits (year, month, day, zero-padded) regardless of the
                        ' dd/MM/yyyy form shown in the box.
                        oCampo.valor = CDate(txtData.TextMask).ToString("yyyyMMdd")
                        oDados.campos.Add(oCampo)
                    End If

                End If

                ' When the box's own Valida returns False, Nothing is returned without any warning
                ' from this method.
                If Not txtParecer.Valida() Then
                    Exit Function
                Else
                    oCampo = CreateObject("PRGPDLIB.CAMPOED")
                    oCampo.nome = "PARECER"
                    ' With a blank opinion, PARECER is still added, keeping whatever value a fresh
                    ' CAMPOED holds.
                    oCampo.valor = IIf(txtParecer.Text.Trim <> String.Empty, txtParecer.Text.Trim, oCampo.valor)
                    oDados.campos.Add(oCampo)
                End If

                '{Ini - portal}
                oCampo = CreateObject("PRGPDLIB.CAMPOED")
                oCampo.nome = "OBSERVACAO"
                ' The observation is always added, even when empty.
                oCampo.valor = txtObs.Text.Trim
                oDados.campos.Add(oCampo)
                '{Fm - portal}

                If prResultado.Value(1) > 0 Then
                    oCampo = CreateObject("PRGPDLIB.CAMPOED")
                    oCampo.nome = "NRO-INT-RESULT-SERV"
                    oCampo.valor = CInt(prResultado.Value(1))
                    oDados.campos.Add(oCampo)
                End If
                If prTituloParecer.Value(1) > 0 Then
                    oCampo = CreateObject("PRGPDLIB.CAMPOED")
                    oCampo.nome = "COD-TEXTO-EXEC"
                    oCampo.valor = CLng(prTituloParecer.Value(1))
                    oDados.campos.Add(oCampo)
                End If

            End If
            Return oDados
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Same packing as Valida, with these differences: there is no TP-RECURSO, the opinion must be
    ''' non-blank and is checked before the date, and NRO-INT-PENA-CNH is added for results flagged
    ''' in column 2.
    ''' </summary>
    Private Function ValidaJulgDefesa(ByVal lNroReqRecurso As Long, ByVal lCodProcesso As Long) As Object
        Try
            Dim oJulg As New julgamentoED
            Dim oCAMPOED As Object = Nothing
            Dim oDadosServ As Object = Nothing
            Dim moTrans As Object
            Dim iNroIntPena As Integer

            oDadosServ = CreateObject("PRGPDLIB.DADOSSERVICOED")
            moTrans = CreateObject("ObveTra.CMfTransacao")

            oDadosServ.campos = moTrans.NewCollection

            If Not oDadosServ Is Nothing Then
                oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                oCAMPOED.nome = "NRO-REQ"
                oCAMPOED.valor = lNroReqRecurso
                oDadosServ.campos.Add(oCAMPOED)

                oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                oCAMPOED.nome = "COD-PROCESSO"
                oCAMPOED.valor = lCodProcesso
                oDadosServ.campos.Add(oCAMPOED)

                If prResultado.SelectedIndex < 0 Then
                    goGeral.FunGen.Aviso("Campo Resultado deve ser informado.")
                    Exit Function
                Else
                    oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                    oCAMPOED.nome = "RESULTADO"
                    oCAMPOED.valor = prResultado.Text
                    oDadosServ.campos.Add(oCAMPOED)
                End If

                ' When the opinion text is Nothing, both the opinion and date checks are skipped,
                ' and neither PARECER nor DATA-EXECUCAO is added.
                If Not txtParecer.Text Is Nothing Then
                    If txtParecer.Text.Trim <> "" Then
                        oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                        oCAMPOED.nome = "PARECER"
                        oCAMPOED.valor = txtParecer.Text.Trim
                        oDadosServ.campos.Add(oCAMPOED)
                    Else
                        goGeral.FunGen.Aviso("Campo Parecer deve ser informado.")
                        Exit Function
                    End If

                    If txtData.Text.Trim = "" Then
                        goGeral.FunGen.Aviso("Campo Data é obrigatório.")
                        Exit Function
                    Else
                        If Not IsDate(txtData.TextMask) Then
                            goGeral.FunGen.Aviso("Data inválida.")
                            Exit Function
                        Else
                            If CDate(txtData.TextMask) > Date.Today Then
                                goGeral.FunGen.Aviso("Data deve ser menor ou igual à data atual.")
                                Exit Function
                            End If

                            oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                            oCAMPOED.nome = "DATA-EXECUCAO"
                            oCAMPOED.valor = CDate(txtData.TextMask).ToString("yyyyMMdd")
                            oDadosServ.campos.Add(oCAMPOED)
                        End If
                    End If

                End If

                ' A flag of 1 in the result's second value column makes a new ucPenaCNH look up
                ' the penalty number for this process.
                If prResultado.Value(2) = 1 Then
                    Dim oPenaCNH As New ucPenaCNH
                    iNroIntPena = oPenaCNH.ConsultaNroIntPena(lCodProcesso)

                    oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                    oCAMPOED.nome = "NRO-INT-PENA-CNH"
                    oCAMPOED.valor = iNroIntPena
                    oDadosServ.campos.Add(oCAMPOED)
                End If

                oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                oCAMPOED.nome = "OBSERVACAO"
                ' The observation is always added, even when empty.
                oCAMPOED.valor = txtObs.Text.Trim
                oDadosServ.campos.Add(oCAMPOED)

                If prResultado.Value(1) > 0 Then
                    oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                    oCAMPOED.nome = "NRO-INT-RESULT-SERV"
                    oCAMPOED.valor = CInt(prResultado.Value(1))
                    oDadosServ.campos.Add(oCAMPOED)
                End If
                If prTituloParecer.Value(1) > 0 Then
                    oCAMPOED = CreateObject("PRGPDLIB.CAMPOED")
                    oCAMPOED.nome = "COD-TEXTO-EXEC"
                    oCAMPOED.valor = CLng(prTituloParecer.Value(1))
                    oDadosServ.campos.Add(oCAMPOED)
                End If
            End If

            'PORTAL{
            Return oDadosServ
            'PORTAL}

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the title list from the current service code, the routing code found for "EXECUTA"
    ''' and the selected result code. It then clears the opinion so no text from the previous result
    ''' remains.
    ''' </summary>
    Private Sub prResultado_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles prResultado.Changed
        Try
            Dim nCodServ As Integer

            nCodServ = moGpdGen.BuscaNroIntEncam("EXECUTA")

            goGeral.ObjInterface.MontaComboTituloTextoPadrao2(prTituloParecer, goGeral.MTM.Cliente, miCodServ, _
                                                              nCodServ, prResultado.Value(1), False, False, True)

            txtParecer.Text = ""

            ' In defense mode a DEFERIDO result preselects the first title.
            If mbEhDefesa Then
                If prResultado.Value = "DEFERIDO" Then
                    prTituloParecer.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            ' Errors are reported through TrataErro instead of being rethrown, because this runs
            ' as an event handler.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Outside the designer, the service objects are created and the date box starts at
            ' today in dd/MM/yyyy.
            If Not JalsaRia.CFunGen.DesignMode Then
                moGpdGen = goTrataBD.CreateCGpdGen
                moGpdReq = goGpdReq
                txtData.Text = Date.Today.ToString("dd/MM/yyyy")
            End If
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub prTituloParecer_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTituloParecer.Changed
        Try

            Dim oTextPdr As Object
            oTextPdr = CreateObject("EvraRia.TextoPadraoED")
            oTextPdr = goGeral.ObjInterface.BuscaTextosPadrao(prTituloParecer.Value(1))

            ' An empty standard text clears the opinion. When nothing is found, the opinion is
            ' left as it was.
            If Not oTextPdr Is Nothing Then
                If oTextPdr.Texto <> "" Then
                    txtParecer.Text = oTextPdr.Texto
                Else
                    txtParecer.Text = ""
                End If
            End If

        Catch ex As Exception
           JalsaRia.CFunGen.TrataErro(ex)
         
        End Try
    End Sub
    ''' <summary>
    ''' With no result chosen, all titles are removed and the opinion cleared, so no title from an
    ''' earlier result can be picked.
    ''' </summary>
    Private Sub prTituloParecer_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTituloParecer.Enter
        If prResultado.SelectedIndex = -1 Then
            While prTituloParecer.Count > 0
                prTituloParecer.Remove(0)
            End While
            txtParecer.Text = ""
        End If

    End Sub
    Private Sub prTituloParecer_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTituloParecer.Leave
        Try

            Dim oTextPdr As Object
            oTextPdr = CreateObject("EvraRia.TextoPadraoED")
            ' Leaving the combo with a title selected reloads its standard text, which overwrites
            ' any hand edits made to the opinion since then.
            If prTituloParecer.SelectedIndex >= 0 Then
                oTextPdr = goGeral.ObjInterface.BuscaTextosPadrao(prTituloParecer.Value(1))

                If Not oTextPdr Is Nothing Then
                    If oTextPdr.Texto <> "" Then
                        txtParecer.Text = oTextPdr.Texto
                    Else
                        txtParecer.Text = ""
                    End If
                End If
            End If

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)

        End Try
    End Sub
    Private Sub prResultado_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles prResultado.Enter
        ' Saved so that prResultado_Leave can tell whether the user changed the result while in
        ' the combo.
        mValorPrResultadoAnt = prResultado.SelectedIndex
    End Sub
    Private Sub prResultado_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles prResultado.Leave
        Try

            Dim nCodServ As Integer
            ' Runs the same rebuild as prResultado_Changed, but only for a changed, non-empty
            ' selection. When both handlers fire, the titles and opinion are rebuilt twice with
            ' the same outcome.
            If mValorPrResultadoAnt <> prResultado.SelectedIndex Then
                If prResultado.SelectedIndex >= 0 Then

                    nCodServ = moGpdGen.BuscaNroIntEncam("EXECUTA")

                    goGeral.ObjInterface.MontaComboTituloTextoPadrao2(prTituloParecer, goGeral.MTM.Cliente, miCodServ, _
                                                                      nCodServ, prResultado.Value(1), False, False, True)

                    txtParecer.Text = ""

                    If mbEhDefesa Then
                        If prResultado.Value = "DEFERIDO" Then
                            prTituloParecer.SelectedIndex = 0
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            ' Errors are reported through TrataErro instead of being rethrown.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub


End Class
