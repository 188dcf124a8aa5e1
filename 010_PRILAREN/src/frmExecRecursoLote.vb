' A batch-processing form for requerimentos that runs in one of two modes, chosen by the
' constructor flag: defence judgement or appeal execution. The constructor fills cboServico with
' the services the user may execute. btnInserir_Click and CarregaReq look up each typed number,
' check it locally and through the GpnDefesaRecurso web service, and append it to
' prlRequerimentos. prOK_OKClick then executes the list top-down through prExecRecurso. In appeal
' mode, miInstancia comes from the selected service's third combo column, and both CarregaReq and
' the execution loop use it.
#Region "Imports"
Imports ZALVORO
#End Region


Public Class frmExecRecursoLote
    ''' <summary>
    ''' Late-bound object created by goTrataBD; its service lookup, permission, service-name and
    ''' situation calls are resolved at run time.
    ''' </summary>
    Private moGpdGen As Object
    Private moGpdReq As Object
    ''' <summary>
    ''' Left at 0 in defence mode and whenever nothing is selected; in appeal mode it is set from
    ''' the last character of the selected service's textual code.
    ''' </summary>
    Private miInstancia As Int32 = 0 '1-JARI; 2-JAGI
    Private mbDefesa As Boolean '1-Julgamento de Defesa em Lote; 2-Execução de Recurso em Lote
    ''' <summary>
    ''' Selected index captured on focus Enter so Leave can tell whether the selection really
    ''' changed.
    ''' </summary>
    Private mValorCboServicoAnt As Int32

    ''' <summary>
    ''' Omitting the argument gives appeal mode.
    ''' </summary>
    Public Sub New(Optional ByVal defesa As Boolean = False)
        InitializeComponent()
        Try
            mbDefesa = defesa

            Dim lServico As Int32 = 0
            moGpdGen = Modulo.goTrataBD.CreateCGpdGen()
            moGpdReq = Automodulo.goGpdReq

            cboServico.Clear()
            If mbDefesa Then
                Me.Text = "Julgamento de Defesa em Lote"
                lServico = moGpdGen.buscaCodServico("DEF-SDD")
                If moGpdGen.PodeExecutar(lServico) Then
                    ' Each item holds three ColDelim-separated columns: display name, numeric
                    ' service code and textual code. Services that PodeExecutar rejects are never
                    ' listed.
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "DEF-SDD").ToString(), -1)
                End If
                lServico = moGpdGen.buscaCodServico("DEF-CDD")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "DEF-SDD").ToString(), -1)
                End If
                lServico = moGpdGen.buscaCodServico("DEF-ACG")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "DEF-SDD").ToString(), -1)
                End If

                ' With exactly one permitted service it is preselected and locked. With none or
                ' several, nothing is selected and the user must choose before inserting.
                If cboServico.ItensCount = 1 Then
                    cboServico.SelectedIndex = 0
                    cboServico.ReadOnly = True
                    cboServico.TabStop = False
                End If

                ' In defence mode prExecRecurso receives the service code here, at construction,
                ' as well as later from the combo events.
                prExecRecurso.CodigoServico = cboServico.Value
                prExecRecurso.EhDefesa = True

                ' Parecer text is limited to 1000 characters in defence mode only.
                prExecRecurso.txtParecer.MaxLenght = 1000
            Else
                Me.Text = "Execução de Recurso em Lote"
                'Servico Segunda Instância
                lServico = moGpdGen.BuscaCodServico("REC-SDD-1")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "REC-SDD-1").ToString(), -1)
                End If
                lServico = moGpdGen.BuscaCodServico("REC-SDD-2")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "REC-SDD-2").ToString(), -1)
                End If
                'Servico Terceira Instância
                lServico = moGpdGen.BuscaCodServico("REC-CDD-1")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "REC-SDD-1").ToString(), -1)
                End If
                lServico = moGpdGen.BuscaCodServico("REC-CDD-2")
                If moGpdGen.PodeExecutar(lServico) Then
                    cboServico.AddItem((moGpdGen.BuscaServ(lServico) & cboServico.ColDelim & lServico & cboServico.ColDelim & "REC-SDD-2").ToString(), -1)
                End If
                If cboServico.ItensCount = 1 Then
                    cboServico.SelectedIndex = 0
                    cboServico.ReadOnly = True
                    cboServico.TabStop = False
                End If
            End If

        Catch ex As Exception
            ' The message is kept and the original exception becomes InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Only checks that the list is not empty; per-request checks happen when rows are inserted and
    ''' executed.
    ''' </summary>
    Private Function Validar() As Boolean
        Try
            If prlRequerimentos.ContaItens = 0 Then
                Modulo.goGeral.FunGen.Aviso("Informe pelo menos um requerimento na lista.", txtNroReq)
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Dim service As ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient = Nothing
        Try
            If mbDefesa Then
                service = New ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDefesaRecurso"))
                CGpnGen.gSubSetaDadosSessao(service)

                Dim defesaED As New ZALVORO.GpnDefesaRecursoWS.defesaRecursoED

                If Validar() Then
                    ' Each pass works on row 0 and removes it on success, so the next request
                    ' moves up to row 0. On a failed execution, Exit Sub leaves that row and all
                    ' later ones in the list for a retry, while finished rows are already gone.
                    While prlRequerimentos.ContaItens > 0
                        'validacao para o Julgamento em Lote
                        defesaED.nroProtocoloGpd = CLng(prlRequerimentos.Item("Requerimento", 0))
                        defesaED.nroProtocoloGpdSpecified = True

                        ' If the service rejects the row by throwing, the Catch reports it and the
                        ' loop stops with that row still at the top.
                        service.validaSePodeJulgarEmLote(defesaED)

                        ' The final True marks defence execution; the third argument is the
                        ' RequerimentoSDD value stored by CarregaReq.
                        If prExecRecurso.ExecutarRecurso(CLng(prlRequerimentos.Item("Requerimento", 0)),
                                                         miInstancia, CLng(prlRequerimentos.Item("RequerimentoSDD", 0)),
                                                         True) = False Then
                            Exit Sub
                        Else
                            prlRequerimentos.RemoveRegistro(0)
                        End If
                    End While
                    MsgBox("Requerimento(s) executado(s) com sucesso", MsgBoxStyle.Information)
                    ' The form closes only after the list has been emptied.
                    Me.Close()
                End If
            Else
                If Validar() Then
                    While prlRequerimentos.ContaItens > 0
                        ' The appeal branch sends miInstancia, so it reflects the service selected
                        ' when OK is clicked.
                        If prExecRecurso.ExecutarRecurso(CLng(prlRequerimentos.Item("Requerimento", 0)),
                                                         miInstancia, CLng(prlRequerimentos.Item("RequerimentoSDD", 0)),
                                                         False) = False Then
                            Exit Sub
                        Else
                            prlRequerimentos.RemoveRegistro(0)
                        End If
                    End While
                    MsgBox("Requerimento(s) executado(s) com sucesso", MsgBoxStyle.Information)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ' Runs on Exit Sub and on exceptions too, so a client opened in defence mode is closed
            ' on every path.
            CGpnGen.FechaCliente(service)
        End Try
    End Sub

    Private Sub btnInserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInserir.Click
        Try
            Dim lIndex As Int32 = 0
            ' A service must be chosen first because CarregaReq compares each request's service
            ' with the combo value.
            If cboServico.ListIndex = -1 Then
                Modulo.goGeral.FunGen.Aviso("Informe o serviço!", cboServico)
                Exit Sub
            End If

            If Trim(txtNroReq.Text) = "" Then
                Modulo.goGeral.FunGen.Aviso("Informe o requerimento !", txtNroReq)
                Exit Sub
            End If

            ' Duplicate check on the Requerimento column using the trimmed text.
            If prlRequerimentos.PesquisarItem(txtNroReq.Text.Trim, "Requerimento", True, False, False, False, lIndex) Then
                Modulo.goGeral.FunGen.Aviso("Requerimento já incluído!", Nothing)
                txtNroReq.Text = ""
                txtNroReq.Focus()
                Exit Sub
            End If

            ' CLng throws on non-numeric text; the Catch below reports it through TrataErro. The
            ' text box is cleared and refocused on every exit except that exception.
            If CarregaReq(CLng(txtNroReq.Text)) = False Then
                txtNroReq.Text = ""
                txtNroReq.Focus()
                Exit Sub
            End If

            txtNroReq.Text = ""
            txtNroReq.Focus()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads one request, rejects it with a warning if it fails any check, and otherwise appends a
    ''' row with its number, situation, formatted processo penalidade and RequerimentoSDD.
    ''' </summary>
    Private Function CarregaReq(ByVal lNroReq As System.Int64) As Boolean
        Dim service As ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient = Nothing
        Try
            Me.Cursor = Cursors.WaitCursor

            ' A request that is not found exits without any warning from this method.
            Dim lrReqReg As Object = moGpdReq.ConsultaSimples(lNroReq)
            If lrReqReg Is Nothing Then
                Me.Cursor = Cursors.Default
                Exit Function
            End If

            ' Every row must belong to the service currently selected in cboServico.
            If lrReqReg.codServ <> cboServico.Value Then
                Me.Cursor = Cursors.Default
                Modulo.goGeral.FunGen.Aviso("Inclua apenas requerimentos do mesmo serviço!", Nothing)
                Exit Function
            End If

            ' An ativo value of 2 is reported as not found.
            If lrReqReg.ativo = 2 Then
                Me.Cursor = Cursors.Default
                Modulo.goGeral.FunGen.Aviso("Requerimento " & lNroReq & " não encontrado!", Nothing)
                Exit Function
            End If

            If Not mbDefesa Then
                ' Appeal mode accepts only indEncRelator values 1, 3 or 4; for example, a value of
                ' 2 is rejected with the not-forwarded warning.
                If (Val(lrReqReg.indEncRelator) <> 1 And Val(lrReqReg.indEncRelator) <> 3 And Val(lrReqReg.indEncRelator) <> 4) Then
                    Me.Cursor = Cursors.Default
                    Modulo.goGeral.FunGen.Aviso("Requerimento " & lNroReq & " não foi encaminhado ou redistribuído ao Relator!", Nothing)
                    Exit Function
                End If
            End If

            'Consulta Processo Penalidade
            Dim reqEd As ZALVORO.GpnProcessoPenalidadeWS.pesquisaProcessoED
            ' Reads txtNroReq.Text rather than lNroReq, so the caller must leave the same number
            ' in the text box during the call, as btnInserir_Click does.
            reqEd = Modulo.ConsultaProcesso(CLng(txtNroReq.Text), Modulo.enTipoConsultaProcesso.CodigoDefesa, False)

            ' The wait cursor is dropped before the remote condition check.
            Me.Cursor = Cursors.Default
            'Verificar Condições (defesa em aberto, data do prazo, fora do prazo)
            service = New ZALVORO.GpnDefesaRecursoWS.GpnDefesaRecursoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDefesaRecurso"))
            CGpnGen.gSubSetaDadosSessao(service)

            'Metodo para consistir condições
            Dim defesaED As New ZALVORO.GpnDefesaRecursoWS.defesaRecursoED
            defesaED.codProcessoPenalidade = reqEd.codProcessoPenalidade
            defesaED.codProcessoPenalidadeSpecified = True
            ' The type code is 1 in defence mode and miInstancia + 1 in appeal mode; for example,
            ' a service whose code ends in 2 gives 3.
            If mbDefesa Then
                defesaED.codGddTpDefesaRecurso = 1
            Else
                defesaED.codGddTpDefesaRecurso = miInstancia + 1
            End If
            defesaED.codGddTpDefesaRecursoSpecified = True

            ' If this call throws, the exception leaves through the Catch and no row is added.
            defesaED = service.validaCondicoesParaJulgar(defesaED)

            With prlRequerimentos
                Dim liCtrReg As Int32
                ' The new row index equals the current count, so the request is appended at the
                ' end.
                liCtrReg = .ContaItens()
                .Item("Requerimento", liCtrReg) = lNroReq
                .Item("Situacao", liCtrReg) = moGpdGen.BuscaSituacao(lrReqReg.codSituacao)
                .Item("ProcessoPenalidade", liCtrReg) = reqEd.codigoProcessoFormatado
                ' Stored for prOK_OKClick, which passes it as the third argument to
                ' ExecutarRecurso.
                .Item("RequerimentoSDD", liCtrReg) = reqEd.nroRequerimentoGpd
                .AjustaColunas()
            End With
        Catch ex As Exception
            ' Needed because any step after the wait cursor was set can throw.
            Me.Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        Finally
            CGpnGen.FechaCliente(service)
        End Try
    End Function

    Private Sub cboServico_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboServico.Changed
        Try
            If cboServico.SelectedIndex >= 0 Then
                If Not mbDefesa Then
                    ' Takes the final character of the third column, so "REC-SDD-2" gives 2. CInt
                    ' throws if that character is not a digit.
                    miInstancia = CInt(cboServico.Value(2).ToString().Substring(cboServico.Value(2).ToString().Length - 1))
                End If
                ' The service chosen gives the results and texts offered, in both modes.
                prExecRecurso.CodigoServico = cboServico.Value
            Else
                ' Clearing the selection resets the instance so that no stale value is sent.
                miInstancia = 0
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the list asks for its menu state.
    ''' </summary>
    Private Sub prlRequerimentos_HabilitaItensMenuLista() Handles prlRequerimentos.HabilitaItensMenuLista
        Try
            btnRemover.Enabled = prlRequerimentos.LinhaSelecionada >= 0
            ' Insertion is disabled once the list holds 165 rows.
            btnInserir.Enabled = prlRequerimentos.ContaItens < 165
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            If prlRequerimentos.LinhaSelecionada < 0 Then
                Modulo.goGeral.FunGen.Aviso("Selecione um requerimento na lista.", Nothing)
                Exit Sub
            End If
            ' Removes only the selected row; an empty list is caught later by Validar.
            prlRequerimentos.RemoveRegistro(prlRequerimentos.LinhaSelecionada)
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cboServico_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboServico.Enter
        mValorCboServicoAnt = cboServico.SelectedIndex
    End Sub

    Private Sub cboServico_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboServico.Leave
        Try
            ' An unchanged selection skips both the recomputation and the clearing below.
            If mValorCboServicoAnt = cboServico.SelectedIndex Then Exit Sub

            'CARREGANDO O NUMERO DA INSTANCIA
            If cboServico.SelectedIndex >= 0 Then
                If Not mbDefesa Then
                    miInstancia = CInt(cboServico.Value(2).ToString().Substring(cboServico.Value(2).ToString().Length - 1))
                End If
                prExecRecurso.CodigoServico = cboServico.Value
            Else
                miInstancia = 0
            End If

            ' If prExecRecurso has no result selected, its parecer titles are removed one by one
            ' from index 0 until none remain, and the parecer text is emptied.
            If prExecRecurso.prResultado.SelectedIndex = -1 Then
                While prExecRecurso.prTituloParecer.Count > 0
                    prExecRecurso.prTituloParecer.Remove(0)
                End While
                prExecRecurso.txtParecer.Text = ""
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
