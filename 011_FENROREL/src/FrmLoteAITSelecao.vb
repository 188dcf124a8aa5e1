' Searches batches of autos through the SitTalonarioWS web service and lets the user act on the
' batch selected in the grid. Localizar turns the filter controls into a loteAutoPesqED. It asks
' listaLoteAuto for one page of miQtdReg rows starting at the offset in miContinuacao, and fills
' dtgLista with the rows and their status icons. Grid events route menu clicks to action methods.
' Each action calls the service on the selected row's object and then runs AtualizaConsulta, which
' repeats the search from the first page. HabilitaItensMenuLista enables or shows each menu item
' from the row's indSituacao, indEstado and indBloqueado codes. Most filter change handlers clear
' the grid through Limpar.
Imports PRInfraStr.Util
Imports JalsaRia.CFunGen
Partial Class FrmLoteAITSelecao

#Region "Campos Privados"
    ''' <summary>
    ''' Service client created once in the constructor and shared by every search and every lote
    ''' action on this form.
    ''' </summary>
    Private mTalonarioRN As FENROREL.SitTalonarioWS.TalonarioSoapClient
    ''' <summary>
    ''' Offset of the first record of the next page. A new search sets it to 0, and each non-empty
    ''' page adds miQtdReg, so after two full pages it is 60.
    ''' </summary>
    Private miContinuacao As Int32
    ''' <summary>
    ''' Page size sent as qtdeReg. It is also compared with the returned row count to decide whether
    ''' the "more" footer button stays enabled.
    ''' </summary>
    Private miQtdReg As Integer = 30
    ''' <summary>
    ''' Grid row index saved by AtualizaConsulta before reloading, so the same position can be
    ''' selected again afterwards.
    ''' </summary>
    Private mLinhaSelecionada As Integer
#End Region

#Region "Contrutor"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The client is built before the Try, so a failure here leaves the constructor unwrapped.
        ' MontaTela relies on nothing from it.
        mTalonarioRN = CType(Modulo.gFunCreateObjWebService(GetType(SitTalonarioWS.TalonarioSoapClient)), SitTalonarioWS.TalonarioSoapClient)
        Try
            'Monta Métodos da tela
            MontaTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub FrmLoteAITSelecao_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Mono, scaling the form's font, moves the Situação box (anchored right in its tab page) past
        ' the page; it is put back at the designer's right margin, where Windows leaves it.
        grpSituacao.Left = TabPage1.ClientSize.Width - grpSituacao.Width - 6
    End Sub
#End Region

#Region "Criação da Tela"
    ''' <summary>
    ''' Fills the client field from the session, builds the criterion list, loads the permitted
    ''' locais and attaches permission checks to the grid's menu items. The constructor calls it
    ''' once.
    ''' </summary>
    Public Sub MontaTela()
        Try
            ' With no session object the client field stays empty and editable, and the Valida
            ' handler then refuses to search until a client is typed.
            If Not PRInfraStr.Servidor.FunServ.getMTM Is Nothing Then
                txtCliente.Text = PRInfraStr.Servidor.FunServ.getMTM.Cliente
                ' The client field stays editable only when TeltalixLogado is set. Otherwise
                ' searches are fixed to the session's client.
                If Not PRInfraStr.Servidor.FunServ.getMTM.TeltalixLogado Then
                    txtCliente.ReadOnly = True
                End If
            End If

            'Montagem dos Critério
            MontaCriterio()

            'Carrega Locais permitidos para este usuário
            Modulo.gSubCarregaLocais(cboLocal)

            'CARREGA BOTOES PERSONALIZADOS
            With dtgLista
                ' Each menu item receives a CPermTrans built from a system code, a transaction
                ' code and an operation code. Open and close share the edit operation of one
                ' transaction. Finalizar and Reavaliar use a second transaction.
                .ItemMenu("btnDetalhes").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-AIT-CS", "C"))
                .ItemMenu("btnEditar").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-AIT-CS", "A"))
                .ItemMenu("mnuPRLObjAbrirLote").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-AIT-CS", "A"))
                .ItemMenu("mnuPRLObjFecharLote").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-AIT-CS", "A"))
                .ItemMenu("mnuPRLObjFinalizarLote").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-FIM-CS", "I"))
                .ItemMenu("mnuPRLObjReavaliarLote").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-LOT-FIM-CS", "D"))
                .ItemMenu("mnuPRLObjBloquear").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEMLOTAITCS", "BLOQUEAR"))
                .ItemMenu("mnuPRLObjDesbloquear").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEMLOTAITCS", "DESBLOQUEAR"))
                ' Em conferência reuses the BLOQUEAR operation, because both it and Bloquear go
                ' through BloquearLote.
                .ItemMenu("mnuPRLObjEmConferencia").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEMLOTAITCS", "BLOQUEAR"))
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The number after the bar in each item (0 to 4) matches the cases that Localizar, the Valida
    ''' handler and cboCriterio_TextChanged test on cboCriterio.Value.
    ''' </summary>
    Private Sub MontaCriterio()
        Try
            cboCriterio.Clear()
            cboCriterio.AddItem("Todos|0", -1)
            cboCriterio.AddItem("Equipamento|1", -1)
            cboCriterio.AddItem("Auto de Infração|2", -1)
            cboCriterio.AddItem("Placa|3", -1)
            cboCriterio.AddItem("Lote|4", -1)
            cboCriterio.SelectedIndex = 0
            pnlAutoInfr.Visible = False
            pnlEquipto.Visible = False
            pnlPlacaVeic.Visible = False
            pnlLote.Visible = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' bMais False starts a new search: the grid is cleared and the offset reset. bMais True
    ''' appends the next page after the rows already shown. The request is rebuilt from the current
    ''' controls every time, so changing a filter between pages mixes results unless the change also
    ''' clears the grid.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            'Cria Objeto Lote Auto
            Dim loteAutoED As New SitTalonarioWS.loteAutoPesqED()

            'Seta Cliente do Objeto
            loteAutoED.cliente = txtCliente.Text

            'Seta Local
            If cboLocal.ListCount > 0 AndAlso cboLocal.Value > 0 Then
                loteAutoED.nroIntLocal = cboLocal.Value
                loteAutoED.nroIntLocalSpecified = True
            End If

            'Monta lista de situações
            Dim listaSituacoes As New List(Of Nullable(Of SByte))
            If chkNaoAnalisado.Checked Then listaSituacoes.Add(1)
            If chkEmAnalise.Checked Then listaSituacoes.Add(2)
            If chkAnalisado.Checked Then listaSituacoes.Add(3)
            If chkFinalizado.Checked Then listaSituacoes.Add(4)
            loteAutoED.listaSituacoes = listaSituacoes.ToArray()

            If cboCriterio.Value > 0 Then
                loteAutoED.tpLista = cboCriterio.Value
                loteAutoED.tpListaSpecified = True

                Select Case cboCriterio.Value
                    Case 1
                        'Seta Item Criterio Equipamento
                        loteAutoED.nroIntEquip = prLocEquipto.Codigo
                        loteAutoED.nroIntEquipSpecified = True

                    ' Criterion 2 sends the órgão code and the text of txtNsu. nsuAinfr is a
                    ' string, so it has no Specified flag.
                    Case 2
                        'Seta Item Criterio Orgao
                        loteAutoED.codOat = prLocOrgao.CodOrgao
                        loteAutoED.codOatSpecified = True

                        'Seta Item Criterio Série
                        loteAutoED.nsuAinfr = txtNsu.Text

                    Case 3
                        'Seta Item Criterio Placa
                        loteAutoED.placaVeic = prPlacaVeic.Text

                    ' The Valida handler has already rejected an empty txtLote for this criterion.
                    ' The text is assigned to nroIntLote by implicit conversion.
                    Case 4
                        'Seta Item Criterio Lote
                        loteAutoED.nroIntLote = txtLote.Text
                        loteAutoED.nroIntLoteSpecified = True
                End Select
            End If

            'Bloqueado e Conferência são mutuamente exclusivos.
            If chkBloqueado.Checked Then
                loteAutoED.indBloqueado = 1 'Bloqueado
                loteAutoED.indBloqueadoSpecified = True
            ElseIf chkConferencia.Checked Then
                loteAutoED.indBloqueado = 3 'Em conferência
                loteAutoED.indBloqueadoSpecified = True
            End If

            ' Both dates are sent whenever either period box is checked. tpPeriodo is 1 for
            ' chkDtInfr and 2 for chkDtLavr, and the later assignment would win if both were set.
            If chkDtInfr.Checked Or chkDtLavr.Checked Then
                loteAutoED.dtInicio = FunGen.ForData(prDataInicio.SAMD)
                loteAutoED.dtInicioSpecified = True
                loteAutoED.dtFim = FunGen.ForData(prDataFim.SAMD)
                loteAutoED.dtFimSpecified = True
                If chkDtInfr.Checked Then loteAutoED.tpPeriodo = 1
                If chkDtLavr.Checked Then loteAutoED.tpPeriodo = 2
                loteAutoED.tpPeriodoSpecified = True
            End If

            ' Agente and operador share tpCritCompl (1 and 2). Their CheckedChanged handlers make
            ' them exclusive, so only one of these blocks normally runs.
            If chkAgente.Checked Then
                loteAutoED.tpCritCompl = 1
                loteAutoED.tpCritComplSpecified = True
                loteAutoED.agente = txtAgente.Text
            End If

            If chkOperAnalise.Checked Then
                loteAutoED.tpCritCompl = 2
                loteAutoED.tpCritComplSpecified = True
                loteAutoED.operAnalise = txtOperador.Text
                loteAutoED.operAnaliseSpecified = True
            End If

            ' On a "more" request the existing rows and miContinuacao are kept, so new rows append
            ' after the existing ones.
            If Not bMais Then
                'Limpa Lista (grid)
                dtgLista.LimpaLista()
                'Zera Continução
                miContinuacao = 0
            End If

            'Seta Propriedades de lista
            Dim propListaED As New SitTalonarioWS.propListaED

            'Seta Configurações de Lista
            propListaED.qtdeReg = miQtdReg
            propListaED.qtdeRegSpecified = True
            propListaED.regInicial = miContinuacao
            propListaED.regInicialSpecified = True

            'Seta Propriedades no Objeto
            loteAutoED.propListaED = propListaED

            'Desativa cursor
            Cursor = Cursors.WaitCursor

            'Consome WS
            loteAutoED = mTalonarioRN.listaLoteAuto(loteAutoED)

            'Ativa Cursor
            Cursor = Cursors.Default

            ' A Nothing response changes nothing: no message, no rows, and the footer button keeps
            ' its state.
            If Not loteAutoED Is Nothing Then
                If Not loteAutoED.lista Is Nothing Then
                    'Guarda linha inicial
                    Dim lLinhaInicial As Integer = miContinuacao

                    If loteAutoED.lista.Length > 0 Then
                        'Carrega grid
                        Dim i As Integer
                        For i = 0 To loteAutoED.lista.Length - 1
                            'Adiciona objeto no grid
                            dtgLista.AddElemento(loteAutoED.lista.GetValue(i), True)
                            ' For an open lote (indEstado 2) whose opening operator was sent, the
                            ' operator is written into the new row's operAbert column.
                            If (loteAutoED.lista(i).indEstado = 2) And (loteAutoED.lista(i).operAbertSpecified) Then
                                dtgLista.Item("operAbert", lLinhaInicial) = loteAutoED.lista(i).operAbert
                            End If

                            'carrega Icone
                            dtgLista.set_ListItemTag(lLinhaInicial, 0, getIconeKey(loteAutoED.lista(i)))

                            lLinhaInicial += 1
                        Next
                        'Incrementa o número de continuação
                        miContinuacao += miQtdReg

                        'Enable ou não o Botão rodapé ?
                        dtgLista.BotaoRodapeEnable = (miQtdReg = loteAutoED.lista.Length)
                    Else
                        ' Only a new search reports "no lote found". An empty extra page just
                        ' disables the button.
                        If Not bMais Then FunGen.Aviso("Nenhum lote encontrado.", Nothing)
                        'Desativa Botão Mais
                        dtgLista.BotaoRodapeEnable = False
                    End If
                Else
                    If Not bMais Then FunGen.Aviso("Nenhum lote encontrado.", Nothing)
                    'Desativa Botão Mais
                    dtgLista.BotaoRodapeEnable = False
                End If
            End If
        Catch ex As Exception
            'Ativa Cursor
            Cursor = Cursors.Default
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Returns the icon key for a row. The block state wins over the situation: indBloqueado 3 with
    ''' indSituacao 4 gives "em_conferencia". indBloqueado 0 or 2 falls through to the situation
    ''' codes 1 to 4, and any other combination gives "".
    ''' </summary>
    Private Function getIconeKey(ByVal loteAuto As SitTalonarioWS.loteAutoED)

        Dim sIconKey As String = ""

        If loteAuto.indBloqueado = 1 Then
            sIconKey = "bloqueado"
        ElseIf loteAuto.indBloqueado = 3 Then
            sIconKey = "em_conferencia"
        ElseIf loteAuto.indSituacao = 1 Then
            sIconKey = "nao_analisado"
        ElseIf loteAuto.indSituacao = 2 Then
            sIconKey = "em_analise"
        ElseIf loteAuto.indSituacao = 3 Then
            sIconKey = "analisado"
        ElseIf loteAuto.indSituacao = 4 Then
            sIconKey = "finalizado"
        End If

        Return sIconKey

    End Function

    ''' <summary>
    ''' Opens FrmLoteAITAutos in Detalhes mode for the selected row's lote number. The menu item is
    ''' enabled only while a row is selected, and no refresh follows because nothing is changed
    ''' here.
    ''' </summary>
    Private Sub DetalhesLote()
        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        'Abre Tela de Edição de Lote
        Dim frmLoteEditar As New FrmLoteAITAutos(CType(loteAuto.nroIntLote, Int32), FrmLoteAITAutos.TipoTela.Detalhes)
        FunGen.ShowForm(frmLoteEditar, True)

    End Sub

    ''' <summary>
    ''' Same as DetalhesLote but in Editar mode. HabilitaItensMenuLista enables it only when
    ''' indBloqueado is 1 or 3.
    ''' </summary>
    Private Sub EditarLote()
        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        'Abre Tela de Edição de Lote
        Dim frmLoteEditar As New FrmLoteAITAutos(CType(loteAuto.nroIntLote, Int32), FrmLoteAITAutos.TipoTela.Editar)
        FunGen.ShowForm(frmLoteEditar, True)

    End Sub

    ''' <summary>
    ''' Marks the lote open on the server first, then opens the analysis screen. The refresh runs
    ''' once ShowForm returns, so the grid shows the lote's new state.
    ''' </summary>
    Private Sub AbrirLote()
        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        'Abre o Lote
        mTalonarioRN.abreLoteAuto(loteAuto)

        'Abre Tela de Análise Lote
        Dim frmLoteAnalise As New FrmLoteAITAutos(CType(loteAuto.nroIntLote, Int32), FrmLoteAITAutos.TipoTela.Analise)
        FunGen.ShowForm(frmLoteAnalise, True)

        'Atualiza a Consulta
        AtualizaConsulta()
    End Sub

    ''' <summary>
    ''' Closes the selected lote. The state is reloaded with consultaSimplesLoteAuto so the check
    ''' uses the server's current opening operator, not the possibly stale grid row.
    ''' </summary>
    Private Sub FecharLote()
        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        loteAuto = mTalonarioRN.consultaSimplesLoteAuto(loteAuto)

        ' Open by another operator: the user must confirm, and indForca=1 asks the service to
        ' force the close. Open by the logged operator: it closes without a prompt. Answering No
        ' returns before any service call or refresh.
        If loteAuto.indEstado = 2 AndAlso (Not loteAuto.operAbert = PRInfraStr.Servidor.FunServ.getMTM.Operador) Then
            Dim result As MsgBoxResult = MsgBox(String.Format("O lote de autos está aberto pelo operador {0}.", loteAuto.operAbert) & ControlChars.NewLine & "Confirma o fechamento deste lote?", MsgBoxStyle.YesNo, Text)
            If result = MsgBoxResult.Yes Then
                loteAuto.indForca = 1
                loteAuto.indForcaSpecified = True
            Else
                Exit Sub
            End If
        End If

        'Fecha o Lote
        mTalonarioRN.fechaLoteAuto(loteAuto)

        'Atualiza a Consulta
        AtualizaConsulta()
    End Sub

    Private Sub Finalizar()

        ' Answering No returns before the row is read. The menu enables Finalizar only for
        ' situation 3.
        If MessageBox.Show("Deseja finalizar o lote?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        mTalonarioRN.finalizaLoteAuto(loteAuto)

        AtualizaConsulta()
    End Sub

    Private Sub Reavaliar()
        ' The menu enables Reavaliar only for finalized lotes (situation 4).
        If MessageBox.Show("Deseja reavaliar o lote?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        mTalonarioRN.reavaliaLoteAuto(loteAuto)

        AtualizaConsulta()
    End Sub

    Private Sub Bloquear()
        If MessageBox.Show("Confirma o bloqueio deste Lote?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        ' 1 is the Bloqueado code that Localizar filters on and getIconeKey shows.
        BloquearLote(1)
    End Sub

    Private Sub EmConferencia()
        If MessageBox.Show("Deseja colocar esse Lote em conferência?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        ' 3 is the Em conferência code, and it goes through the same bloqueia call as a block.
        BloquearLote(3)
    End Sub

    ''' <summary>
    ''' Writes the requested code onto the selected row's own object and sends that object to
    ''' bloqueia. AtualizaConsulta then reloads the grid, and that reload is what shows the new
    ''' state.
    ''' </summary>
    Private Sub BloquearLote(ByVal indBloqueio As Byte)
        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        loteAuto.indBloqueado = indBloqueio
        loteAuto.indBloqueadoSpecified = True

        mTalonarioRN.bloqueia(loteAuto)

        AtualizaConsulta()
    End Sub

    ''' <summary>
    ''' Unlike the two blocking actions, unblocking asks for no confirmation. The row object is sent
    ''' unchanged.
    ''' </summary>
    Private Sub Desbloqueia()

        'Recupera Lote Auto Selecionado ...
        Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

        mTalonarioRN.desbloqueia(loteAuto)

        AtualizaConsulta()
    End Sub

    ''' <summary>
    ''' Re-runs the search from offset 0, so only the first page returns, and then reselects the
    ''' saved index if it still exists. Row 5 is reselected, though it may hold a different lote if
    ''' the order changed. Row 45 from a second page is not, because only 30 rows come back.
    ''' </summary>
    Private Sub AtualizaConsulta()
        mLinhaSelecionada = dtgLista.LinhaSelecionada
        Localizar(False)

        If dtgLista.ContaItens > mLinhaSelecionada Then
            dtgLista.SelecionarLinha(mLinhaSelecionada)
        End If
    End Sub
#End Region

#Region "Eventos"

    ''' <summary>
    ''' Clears the grid and unchecks the situation, period, agente and operador boxes. The
    ''' criterion, local, client and the Bloqueado/Conferência boxes keep their values.
    ''' </summary>
    Private Sub dtgLista_BotaoLimparClick()
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()

            'Desmarca os Critérios.
            chkAnalisado.Checked = False
            chkEmAnalise.Checked = False
            chkFinalizado.Checked = False
            chkNaoAnalisado.Checked = False
            ' Unchecking these four also runs their CheckedChanged handlers, which clear the grid
            ' again. Those handlers act only on checking, so the date fields stay editable and the
            ' agente/operador text box stays visible.
            chkDtInfr.Checked = False
            chkDtLavr.Checked = False
            chkAgente.Checked = False
            chkOperAnalise.Checked = False

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets bValida by reference, and the first failed rule warns and focuses its control. The
    ''' order is client, then equipment for criterion 1, then lote number for criterion 4. Criteria
    ''' 0, 2 and 3 need only the client. If an exception reaches TrataErro, bValida keeps the value
    ''' it came in with.
    ''' </summary>
    Private Sub dtgLista_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dtgLista.Valida
        Try
            If String.IsNullOrEmpty(txtCliente.Text) Then
                FunGen.Aviso("Cliente deve ser informado.", txtCliente)
                txtCliente.Focus()
                bValida = False
            ElseIf cboCriterio.Value = 1 AndAlso prLocEquipto.Codigo = 0 Then
                FunGen.Aviso("Equipamento não selecionado." & ControlChars.NewLine & "Para selecionar o equipamento clique no botão ao lado direito (ícone com mão apontando pra direita).", prLocEquipto)
                prLocEquipto.Focus()
                bValida = False
            ElseIf cboCriterio.Value = 4 AndAlso txtLote.Text = "" Then
                FunGen.Aviso("Informe o Número do Lote", txtLote)
                txtLote.Focus()
                bValida = False
            Else
                bValida = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgLista_BotaoLocalizarEnvia() Handles dtgLista.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds menu state for the current row. With no row, every action is disabled or hidden,
    ''' which is what lets the action methods read ItemEDSelecionado without a check.
    ''' </summary>
    Private Sub dtgLista_HabilitaItensMenuLista() Handles dtgLista.HabilitaItensMenuLista
        Try
            'Desabilita / Habilita Menus

            Dim lselecionado As Boolean = (Not dtgLista.ItemEDSelecionado Is Nothing)

            If lselecionado Then 'Há linha corrente
                dtgLista.ItemMenu("btnDetalhes").Enabled = True

                'Recupera Lote Auto Selecionado ...
                Dim loteAuto As SitTalonarioWS.loteAutoED = CType(dtgLista.ItemEDSelecionado, SitTalonarioWS.loteAutoED)

                dtgLista.ItemMenu("btnEditar").Enabled = (loteAuto.indBloqueado = 1) Or (loteAuto.indBloqueado = 3)

                '1 - Não Analisado | 2 - Em Análise | 3 - Analisado | 4 - Finalizado 
                If loteAuto.indSituacao = 1 Then '1 - Não Analisado
                    dtgLista.ItemMenu("mnuPRLObjAbrirLote").Enabled = (loteAuto.indEstado = 1)
                    dtgLista.ItemMenu("mnuPRLObjFecharLote").Enabled = (loteAuto.indEstado = 2)
                    dtgLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled = False
                    dtgLista.ItemMenu("mnuPRLObjReavaliarLote").Enabled = False
                ElseIf loteAuto.indSituacao = 2 Then '2 - Em Análise
                    dtgLista.ItemMenu("mnuPRLObjAbrirLote").Enabled = (loteAuto.indEstado = 1)
                    dtgLista.ItemMenu("mnuPRLObjFecharLote").Enabled = (loteAuto.indEstado = 2)
                    dtgLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled = False
                    dtgLista.ItemMenu("mnuPRLObjReavaliarLote").Enabled = False
                ElseIf loteAuto.indSituacao = 3 Then '3 - Analisado
                    dtgLista.ItemMenu("mnuPRLObjAbrirLote").Enabled = (loteAuto.indEstado = 1)
                    dtgLista.ItemMenu("mnuPRLObjFecharLote").Enabled = (loteAuto.indEstado = 2)
                    dtgLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled = True
                    dtgLista.ItemMenu("mnuPRLObjReavaliarLote").Enabled = False
                ElseIf loteAuto.indSituacao = 4 Then '4 - Finalizado
                    dtgLista.ItemMenu("mnuPRLObjAbrirLote").Enabled = False
                    dtgLista.ItemMenu("mnuPRLObjFecharLote").Enabled = False
                    dtgLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled = False
                    dtgLista.ItemMenu("mnuPRLObjReavaliarLote").Enabled = True
                End If

                ' The two tests need disjoint indBloqueado values, so at most one branch applies.
                ' For a closed lote in situation 2 with indBloqueado 2, Bloquear and Em
                ' conferência are shown. For an open or finalized lote, all three are hidden.
                If PodeBloquear(loteAuto) Then 'Pode Bloquear
                    dtgLista.ItemMenu("mnuPRLObjDesbloquear").Visible = False
                    dtgLista.ItemMenu("mnuPRLObjBloquear").Visible = True
                    dtgLista.ItemMenu("mnuPRLObjBloquear").Enabled = True
                    dtgLista.ItemMenu("mnuPRLObjEmConferencia").Visible = True
                    dtgLista.ItemMenu("mnuPRLObjEmConferencia").Enabled = True

                ElseIf PodeDesbloquear(loteAuto) Then 'Pode Desbloquear
                    dtgLista.ItemMenu("mnuPRLObjBloquear").Visible = False
                    dtgLista.ItemMenu("mnuPRLObjEmConferencia").Visible = False
                    dtgLista.ItemMenu("mnuPRLObjDesbloquear").Visible = True
                    dtgLista.ItemMenu("mnuPRLObjDesbloquear").Enabled = True
                Else
                    dtgLista.ItemMenu("mnuPRLObjDesbloquear").Visible = False
                    dtgLista.ItemMenu("mnuPRLObjEmConferencia").Visible = False
                    dtgLista.ItemMenu("mnuPRLObjBloquear").Visible = False
                End If

            Else 'Não há linha corrente
                dtgLista.ItemMenu("btnDetalhes").Enabled = False
                dtgLista.ItemMenu("btnEditar").Enabled = False

                dtgLista.ItemMenu("mnuPRLObjAbrirLote").Enabled = False
                dtgLista.ItemMenu("mnuPRLObjFecharLote").Enabled = False
                dtgLista.ItemMenu("mnuPRLObjFinalizarLote").Enabled = False
                dtgLista.ItemMenu("mnuPRLObjReavaliarLote").Enabled = False
                dtgLista.ItemMenu("mnuPRLObjBloquear").Visible = False
                dtgLista.ItemMenu("mnuPRLObjDesbloquear").Visible = False
                dtgLista.ItemMenu("mnuPRLObjEmConferencia").Visible = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action named by the clicked tool, and names not listed are ignored. An exception
    ''' from any action goes to TrataErro, so a failed service call skips that action's refresh.
    ''' </summary>
    Private Sub dtgLista_ItemMenuClicado(ByRef sToolName As String) Handles dtgLista.MenuClick
        Try
            Select Case sToolName
                Case "btnDetalhes" 'Detalhes
                    DetalhesLote()
                Case "btnEditar"
                    EditarLote()
                Case "mnuPRLObjAbrirLote"
                    AbrirLote()
                Case "mnuPRLObjFecharLote"
                    FecharLote()
                Case "mnuPRLObjFinalizarLote"
                    Finalizar()
                Case "mnuPRLObjReavaliarLote"
                    Reavaliar()
                Case "mnuPRLObjBloquear"
                    Bloquear()
                Case "mnuPRLObjDesbloquear"
                    Desbloqueia()
                Case "mnuPRLObjEmConferencia"
                    EmConferencia()
            End Select

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgLista_BotaoMaisClick() Handles dtgLista.BotaoMaisClick
        Try
            ' Appends the next page, with the offset and rows from earlier pages kept.
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' True only for a lote that is not finalized (situation below 4), closed (indEstado 1), and
    ''' unblocked (0) or autoblocked (2). Situation 3, estado 1, indBloqueado 2 gives True; the same
    ''' lote with estado 2 gives False.
    ''' </summary>
    Private Function PodeBloquear(ByVal cLoteED As SitTalonarioWS.loteAutoED) As Boolean
        Dim bAbilitaBloq As Boolean = False
        'loteEd.indSituacao  '1 - Não Analisado | 2 - Em Análise | 3 - Analisado | 4 - Finalizado 
        'loteEd.indEstado   '1 - fechado| 2 - ABERTO
        'loteEd.indBloqueado '0 - Desbloqueado | 1 - Bloqueado |2 - Autobloqueado| 3 - Em conferência 

        ' verifica se o lote permite bloquear: se não está finalizado e está fechado, e está desbloqueado ou autobloqueado
        If cLoteED.indSituacao < 4 And cLoteED.indEstado = 1 Then
            bAbilitaBloq = (cLoteED.indBloqueado = 0 Or cLoteED.indBloqueado = 2)
        End If

        Return bAbilitaBloq
    End Function

    ''' <summary>
    ''' Same situation and estado conditions as PodeBloquear, but requires indBloqueado 1 or 3.
    ''' Situation 1, estado 1, indBloqueado 3 gives True; indBloqueado 0 gives False.
    ''' </summary>
    Private Function PodeDesbloquear(ByVal cLoteED As SitTalonarioWS.loteAutoED) As Boolean
        Dim bAbilitaDesblq As Boolean = False
        'loteEd.indSituacao  '1 - Não Analisado | 2 - Em Análise | 3 - Analisado | 4 - Finalizado 
        'loteEd.indEstado   '1 - fechado| 2 - ABERTO
        'loteEd.indBloqueado '0 - Desbloqueado | 1 - Bloqueado |2 - Autobloqueado| 3 - Em conferência 

        ' verifica se o lote permite desbloquear: se não está finalizado e está fechado, e está bloqueado ou em conferência
        If cLoteED.indSituacao < 4 And cLoteED.indEstado = 1 Then
            bAbilitaDesblq = (cLoteED.indBloqueado = 1 Or cLoteED.indBloqueado = 3)
        End If

        Return bAbilitaDesblq
    End Function

    ''' <summary>
    ''' Clears the grid when the Não Analisado filter changes, so rows from the old filter are not
    ''' left on screen. The next three handlers do the same for their boxes.
    ''' </summary>
    Private Sub chkNaoAnalisado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub chkAnalisado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub chkEmAnalise_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub chkFinalizado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid when this criterion control changes.
    ''' </summary>
    Private Sub prCriterio1_OnChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'Limpa Lista (grid)
            dtgLista.LimpaLista()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checking unlocks both date fields and unchecks chkDtLavr, whose own handler then clears the
    ''' grid again. Unchecking only clears the grid and leaves the dates editable.
    ''' </summary>
    Private Sub chkDtInfr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDtInfr.CheckedChanged
        Limpar()

        If chkDtInfr.Checked Then
            prDataInicio.ReadOnly = False
            prDataFim.ReadOnly = False
            chkDtLavr.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of chkDtInfr_CheckedChanged, keeping at most one period type checked so tpPeriodo is
    ''' unambiguous.
    ''' </summary>
    Private Sub chkDtLavr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDtLavr.CheckedChanged
        Limpar()

        If chkDtLavr.Checked Then
            prDataInicio.ReadOnly = False
            prDataFim.ReadOnly = False
            chkDtInfr.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the panel for the chosen criterion. Criteria 0, 1 and 3 keep the complementary filters
    ''' enabled. Criteria 2 and 4 disable them, because a single auto or lote number already
    ''' identifies the target.
    ''' </summary>
    Private Sub cboCriterio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.SelectedIndexChanged
        Try
            Limpar()

            Select Case cboCriterio.Value

                Case 0
                    'Seta Visibilidade dos Painéis
                    pnlAutoInfr.Visible = False
                    pnlEquipto.Visible = False
                    pnlPlacaVeic.Visible = False
                    pnlLote.Visible = False
                    chkDtInfr.Enabled = True
                    chkDtLavr.Enabled = True
                    chkAgente.Enabled = True
                    chkOperAnalise.Enabled = True
                    chkBloqueado.Enabled = True
                    chkConferencia.Enabled = True

                Case 1
                    'Seta Visibilidade dos Painéis
                    pnlAutoInfr.Visible = False
                    pnlEquipto.Visible = True
                    pnlPlacaVeic.Visible = False
                    pnlLote.Visible = False
                    chkDtInfr.Enabled = True
                    chkDtLavr.Enabled = True
                    chkAgente.Enabled = True
                    chkOperAnalise.Enabled = True
                    chkBloqueado.Enabled = True
                    chkConferencia.Enabled = True

                Case 2
                    'Seta Visibilidade dos Painéis
                    pnlAutoInfr.Visible = True
                    pnlEquipto.Visible = False
                    pnlPlacaVeic.Visible = False
                    pnlLote.Visible = False
                    chkDtInfr.Enabled = False
                    chkDtLavr.Enabled = False
                    chkAgente.Enabled = False
                    chkOperAnalise.Enabled = False
                    chkBloqueado.Enabled = False
                    chkConferencia.Enabled = False

                Case 3
                    'Seta Visibilidade dos Painéis
                    pnlAutoInfr.Visible = False
                    pnlEquipto.Visible = False
                    pnlPlacaVeic.Visible = True
                    pnlLote.Visible = False
                    chkDtInfr.Enabled = True
                    chkDtLavr.Enabled = True
                    chkAgente.Enabled = True
                    chkOperAnalise.Enabled = True
                    chkBloqueado.Enabled = True
                    chkConferencia.Enabled = True

                Case 4
                    'Seta Visibilidade dos Painéis
                    pnlAutoInfr.Visible = False
                    pnlEquipto.Visible = False
                    pnlPlacaVeic.Visible = False
                    pnlLote.Visible = True

                    'Desabilita a Opção de Período
                    chkDtInfr.Enabled = False
                    chkDtLavr.Enabled = False
                    chkAgente.Enabled = False
                    chkOperAnalise.Enabled = False
                    chkBloqueado.Enabled = False
                    chkConferencia.Enabled = False
            End Select

        Catch ex As Exception
            ' Unlike the other handlers, this one rethrows instead of calling TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checking shows an emptied txtAgente and hides txtOperador, so only one text box is visible.
    ''' Unchecking chkOperAnalise then clears that filter in Localizar.
    ''' </summary>
    Private Sub chkAgente_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAgente.CheckedChanged
        Limpar()

        If chkAgente.Checked Then
            txtOperador.Visible = False
            txtAgente.Text = String.Empty
            txtAgente.Visible = True
            txtAgente.Focus()
            chkOperAnalise.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of chkAgente_CheckedChanged for the operator filter, which is sent as tpCritCompl 2.
    ''' </summary>
    Private Sub chkOperAnalise_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOperAnalise.CheckedChanged
        Limpar()

        If chkOperAnalise.Checked Then
            txtAgente.Visible = False
            txtOperador.Text = String.Empty
            txtOperador.Visible = True
            txtOperador.Focus()
            chkAgente.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Every filter change handler here calls this, so the grid never keeps results from an older
    ''' set of filters while the user edits them.
    ''' </summary>
    Public Sub Limpar()
        'Limpa Lista (grid)
        dtgLista.LimpaLista()
    End Sub

    Private Sub chkBloqueado_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBloqueado.CheckedChanged
        Limpar()

        ' Keeps Bloqueado and Conferência exclusive, matching the single indBloqueado value
        ' Localizar can send.
        If chkBloqueado.Checked Then chkConferencia.Checked = False
    End Sub

    Private Sub chkConferencia_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkConferencia.CheckedChanged
        Limpar()

        ' Mirror rule: checking Conferência drops Bloqueado.
        If chkConferencia.Checked Then chkBloqueado.Checked = False
    End Sub

    Private Sub cboLocal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocal.SelectedIndexChanged
        ' The local filter changes the result set, so the grid is cleared.
        Limpar()
    End Sub

#End Region


End Class
