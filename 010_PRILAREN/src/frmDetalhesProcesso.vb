' Shows the full history of one penalty process in a tree and a detail panel. The constructor
' makes one call to the details service and builds the tree: an identification node, an "Etapas"
' node with one child per stage, and each stage's events as grandchildren; the "Efeito Suspensivo"
' stage sits at the root instead. Event nodes are styled as they are added: strikeout when
' canceled, bold when their code is in eventosDestaque, green when current. Selecting a node with
' the mouse clears pnlBase and fills it with a control chosen by stage code and event code. An
' event's details are fetched from the service the first time it is selected and then cached in
' the node's Tag. moPpED, moEhAutomatico and eventosDestaque are shared between the constructor,
' the selection handler and CarregaIdentificacao, and the constructor must set the first two
' before it first loads the identification panel.
Imports System.ServiceModel
Imports ZALVORO
Imports JalsaRia

''' <summary>
''' Form for a single penalty process. It has to be constructed with the process record, because the
''' constructor fills the tree and also loads the identification panel, and every later handler
''' reads the stored record.
''' </summary>
Public Class frmDetalhesProcesso

    ''' <summary>
    ''' Process record received by the constructor. It is stored only after the tree is built. From
    ''' then on it supplies codProcessoPenalidade to every consultaSimples call, the type code to
    ''' ucIdentificacao and ucInfracoes, and the whole record to the document list and the
    ''' suspensive-effect list.
    ''' </summary>
    Private moPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED = Nothing
    ''' <summary>
    ''' Set to False at the start of the constructor and to True as soon as any event that got a
    ''' tree node has code 101, whatever that event's cancel flag is. CarregaIdentificacao passes it
    ''' to ucIdentificacao, so its value must be final before that first call.
    ''' </summary>
    Private moEhAutomatico As Boolean
    'Eventos Destaque
    Private eventosDestaque As String = "101;102;103;104;105;106;107;109;110;112;116;131;180;183;201;203;204;205;206;207;209;210;211;214;215;216;218;219;234;235;300;301;302;303;304;305;306;307;309;310;312;313;317;331;341;342;360;361;363;380;383;401;402;403;404;405;406;407;409;412;415;416;424;431;434;435;441;501;502;503;504;505;506;507;509;512;515;516;524;531;534;535;537;541;601;602;604;605;606;607;608;609;610;611;614;620;636;639;642;646;701;702;704;705;706;707;708;712;713;801;803;804;805;901;905"


    #Region "Init"

    ''' <summary>
    ''' Builds the tree from one service call, applies the per-event styling rules, sets the
    ''' documents button's visibility and then shows the identification panel. Any exception is
    ''' rethrown wrapped, so whoever constructs the form gets the failure instead of a half-filled
    ''' form.
    ''' </summary>
    Sub New(ByVal oPpED As GpnProcessoPenalidadeWS.pesquisaProcessoED)

        ' This call is required by the designer.
        InitializeComponent()


        'Inicializa variaveis d objeto

        Try

            'Inicializa indicador de sub-evento automatico
            moEhAutomatico = False

            'Inclusao 2.22 - Reelaboracao CAD para receber SID no canal HTTP
            Dim loService As New GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDetalhesProcessoPenalidade"))
            ' Every service client in this form follows the same pattern: it is created with
            ' CGpnGen.GetBind and a named endpoint address, passed to CGpnGen.gSubSetaDadosSessao
            ' before its first call, and handed to CGpnGen.FechaCliente afterwards.
            CGpnGen.gSubSetaDadosSessao(loService)

            'Declarar objeto
            Dim loEdToSend As New GpnDetalhesProcessoPenalidadeWS.processoPenalidadeED
            Dim lDetalhePpEd As New GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED
            Dim lAndamentoProcessoEd As New GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED

            Dim lblCont As Boolean = False

            'fontes a serem utilizadas
            Dim oFontStrike As New Font("Microsoft Sans Serif", 8, FontStyle.Strikeout)
            ' Both font objects are created once and shared by every node that needs them.
            ' Strikeout marks canceled events. Bold marks highlighted events and also the stage
            ' node that holds the current event.
            Dim oFontBold As New Font("Microsoft Sans Serif", 8, FontStyle.Bold)

            ' Image 10 is the tree default and is also set explicitly on stage nodes and on
            ' non-current events. Only the current event uses image 0, so the two indexes tell
            ' current events apart in the tree.
            treeMenu.ImageIndex = 10
            treeMenu.SelectedImageIndex = 10

            'Cria o no de identificacao
            treeMenu.Nodes.Add("nodoIdentificacao", "Identificação", 10, 10)
            ' The two fixed nodes get keys. AfterSelect recognises the identification node by its
            ' Name "nodoIdentificacao", and stages are added under "nodoEtapas" by looking the
            ' node up with that key.
            treeMenu.Nodes.Add("nodoEtapas", "Etapas", 10, 10)

            'Carrega Objeto
            loEdToSend.codProcessoPenalidade = oPpED.codProcessoPenalidade
            ' In the generated service proxy a value-type member is sent only when its matching
            ' Specified flag is True. Without this line the process code would not reach the
            ' service.
            loEdToSend.codProcessoPenalidadeSpecified = True

            'Recupera detalhes retornando a lista de etapas com ordenocao pelas etapapas 
            Dim loDetProcesso() As GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED = loService.listaDetalhesProcessoOrdenadoPorEtapa(loEdToSend, False)
            ' The client is closed right after its single call, and everything below works only on
            ' the returned array. When the array is Nothing, or when its first stage has no event
            ' list, no stage is added. The tree then keeps just the two fixed nodes and GroupBox1
            ' keeps its designer text.
            CGpnGen.FechaCliente(loService)

            'Verifica se processo foi carregado corretamente
            If Not loDetProcesso Is Nothing Then

                'Verifica se possui etapas a recupera o processo de penalidade
                If Not loDetProcesso(0).andamentoProcessoEDlista Is Nothing Then

                    'Seta o GroupBox para encher com o codigo do processo
                    GroupBox1.Text = "Processo Penalidade:" & loDetProcesso(0).andamentoProcessoEDlista(0).processoPenalidadeED.codigoProcessoFormatado

                    'Percorer todas as etapas/eventos
                    For Each lDetProc As GpnDetalhesProcessoPenalidadeWS.detalhesProcessoPenalidadeED In loDetProcesso
                        ' O Efeito Suspensivo independe da ordem da etapa: fica como um nodo proprio
                        ' com os seus eventos subordinados; as demais etapas ficam sob "Etapas"

                        Dim oNode1 As TreeNode

                        ' The comparison is exact and case-sensitive. A stage with exactly this
                        ' description becomes a root node with no parent. AfterSelect relies on
                        ' that: it skips the event-detail path for this node and shows the
                        ' suspensive-effect list by matching the same text.
                        If lDetProc.etapaED.descricao.Equals("Efeito Suspensivo") = True Then
                            oNode1 = treeMenu.Nodes.Add(lDetProc.etapaED.descricao)
                        Else
                            ' Every other stage goes under "Etapas" in the order the service
                            ' returned them, and the stages are never sorted here. The node's text
                            ' is the stage description, which also becomes part of the detail
                            ' panel title.
                            oNode1 = treeMenu.Nodes("nodoEtapas").Nodes.Add(lDetProc.etapaED.descricao)
                        End If

                        'Define as imagens
                        oNode1.SelectedImageIndex = 10
                        ' The stage record stored in Tag is what AfterSelect reads through
                        ' e.Node.Parent.Tag.codEtapa when one of this stage's events is selected.
                        ' The header labels are filled only when that stage code is from 1 to 8.
                        oNode1.ImageIndex = 10
                        'Seta o tag do noh com o codigo de etapa para poder utilizar no clik
                        oNode1.Tag = lDetProc.etapaED

                        'Verifca se existem eventos na etapa
                        If Not lDetProc.andamentoProcessoEDlista Is Nothing Then

                            'percorre lista de eventos
                            For Each loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED In lDetProc.andamentoProcessoEDlista

                                'verifica se e cancelamento do SGP, se for, nao adiciona
                                If Not ((loEty.codEvento = 108 Or loEty.codEvento = 308) And loEty.codGddResultOper = 17) Then
                                    'adicina etapa
                                    Dim oNode2 As TreeNode = oNode1.Nodes.Add(loEty.dthEvento.ToShortDateString & " " & loEty.eventoED.descricao)

                                    'Coloca o evento cancelado despois do ultimo evento
                                    If loEty.indCan = "S" Then
                                        ' Only events that passed the check above reach this
                                        ' point; codes 108 or 308 with codGddResultOper 17 get no
                                        ' node at all. A canceled event (indCan "S") is struck out
                                        ' and is never bolded, even when its code is highlighted,
                                        ' but it can still be coloured green below if it is also
                                        ' current.
                                        oNode2.NodeFont = oFontStrike
                                    Else

                                        'verifica se o evento encontrado no array
                                        If eventosDestaque.Contains(loEty.codEvento.ToString()) Then

                                            'Aplica Negrito nos eventos que tiveram acerto de foto ou data, exceto o evento de Confirmação de Impedimento que gera uma Confirmação de Notificação
                                            If loEty.codEvento = 205 Or loEty.codEvento = 415 Or loEty.codEvento = 416 Or loEty.codEvento = 515 Or loEty.codEvento = 516 Then
                                                'Destaca com negrito quando há acerto de foto para NIP ou migrado DD, exceto confirmação de impedimento
                                                If oPpED.dthMigracaoSpecified Then
                                                    ' Data anterior ao migrado. Apesar de ter o evento com correcao, achou um caso com dt anterior ao migrado portanto, nao exibe
                                                    If loEty.dthEvento < oPpED.dthMigracao Then
                                                        'Se nao exibir evento nao exibe as alteracoes feitas, nro e indicador de correcao sao specified=false
                                                        loEty.nroIntAndamentoSpecified = False
                                                    Else
                                                        ' Codes 205, 415, 416, 515 and 516 are bolded by a
                                                        ' date rule when the process has a migration date.
                                                        ' Example: an event dated before dthMigracao is not
                                                        ' bolded and its nroIntAndamentoSpecified is
                                                        ' cleared, so AfterSelect later shows no detail for
                                                        ' it. An event dated on or after the migration date
                                                        ' is bolded.
                                                        oNode2.NodeFont = oFontBold
                                                    End If

                                                Else
                                                    ' When the process carries no migration date
                                                    ' (dthMigracaoSpecified False), these five codes are
                                                    ' always bolded and keep their detail link.
                                                    oNode2.NodeFont = oFontBold
                                                End If

                                            ElseIf loEty.codEvento = 101 Then
                                                'Destaca com negrito apenas a partir do migrado para cadastro manual, somente se houve alteração tipo e forma
                                                If oPpED.codTipoProcessoPenalidade = 25 OrElse oPpED.codTipoProcessoPenalidade = 16 Then
                                                    ' Event 101 is bolded only when the process type
                                                    ' passed in is 25 or 16. For any other type its
                                                    ' nroIntAndamentoSpecified is cleared, which keeps
                                                    ' AfterSelect from fetching or showing its details;
                                                    ' the node itself still appears.
                                                    oNode2.NodeFont = oFontBold
                                                Else
                                                    'Se nao exibir evento nao exibe as alteracoes feitas, nro e indicador de correcao sao specified=false
                                                    loEty.nroIntAndamentoSpecified = False
                                                End If

                                            Else
                                                ' Any other code found in eventosDestaque is bolded
                                                ' with no further rule. The lookup is a substring
                                                ' search of the semicolon-separated string using the
                                                ' code's decimal text, so code 301 finds "301" and
                                                ' is bolded. The same string later decides whether
                                                ' AfterSelect fetches details at all.
                                                oNode2.NodeFont = oFontBold
                                            End If
                                        End If
                                    End If

                                    'seta o evento de inclusao (cadastro) como automatico, esta verificacao eh necessaria pois alguns eventos de cadastro (particularmente 
                                    'de autuacao tradicional 102/110 tem a caixa de CR/CR-A marcado, porem continuam automaticos nos controles deste formulario
                                    If loEty.codEvento = 101 Then moEhAutomatico = True

                                    ' A current event (indAtual "S") turns green with image 0, and
                                    ' its stage node also turns green and bold. Example: if the
                                    ' current event sits under the "Efeito Suspensivo" root node,
                                    ' that root node is highlighted. This styling runs after the
                                    ' font rules, so a current event keeps its own strikeout or
                                    ' bold font.
                                    If loEty.indAtual = "S" Then
                                        oNode2.ForeColor = Color.Green
                                        oNode2.SelectedImageIndex = 0
                                        oNode2.ImageIndex = 0
                                        oNode2.Parent.ForeColor = Color.Green
                                        oNode2.Parent.NodeFont = oFontBold
                                    Else
                                        ' Non-current events keep image 10. Their font is whatever
                                        ' the cancel and highlight rules above set, or the tree's
                                        ' font when neither applied.
                                        oNode2.SelectedImageIndex = 10
                                        oNode2.ImageIndex = 10
                                    End If

                                    'Seta o Tag para poder utilizar no click
                                    oNode2.Tag = loEty

                                End If

                            Next
                        End If

                    Next

                End If

            End If

            'Controle de permissao para visualizar Documentos do Processo
            btnDocumentos.Visible = Modulo.goGeral.PossuiPerm("GPN", "DOC-PROCESSO", "L", Nothing)

            'Expande todos os nos.
            treeMenu.ExpandAll()

            ' Must stay after the tree loop and before CarregaIdentificacao, which reads moPpED
            ' and moEhAutomatico. The loop above uses the oPpED parameter directly, so storing the
            ' field any earlier would change nothing there.
            moPpED = oPpED
            'Carrega identificao
            CarregaIdentificacao()
            ' Matches the title AfterSelect builds for the identification node: a node with no
            ' parent gives "Detalhes: " followed by the node text.
            GroupBox2.Text = "Detalhes: Identificação"

        Catch ex As Exception
            ' Keeps the original message and exposes the original exception as InnerException.
            ' Because this is the constructor, the exception propagates to the code that wrote
            ' New, and no usable form is returned.
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub
#End Region

#Region "Eventos"

    ''' <summary>
    ''' Reacts only to mouse selection, so keyboard navigation, programmatic selection and the
    ''' constructor's ExpandAll never touch the panel. On each mouse selection it clears the panel
    ''' and header labels, fills them according to the kind of node, and rebuilds the title from the
    ''' parent and node texts. Errors are shown through CFunGen.TrataErro instead of escaping the
    ''' event.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeMenu.AfterSelect
        Try

            'Correcao TD 66199 - Detalhamento do processo - disparo automatico ao selecionar uma etapa

            If e.Action = TreeViewAction.ByMouse Then

                'Limpa o painel
                For i As Integer = pnlBase.Controls.Count - 1 To 0 Step -1
                    ' The loop runs backwards because disposing a child control removes it from
                    ' its parent's collection. Iterating forwards would skip every other control.
                    pnlBase.Controls(i).Dispose()
                Next
                ' Runs after the dispose loop so the collection is empty even if a disposed
                ' control had not removed itself. The new detail control is then the panel's only
                ' child, apart from any extra text boxes added beside it.
                pnlBase.Controls.Clear()
                ' All six header labels are blanked first. Nodes that don't fill them, such as
                ' stage nodes, stage 9 events and the suspensive-effect node, then show them empty
                ' instead of stale values.
                lblEventoAtual.Text = String.Empty
                lblEventoCancelado.Text = String.Empty
                lblOperAlt.Text = String.Empty
                lblDataAlt.Text = String.Empty
                lblOperInc.Text = String.Empty
                lblDataInc.Text = String.Empty

                'Verifica se e o noh de identificacao
                If e.Node.Name.Equals("nodoIdentificacao") Then

                    ' Selecting the identification node calls consultaSimples again each time
                    ' instead of reusing the control from earlier. The constructor's panel was
                    ' disposed above, so the identification control has to be rebuilt.
                    CarregaIdentificacao()

                End If

                'Verifica se e o nodo de infracao
                If e.Node.Name.Equals("nodoInfracao") Then

                    ' ucInfracoes gets the process code and a flag that is True only when the
                    ' stored process type code is 9. IIf evaluates both branches, and CBool turns
                    ' the result back into a Boolean.
                    Dim lobjINF As New ucInfracoes(CInt(moPpED.codProcessoPenalidade), CBool(IIf(moPpED.codTipoProcessoPenalidade = 9, True, False)))

                    ' Docked to fill the panel, like most single detail controls below.
                    lobjINF.Dock = DockStyle.Fill
                    pnlBase.Controls.Add(lobjINF)

                End If

                'Verifica se o pai
                If e.Node.Parent Is Nothing = False Then


                    'Verifica se possui Tag (evento) e eh um evento de instauracao
                    If Not e.Node.Parent.Tag Is Nothing Then

                        ' The parent's Tag is read late-bound. For an event node it is the stage
                        ' record set in the constructor. For stage nodes the parent is "Etapas",
                        ' whose Tag is Nothing, so the check above skips them. Example: an event
                        ' whose stage has codEtapa 9 gets a detail panel further down but leaves
                        ' all six header labels empty.
                        If e.Node.Parent.Tag.codEtapa = 1 _
                           Or e.Node.Parent.Tag.codEtapa = 2 _
                           Or e.Node.Parent.Tag.codEtapa = 3 _
                           Or e.Node.Parent.Tag.codEtapa = 4 _
                           Or e.Node.Parent.Tag.codEtapa = 5 _
                           Or e.Node.Parent.Tag.codEtapa = 6 _
                           Or e.Node.Parent.Tag.codEtapa = 7 _
                           Or e.Node.Parent.Tag.codEtapa = 8 Then

                            'Carrega o painel de detalhamento com o controle de detalamento de inclusao
                            lblEventoAtual.Text = Modulo.ConverteSN(CStr(e.Node.Tag.indAtual))
                            ' The current and canceled flags go through Modulo.ConverteSN.
                            ' Inclusion and last update are shown as ctrOrgInc/ctrUsuInc and
                            ' ctrOrgAtu/ctrUsuAtu pairs joined by "/", followed by their
                            ' timestamps. Everything is read late-bound from the event object in
                            ' e.Node.Tag.
                            lblEventoCancelado.Text = Modulo.ConverteSN(CStr(e.Node.Tag.indCan))
                            lblOperInc.Text = e.Node.Tag.controlePropriedades.ctrOrgInc & "/" & e.Node.Tag.controlePropriedades.ctrUsuInc
                            lblOperAlt.Text = e.Node.Tag.controlePropriedades.ctrOrgAtu & "/" & e.Node.Tag.controlePropriedades.ctrUsuAtu
                            lblDataInc.Text = e.Node.Tag.controlePropriedades.ctrDthInc
                            lblDataAlt.Text = e.Node.Tag.controlePropriedades.ctrDthAtu

                        End If


                    End If

                    'Verifica se e um evento sem detalhes (segundo node)
                    If e.Node.Parent.Text <> "Etapas" Then

                        '** Acrescentar verificação se existem detalhes do evento
                        If CType(e.Node.Tag, GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED).nroIntAndamentoSpecified = True Then
                            '** Evita chamada ao server caso o evento não disponha de detalhes
                            If eventosDestaque.Contains(CType(e.Node.Tag, GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED).codEvento.ToString()) Then

                                'Recupera os dados do evento selecionado
                                'Inclusao 2.22 - Reelaboracao CAD para receber SID no canal HTTP
                                Dim loService As New GpnDetalhesProcessoPenalidadeWS.GpnDetalhesProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnDetalhesProcessoPenalidade"))
                                ' Reached only for event nodes. Stage nodes under "Etapas" are
                                ' excluded by the parent-text test. The event must still have
                                ' nroIntAndamentoSpecified (the constructor clears it for hidden
                                ' corrections and some 101 events), and its code text must occur
                                ' in eventosDestaque. Any other event leaves the panel empty apart
                                ' from the header labels and the title.
                                CGpnGen.gSubSetaDadosSessao(loService)

                                ' This request object carries only the event number. When details
                                ' have to be fetched, the service's answer replaces it.
                                Dim loAndProcEd As New GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED


                                'Acerto TD-86192
                                If CType(e.Node.Tag, GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED).detalhesResultadoED Is Nothing Then
                                    ' The wait cursor is set only around the remote call. If the
                                    ' call throws, the Catch at the end of the handler resets the
                                    ' cursor to Default.
                                    Me.Cursor = Cursors.WaitCursor
                                    loAndProcEd.nroIntAndamento = CType(e.Node.Tag, GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED).nroIntAndamento
                                    loAndProcEd.nroIntAndamentoSpecified = True
                                    ' consultaDetalhesAndamento returns the event with its detail
                                    ' records filled in. Storing that result back in e.Node.Tag
                                    ' caches it, so the next selection of the same node takes the
                                    ' Else branch and calls nothing. The object built by the
                                    ' constructor is replaced by the service result.
                                    loAndProcEd = loService.consultaDetalhesAndamento(loAndProcEd)
                                    e.Node.Tag = loAndProcEd
                                    Me.Cursor = Cursors.Default
                                Else
                                    ' Cached path: detailsResultadoED is already present, either
                                    ' because the service had filled it in the constructor's list
                                    ' or because of an earlier selection.
                                    loAndProcEd = CType(e.Node.Tag, GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED)
                                End If
                                ' The client is created even when the cache is used, so it is
                                ' closed here on both paths before any control is built.
                                CGpnGen.FechaCliente(loService)

                                'Verifica a etapa 1
                                'INCLUSAO ETAPA 1
                                If loAndProcEd.eventoED.codEtapa = 1 Then
                                    ' From here on the stage comes from the detailed event's own
                                    ' eventoED, not from the tree parent, and each stage block
                                    ' below is tested separately. In stage 1 the event code picks
                                    ' the control, and any code that isn't listed falls through to
                                    ' ucInstauracao at the end.
                                    If loAndProcEd.codEvento = 103 Then
                                        ' Event 103 shows postal information. Refresh here is the
                                        ' control's own overload that takes the informacaoPostalED
                                        ' record, not the parameterless Control.Refresh.
                                        Dim lucDetProcDev As New ucInformacaoPostal
                                        lucDetProcDev.Refresh(loAndProcEd.detalhesResultadoED.informacaoPostalED)
                                        lucDetProcDev.Visible = True
                                        lucDetProcDev.Dock = DockStyle.Fill
                                        pnlBase.Controls.Add(lucDetProcDev)
                                    ElseIf loAndProcEd.codEvento = 102 Or loAndProcEd.codEvento = 110 Then
                                        ' Events 102 and 110 show the stored document whose number
                                        ' is nroIntDocArmazenado in the PDF viewer.
                                        Dim lucDetProcDev As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                        lucDetProcDev.Dock = DockStyle.Fill
                                        pnlBase.Controls.Add(lucDetProcDev)
                                    ElseIf loAndProcEd.codEvento = 112 Then
                                        ' Event 112 looks for field 64 among the event's field
                                        ' values. Each match with a positive valorNum adds a PDF
                                        ' viewer for that document number. Example: two such
                                        ' fields holding 10 and 0 give one viewer, for document
                                        ' 10.
                                        If Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing Then
                                            For lb As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                If loAndProcEd.detalhesResultadoED.valorCampoLista(lb).nroIntCampoAndamento = 64 Then 'visualizar o pdf
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(lb).valorNum > 0 Then
                                                        Dim lucDetNIC As New ucVisualizarPDF(CType(loAndProcEd.detalhesResultadoED.valorCampoLista(lb).valorNum, Integer))
                                                        lucDetNIC.Dock = DockStyle.Fill
                                                        pnlBase.Controls.Add(lucDetNIC)
                                                    End If
                                                End If
                                            Next
                                        End If

                                    ElseIf loAndProcEd.codEvento = 101 Then
                                        ' Event 101 picks its control from the process type in the
                                        ' detailed event's processoPenalidadeED: 25 gives
                                        ' ucAcidenteGrave, 12 ucAdministrativa and 16
                                        ' ucProcessoMigrado. Any other type leaves the panel
                                        ' empty. This type can differ from the moPpED type that
                                        ' decided the bolding in the constructor.
                                        If loAndProcEd.processoPenalidadeED.codTpProcPenl = 25 Then
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                Dim lucPenAG As New ucAcidenteGrave(loAndProcEd.detalhesResultadoED)
                                                lucPenAG.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lucPenAG)
                                            End If
                                        ElseIf loAndProcEd.processoPenalidadeED.codTpProcPenl = 12 Then
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                Dim lucPenAD As New ucAdministrativa(loAndProcEd.detalhesResultadoED)
                                                lucPenAD.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lucPenAD)
                                            End If
                                        ElseIf loAndProcEd.processoPenalidadeED.codTpProcPenl = 16 Then
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                Dim lucPenResMig As New ucProcessoMigrado(loAndProcEd)
                                                lucPenResMig.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lucPenResMig)
                                            End If

                                        End If

                                    ElseIf loAndProcEd.codEvento = 131 Then
                                        ' Event 131 shows field 72's text as a read-only "Motivo
                                        ' :" box, provided the event has a non-empty field list.
                                        If Not loAndProcEd.detalhesResultadoED Is Nothing AndAlso _
                                        Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing AndAlso _
                                        loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                            For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 72 Then
                                                    If Not String.IsNullOrEmpty(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt) Then
                                                        Dim loPtb As New JalsaRia.prTextBox
                                                        loPtb.ReadOnly = True
                                                        loPtb.Multiline = True
                                                        ' The box is 20 pixels narrower than the panel and
                                                        ' five times its default height, so long reasons
                                                        ' wrap over several lines.
                                                        loPtb.Size = New System.Drawing.Size(pnlBase.Width - 20, loPtb.Height * 5)
                                                        loPtb.NoBorderReadOnly = True
                                                        loPtb.Enabled = False
                                                        loPtb.LabelText = "Motivo :"
                                                        loPtb.LeftControl = 80
                                                        loPtb.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                        loPtb.Dock = DockStyle.Top
                                                        pnlBase.Controls.Add(loPtb)
                                                    End If
                                                    ' The search stops at the first field 72 even when
                                                    ' its text is empty. Example: fields [72 with no
                                                    ' text, 72 with text] show nothing.
                                                    Exit For
                                                End If
                                            Next
                                        End If

                                    ElseIf loAndProcEd.codEvento = 180 Or loAndProcEd.codEvento = 183 Then

                                        'Declara evento
                                        Dim loAndProc As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                        'Declara e inicializa o uscontrol
                                        Dim ucLibCumpriPena As New ucDetalhesLibCumpriPena
                                        ' The reason area stays hidden unless field 1 has text.
                                        ' With several such fields the last one wins. This control
                                        ' is added without docking, so it keeps its own size.
                                        ucLibCumpriPena.MotivoVisivel = False

                                        'Verifica
                                        If Not loAndProc.detalhesResultadoED Is Nothing Then

                                            If Not loAndProc.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                'carrega detalhes
                                                For n As Integer = 0 To loAndProc.detalhesResultadoED.valorCampoLista.Length - 1
                                                    'Carrega motivo
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 1 Then
                                                        If Not loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then
                                                            ucLibCumpriPena.Motivo = loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                            ucLibCumpriPena.MotivoVisivel = True
                                                        End If
                                                    End If
                                                Next
                                            End If

                                        End If

                                        'Adiciona o user Control
                                        pnlBase.Controls.Add(ucLibCumpriPena)

                                    Else
                                        ' Fallback for every stage 1 event code not handled above.
                                        ' The whole detailed event is passed to ucInstauracao.
                                        Dim lucDetProcInst As New ucInstauracao(loAndProcEd)
                                        lucDetProcInst.Visible = True
                                        lucDetProcInst.Dock = DockStyle.Fill
                                        pnlBase.Controls.Add(lucDetProcInst)
                                    End If
                                End If

                                'Verifica a etapa 2
                                'ETAPA 2 NIP ALTERACAO 12/08
                                If loAndProcEd.eventoED.codEtapa = 2 Then
                                    ' Stage 2 dispatches on the event code. Codes that aren't
                                    ' listed leave the panel empty apart from the labels.
                                    Select Case loAndProcEd.codEvento
                                        ' Defense and appeal events are shown only when details
                                        ' exist. SetDetalhesResultado also receives the event
                                        ' code, so one control serves all three codes.
                                        Case 201, 205, 234
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                Dim lucPenAD As New ucDetalhesDefesaRecurso
                                                lucPenAD.SetDetalhesResultado(loAndProcEd.detalhesResultadoED, CInt(loAndProcEd.codEvento))
                                                lucPenAD.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lucPenAD)
                                            End If

                                        Case 206, 209
                                            ' Cancellation events pass the whole detailed event to
                                            ' ucCancelamento.
                                            Dim lucPenCan As New ucCancelamento(loAndProcEd)
                                            lucPenCan.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenCan)

                                        ' Judgment events fetch a fresh process record with
                                        ' consultaSimples. The key is moPpED's code, not anything
                                        ' in the event. That record goes to ucJulgamento together
                                        ' with julgamentoED. The fetch happens even when the event
                                        ' has no judgment, in which case nothing is shown.
                                        Case 203, 204, 207, 210
                                            'Implementado: requisito do efeito suspensivo (chamado Jira:BASADI-961)
                                            'Modificado se encontra dentro do componente ucJulgamento
                                            'se o processo é migrado de penalidade de DL, quando sair pela seguna vez                                       
                                            Dim loServiceProc As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                                            CGpnGen.gSubSetaDadosSessao(loServiceProc)

                                            Dim loEdSend As New GpnProcessoPenalidadeWS.processoPenalidadeED
                                            Dim loEdRet As GpnProcessoPenalidadeWS.processoPenalidadeED


                                            '149358: Ao clicar na aba 'Jugamento', o sistema apresenta 'Processo não encontrado!'
                                            loEdSend.codProcessoPenalidade = moPpED.codProcessoPenalidade
                                            loEdSend.codProcessoPenalidadeSpecified = True


                                            ' The second client is closed right after its call,
                                            ' before any control is built.
                                            loEdRet = loServiceProc.consultaSimples(loEdSend)
                                            CGpnGen.FechaCliente(loServiceProc)
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                If Not loAndProcEd.detalhesResultadoED.julgamentoED Is Nothing Then

                                                    'Tarefa BASDI-540 O cabeçalho da tela de Julgamento deve ser customizado para este fluxo
                                                    'Apresentar o texto:"Penalidade Julgada: Cancelada. Valor da Multa: (ValorDaMulta) "
                                                    
                                                    '** Classe foi modificada para componente conforme retruturação CAD
                                                    Dim lucPenJulg As New ucJulgamento(loAndProcEd.detalhesResultadoED.julgamentoED, loEdRet)

                                                    '100138 - instaurado valor nagativo orientou a área de negoicio a informa o valor zerado porém ficando a observação sobre os trâmites legais
                                                    If (Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing) Then

                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                                            For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                                If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 54 Then
                                                                    'carrega detalhes
                                                                    If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then

                                                                        Dim loPTbObServacao As New JalsaRia.prTextBox

                                                                        ' The observation box is placed below the judgment
                                                                        ' control. Example: if ucJulgamento has Top 0 and
                                                                        ' Height 300, the box gets Top 310. Its height is
                                                                        ' three times its default height.
                                                                        loPTbObServacao.Top = lucPenJulg.Top + lucPenJulg.Height + 10
                                                                        loPTbObServacao.LeftControl = 110
                                                                        loPTbObServacao.LabelText = "Observação HAB: "
                                                                        loPTbObServacao.Multiline = True
                                                                        loPTbObServacao.Size = New Size(lucPenJulg.Width - 20, loPTbObServacao.Height + loPTbObServacao.Height + loPTbObServacao.Height)
                                                                        loPTbObServacao.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                        loPTbObServacao.AutoSize = True
                                                                        loPTbObServacao.ReadOnly = True
                                                                        pnlBase.Controls.Add(loPTbObServacao)
                                                                    End If
                                                                End If
                                                            Next

                                                        End If

                                                    End If

                                                    ' The judgment control is added after any
                                                    ' observation boxes and is not docked, so it keeps
                                                    ' the size and position that the boxes' Top was
                                                    ' computed from.
                                                    pnlBase.Controls.Add(lucPenJulg)

                                                End If
                                            End If

                                        ' These suspensive-effect events show only observations:
                                        ' each field 54 with non-null text adds its own
                                        ' "Observação HAB: " box, 20 pixels narrower than the
                                        ' panel.
                                        Case 214, 215, 216, 218
                                            'Implementado: requisito do efeito suspensivo (chamado Jira:BASADI-961)
                                            'carrega detalhes
                                            If (Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing) Then

                                                If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                                    For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 54 Then
                                                            'carrega detalhes
                                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then

                                                                Dim loPTbObServacao As New JalsaRia.prTextBox

                                                                loPTbObServacao.LeftControl = 110
                                                                loPTbObServacao.LabelText = "Observação HAB: "
                                                                loPTbObServacao.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                loPTbObServacao.Multiline = True
                                                                ' The height is three times the box's default
                                                                ' height, the same sizing every observation box in
                                                                ' this handler uses.
                                                                loPTbObServacao.Size = New Size(pnlBase.Width - 20, loPTbObServacao.Height + loPTbObServacao.Height + loPTbObServacao.Height)
                                                                loPTbObServacao.AutoSize = True
                                                                loPTbObServacao.ReadOnly = True
                                                                pnlBase.Controls.Add(loPTbObServacao)
                                                            End If
                                                        End If
                                                    Next

                                                End If

                                            End If

                                        ' Decision events show their stored document in the PDF
                                        ' viewer, looked up by nroIntDocArmazenado.
                                        Case 211, 219, 235
                                            Dim lucPenDec As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                            lucPenDec.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenDec)

                                    End Select

                                End If

                                'Verifica a etapa 3
                                If loAndProcEd.eventoED.codEtapa = 3 Then
                                    ' Stage 3 dispatches on the event code. Only the listed codes
                                    ' produce a control.
                                    Select Case loAndProcEd.codEvento

                                        ' Events 300 and 317 need the event's process record. Its
                                        ' codTpProcPenl picks the main control, and all candidates
                                        ' implement ICadastroProcessoManual.
                                        Case 300, 317
                                            'Monta o titulo
                                            If Not loAndProcEd.processoPenalidadeED Is Nothing Then
                                                ' lEtapa3 starts as Nothing. A type code outside the
                                                ' cases below leaves it Nothing, for example type 9.
                                                ' Then only observation boxes appear, sized from the
                                                ' panel and not moved down.
                                                Dim lEtapa3 As ICadastroProcessoManual
                                                Select Case loAndProcEd.processoPenalidadeED.codTpProcPenl
                                                    ' Migrated process types get ucProcessoMigrado with
                                                    ' the whole detailed event; the other types below
                                                    ' get only detalhesResultadoED.
                                                    Case 1, 2, 3, 4, 5, 6, 7, 11 'Penalidades Migradas
                                                        lEtapa3 = New ucProcessoMigrado(loAndProcEd)
                                                        CType(lEtapa3, ucProcessoMigrado).Dock = DockStyle.Fill

                                                    Case 8, 18 'Penalidades Migrados do Processo de Detalhes CPF no DTP
                                                        lEtapa3 = New ucProcDetJudicial(loAndProcEd.detalhesResultadoED)
                                                        ' CarregaBotoesNovo(False) is called on the control
                                                        ' before it is added to the panel.
                                                        ' ucPenOutrosEstados gets the same call for type 15.
                                                        CType(lEtapa3, ucProcDetJudicial).CarregaBotoesNovo(False)
                                                        CType(lEtapa3, ucProcDetJudicial).Dock = DockStyle.Fill

                                                    Case 12, 13, 17 'Administrativos
                                                        lEtapa3 = New ucAdministrativa(loAndProcEd.detalhesResultadoED)
                                                        CType(lEtapa3, ucAdministrativa).Dock = DockStyle.Fill

                                                    Case 15 'Penalidades Oriundos de Outros Estados
                                                        lEtapa3 = New ucPenOutrosEstados(loAndProcEd.detalhesResultadoED)
                                                        CType(lEtapa3, ucPenOutrosEstados).CarregaBotoesNovo(False)
                                                        CType(lEtapa3, ucPenOutrosEstados).Dock = DockStyle.Fill

                                                        'Processo Manual classes de Inclusão de Cassacao
                                                    Case 23
                                                        lEtapa3 = New ucCassacaoManual(loAndProcEd.detalhesResultadoED)
                                                        CType(lEtapa3, ucCassacaoManual).Dock = DockStyle.Fill

                                                        'Acidente grave
                                                    Case 25

                                                        lEtapa3 = New ucAcidenteGrave(loAndProcEd.detalhesResultadoED)
                                                        CType(lEtapa3, ucAcidenteGrave).Dock = DockStyle.Fill

                                                End Select

                                                'GP-166 parte 1 - desenvolvimento de efeito suspensivo
                                                If loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing = False Then
                                                    ' Each field 54 with non-null text adds a
                                                    ' "Observação HAB: " box. When a main control
                                                    ' exists, the box takes that control's width minus
                                                    ' 20 and is placed below it.
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                        For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                            If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 54 Then
                                                                'carrega detalhes
                                                                If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n) Is Nothing Then
                                                                    If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then

                                                                        Dim loPTbObServacao As New JalsaRia.prTextBox

                                                                        loPTbObServacao.LeftControl = 110
                                                                        loPTbObServacao.LabelText = "Observação HAB: "
                                                                        loPTbObServacao.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                        loPTbObServacao.AutoSize = True
                                                                        loPTbObServacao.ReadOnly = True
                                                                        loPTbObServacao.Multiline = True
                                                                        If lEtapa3 Is Nothing = False Then
                                                                            ' Width follows the main control when there is one,
                                                                            ' otherwise the panel. Both cases subtract 20
                                                                            ' pixels.
                                                                            loPTbObServacao.Size = New Size(CType(lEtapa3, UserControl).Width - 20, loPTbObServacao.Height + loPTbObServacao.Height + loPTbObServacao.Height)
                                                                        Else
                                                                            loPTbObServacao.Size = New Size(pnlBase.Width - 20, loPTbObServacao.Height + loPTbObServacao.Height + loPTbObServacao.Height)
                                                                        End If

                                                                        If lEtapa3 Is Nothing = False Then
                                                                            ' The gap is 20 pixels. Example: a main control with
                                                                            ' Top 0 and Height 400 puts the box at Top 420.
                                                                            ' Without a main control, Top keeps its default.
                                                                            loPTbObServacao.Top = CType(lEtapa3, UserControl).Top + CType(lEtapa3, UserControl).Height + 20
                                                                        End If

                                                                        pnlBase.Controls.Add(loPTbObServacao)
                                                                    End If
                                                                End If

                                                            End If
                                                        Next
                                                    End If
                                                End If

                                                ' The main control is added after its observation
                                                ' boxes, so a type with no matching control shows
                                                ' only the boxes.
                                                If Not lEtapa3 Is Nothing Then
                                                    pnlBase.Controls.Add(CType(lEtapa3, Control))
                                                End If

                                            End If


                                        Case 301, 341
                                            ' The process type from the event's process record is
                                            ' copied into penaCnhED before ucPenaDetalhes is
                                            ' built. The copy changes the cached event object in
                                            ' the node's Tag.
                                            loAndProcEd.detalhesResultadoED.penaCnhED.codTpProcPenl = loAndProcEd.processoPenalidadeED.codTpProcPenl
                                            ' The canceled flag is read late-bound from
                                            ' e.Node.Tag, which at this point holds the same
                                            ' detailed event as loAndProcEd.
                                            Dim lucPena As New ucPenaDetalhes(loAndProcEd.detalhesResultadoED, e.Node.Tag.indCan)
                                            ' The penalty control is made 100 pixels taller than
                                            ' its default before the observation boxes are
                                            ' positioned below it.
                                            lucPena.Height = lucPena.Height + 100

                                            'GP-166 parte 1 - desenvolvimento de efeito suspensivo
                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                    For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 54 Then
                                                            'carrega detalhes
                                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then

                                                                Dim loPTbObServacao As New JalsaRia.prTextBox

                                                                loPTbObServacao.LabelText = "Observação HAB: "
                                                                loPTbObServacao.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                loPTbObServacao.Multiline = True
                                                                loPTbObServacao.Size = New Size(lucPena.Width - 20, loPTbObServacao.Height + loPTbObServacao.Height + loPTbObServacao.Height)
                                                                ' Placed 10 pixels below the enlarged penalty
                                                                ' control, using the height already increased by
                                                                ' 100.
                                                                loPTbObServacao.Top = lucPena.Top + lucPena.Height + 10
                                                                loPTbObServacao.LeftControl = 110
                                                                loPTbObServacao.AutoSize = True
                                                                loPTbObServacao.ReadOnly = True
                                                                pnlBase.Controls.Add(loPTbObServacao)
                                                            End If
                                                        End If
                                                    Next
                                                End If
                                            End If


                                            ' The penalty control is added last and not docked,
                                            ' keeping the top and height that the observation
                                            ' boxes were placed against.
                                            pnlBase.Controls.Add(lucPena)

                                        Case 303
                                            ' Event 303 shows postal information through the
                                            ' control's Refresh overload that takes the
                                            ' informacaoPostalED record.
                                            Dim lucInfPostal As New ucInformacaoPostal
                                            lucInfPostal.Refresh(loAndProcEd.detalhesResultadoED.informacaoPostalED)
                                            lucInfPostal.Visible = True
                                            lucInfPostal.Dock = DockStyle.Fill

                                            pnlBase.Controls.Add(lucInfPostal)

                                        Case 304, 342
                                            'Detalhes motivo
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            ' Events 304 and 342 show one "Motivo :" box. Every
                                            ' field's non-null valorTxt is written in turn, so the
                                            ' last one wins. Example: fields with "A" then "B"
                                            ' show "B".
                                            Dim loPTb As New JalsaRia.prTextBox

                                            loPTb.ReadOnly = True
                                            loPTb.NoBorderReadOnly = True
                                            loPTb.Enabled = False
                                            loPTb.LabelText = "Motivo :"
                                            loPTb.LeftControl = 80
                                            pnlBase.Controls.Add(loPTb)

                                            'Verifica se existe motivo no evento
                                            If loEty.detalhesResultadoED Is Nothing = False Then
                                                If loEty.detalhesResultadoED.valorCampoLista Is Nothing = False Then
                                                    For b As Integer = 0 To loEty.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If loEty.detalhesResultadoED.valorCampoLista(b).valorTxt Is Nothing = False Then
                                                            loPTb.Text = loEty.detalhesResultadoED.valorCampoLista(b).valorTxt
                                                        End If
                                                    Next
                                                End If
                                            End If

                                            ' Docking to the top happens after the text is set.
                                            ' The box is already in the panel, so it stretches
                                            ' across the panel's width.
                                            loPTb.Dock = DockStyle.Top


                                        Case 305, 306, 307
                                            '** Classe foi modificada para Componente conforme retruturação CAD
                                            If loAndProcEd.detalhesResultadoED Is Nothing = False Then
                                                If loAndProcEd.detalhesResultadoED.documentoArmazenadoED Is Nothing = False Then
                                                    If loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED Is Nothing = False Then
                                                        Dim lEtapas As New ucEtapas(loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED)
                                                        lEtapas.Dock = DockStyle.Fill
                                                        pnlBase.Controls.Add(lEtapas)
                                                    End If
                                                End If
                                            End If

                                        Case 309
                                            ' Notification confirmation gets the whole detailed
                                            ' event.
                                            Dim lucPenNot As New ucConfirmacaoNotificacao(loAndProcEd)
                                            lucPenNot.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenNot)

                                        Case 313
                                            ' Stage 3 cancellation uses the same control as stage
                                            ' 2 codes 206 and 209.
                                            Dim lucPenCanc As New ucCancelamento(loAndProcEd)
                                            lucPenCanc.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenCanc)

                                        Case 302, 310
                                            ' These events show their stored document, looked up
                                            ' by nroIntDocArmazenado, in the PDF viewer.
                                            Dim lucPenExp As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                            lucPenExp.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenExp)

                                        Case 312
                                            ' Same rule as event 112: each field 64 with a
                                            ' positive valorNum adds a PDF viewer for that
                                            ' document number.
                                            If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 64 Then 'visualizar o pdf
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum > 0 Then
                                                            Dim lucPenNovNic As New ucVisualizarPDF(CType(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum, Integer))
                                                            lucPenNovNic.Dock = DockStyle.Fill
                                                            pnlBase.Controls.Add(lucPenNovNic)
                                                        End If
                                                    End If
                                                Next
                                            End If

                                        ' Event 360 makes a second call to consultaSimples to get
                                        ' the person's name (individuoKgid251ED.k251Nome) and
                                        ' codIndivKgid251, which the event record alone doesn't
                                        ' supply.
                                        Case 360
                                            'Aviso médico
                                            Dim loServiceProc As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                                            CGpnGen.gSubSetaDadosSessao(loServiceProc)

                                            Dim loEdSend As New GpnProcessoPenalidadeWS.processoPenalidadeED
                                            Dim loEdRet As GpnProcessoPenalidadeWS.processoPenalidadeED

                                            loEdSend.codProcessoPenalidade = moPpED.codProcessoPenalidade
                                            loEdSend.codProcessoPenalidadeSpecified = True

                                            loEdRet = loServiceProc.consultaSimples(loEdSend)
                                            CGpnGen.FechaCliente(loServiceProc)

                                            Dim lloEventoEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd
                                            ' The first field value's valorNum is converted to an
                                            ' integer and passed between the name and the
                                            ' individual code.
                                            Dim lInfoMed As New ucDetalhesInfoMedica(loEdRet.individuoKgid251ED.k251Nome, CInt(lloEventoEty.detalhesResultadoED.valorCampoLista(0).valorNum), loEdRet.codIndivKgid251)
                                            lInfoMed.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lInfoMed)
                                            lloEventoEty = Nothing

                                            'CR 278462
                                        Case 361, 363
                                            ' E-mail query events need more than one field value
                                            ' to build ucEmailConsulta. Example: a list with
                                            ' exactly one value shows the fixed "no information"
                                            ' text box instead.
                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing AndAlso loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 1 Then
                                                Dim lucPenEmailConsulta As New ucEmailConsulta(loAndProcEd.detalhesResultadoED.valorCampoLista)
                                                lucPenEmailConsulta.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lucPenEmailConsulta)
                                            Else
                                                Dim oPtb1 As New JalsaRia.prTextBox
                                                oPtb1.ReadOnly = True
                                                oPtb1.NoBorderReadOnly = True
                                                oPtb1.Enabled = False
                                                ' Fallback message, shown read-only, disabled and
                                                ' docked to the top.
                                                oPtb1.Text = "Não foram encontradas informações para este email."
                                                oPtb1.Dock = DockStyle.Top

                                                pnlBase.Controls.Add(oPtb1)
                                            End If

                                        Case 380, 383
                                            'Declara evento
                                            Dim loAndProc As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            'Declara e inicializa o uscontrol
                                            Dim ucLibCumpriPena As New ucDetalhesLibCumpriPena
                                            ' Same logic as events 180 and 183 in stage 1: the
                                            ' reason becomes visible only when field 1 has text,
                                            ' and the last such field wins.
                                            ucLibCumpriPena.MotivoVisivel = False

                                            'Verifica
                                            If Not loAndProc.detalhesResultadoED Is Nothing Then

                                                If Not loAndProc.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                    'carrega detalhes
                                                    For n As Integer = 0 To loAndProc.detalhesResultadoED.valorCampoLista.Length - 1
                                                        'Carrega motivo
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 1 Then
                                                            If loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing = False Then
                                                                ucLibCumpriPena.Motivo = loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                ucLibCumpriPena.MotivoVisivel = True
                                                            End If
                                                        End If
                                                    Next
                                                End If

                                            End If

                                            'Adiciona o user Control
                                            pnlBase.Controls.Add(ucLibCumpriPena)
                                        ' Event 331 applies the same first-field-72 rule as event
                                        ' 131. The search stops at the first field 72 even if its
                                        ' text is empty.
                                        Case 331
                                            '** Exibe administrativa
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing AndAlso _
                                            Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing AndAlso _
                                            loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 72 Then
                                                        If Not String.IsNullOrEmpty(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt) Then
                                                            Dim loPtb As New JalsaRia.prTextBox
                                                            loPtb.ReadOnly = True
                                                            loPtb.NoBorderReadOnly = True
                                                            loPtb.Multiline = True
                                                            loPtb.Size = New System.Drawing.Size(pnlBase.Width - 20, loPtb.Height * 5)
                                                            loPtb.Enabled = False
                                                            loPtb.LabelText = "Motivo :"
                                                            loPtb.LeftControl = 80
                                                            loPtb.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                            loPtb.Dock = DockStyle.Top
                                                            pnlBase.Controls.Add(loPtb)
                                                        End If
                                                        Exit For
                                                    End If
                                                Next
                                            End If

                                    End Select
                                End If

                                'Verifica Etapa 4
                                If loAndProcEd.eventoED.codEtapa = 4 Then
                                    ' Stage 4 dispatches on the event code. Codes that aren't
                                    ' listed leave the panel empty apart from the labels.
                                    Select Case loAndProcEd.codEvento

                                        ' The edital control is shown only when both the stored
                                        ' document and its editalED are present.
                                        Case 405, 406, 407
                                            If loAndProcEd.detalhesResultadoED.documentoArmazenadoED Is Nothing = False Then
                                                If loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED Is Nothing = False Then
                                                    Dim lEtapas As New ucEtapas(loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED)
                                                    lEtapas.Dock = DockStyle.Fill
                                                    pnlBase.Controls.Add(lEtapas)
                                                End If
                                            End If

                                        ' Defense and appeal events use the same control and call
                                        ' as stage 2 codes 201, 205 and 234.
                                        Case 401, 415, 434
                                            Dim lucPenDef As New ucDetalhesDefesaRecurso
                                            lucPenDef.SetDetalhesResultado(loAndProcEd.detalhesResultadoED, CInt(loAndProcEd.codEvento))
                                            lucPenDef.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenDef)

                                        Case 424
                                            Dim lucDefRec As New ucDetalhesDefesaRecurso
                                            ' Event 424 fills the control from the event code and
                                            ' the result-operation code, not from the detail
                                            ' records.
                                            lucDefRec.SetDetalhesResultOper(CInt(loAndProcEd.codEvento), CInt(loAndProcEd.codGddResultOper))
                                            lucDefRec.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucDefRec)

                                        Case 402
                                            'Modificado se encontra dentro do componente ucJulgamento
                                            'se o processo é migrado de penalidade de DL, quando sair pela seguna vez                                        
                                            Dim loServiceProc As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                                            CGpnGen.gSubSetaDadosSessao(loServiceProc)

                                            Dim loEdSend As New GpnProcessoPenalidadeWS.processoPenalidadeED
                                            Dim loEdRet As GpnProcessoPenalidadeWS.processoPenalidadeED

                                            '149358: Ao clicar na aba 'Jugamento', o sistema apresenta 'Processo não encontrado!'
                                            loEdSend.codProcessoPenalidade = moPpED.codProcessoPenalidade
                                            loEdSend.codProcessoPenalidadeSpecified = True

                                            loEdRet = loServiceProc.consultaSimples(loEdSend)
                                            CGpnGen.FechaCliente(loServiceProc)

                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                If Not loAndProcEd.detalhesResultadoED.julgamentoED Is Nothing Then

                                                    'Tarefa BASDI-540 O cabeçalho da tela de Julgamento deve ser customizado para este fluxo
                                                    'Apresentar o texto:"Penalidade Julgada: Cancelada. Valor da Multa: (ValorDaMulta) "
                                                    Dim lucPenJulg As New ucJulgamento(loAndProcEd.detalhesResultadoED.julgamentoED, loEdRet)
                                                    lucPenJulg.RemoverAbaPena()

                                                    lucPenJulg.Dock = DockStyle.Fill
                                                    pnlBase.Controls.Add(lucPenJulg)
                                                End If
                                            End If

                                        Case 403
                                            ' Event 403 shows postal information through the
                                            ' record-taking Refresh overload.
                                            Dim lucInfSeq As New ucInformacaoPostal
                                            lucInfSeq.Refresh(loAndProcEd.detalhesResultadoED.informacaoPostalED)
                                            lucInfSeq.Visible = True
                                            lucInfSeq.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucInfSeq)

                                        Case 404
                                            'Detalhes motivo
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            ' Event 404 uses the last-non-null-text rule for its
                                            ' "Motivo :" box, like events 304 and 342.
                                            Dim loPTb As New JalsaRia.prTextBox

                                            loPTb.ReadOnly = True
                                            loPTb.NoBorderReadOnly = True
                                            loPTb.Enabled = False
                                            loPTb.LabelText = "Motivo :"
                                            loPTb.LeftControl = 80
                                            pnlBase.Controls.Add(loPTb)

                                            'Verifica se existe motivo no evento
                                            If loEty.detalhesResultadoED Is Nothing = False Then
                                                If loEty.detalhesResultadoED.valorCampoLista Is Nothing = False Then
                                                    For b As Integer = 0 To loEty.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If loEty.detalhesResultadoED.valorCampoLista(b).valorTxt Is Nothing = False Then
                                                            loPTb.Text = loEty.detalhesResultadoED.valorCampoLista(b).valorTxt
                                                        End If
                                                    Next
                                                End If
                                            End If

                                            loPTb.Dock = DockStyle.Top

                                        Case 409
                                            ' Notification confirmation, as in event 309.
                                            Dim lucPenNot As New ucConfirmacaoNotificacao(loAndProcEd)
                                            lucPenNot.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenNot)

                                        Case 416
                                            ' Cancellation, as in event 313.
                                            Dim lucPenCanc As New ucCancelamento(loAndProcEd)
                                            lucPenCanc.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenCanc)

                                        Case 435
                                            ' Event 435 shows the stored document in the PDF
                                            ' viewer.
                                            Dim lucPenExp As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                            lucPenExp.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenExp)

                                        Case 412
                                            ' Event 412 uses the field 64 PDF rule.
                                            If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 64 Then 'visualizar o pdf
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum > 0 Then
                                                            Dim lucPenNovNic As New ucVisualizarPDF(CType(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum, Integer))
                                                            lucPenNovNic.Dock = DockStyle.Fill
                                                            pnlBase.Controls.Add(lucPenNovNic)
                                                        End If
                                                    End If
                                                Next
                                            End If

                                        ' Event 431 uses the first-field-72 "Motivo :" rule.
                                        Case 431
                                            'Deposito previo

                                            If Not loAndProcEd.detalhesResultadoED Is Nothing AndAlso _
                                            Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing AndAlso _
                                            loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 72 Then
                                                        If Not String.IsNullOrEmpty(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt) Then
                                                            Dim loPtb As New JalsaRia.prTextBox
                                                            loPtb.ReadOnly = True
                                                            loPtb.NoBorderReadOnly = True
                                                            loPtb.Multiline = True
                                                            loPtb.Size = New System.Drawing.Size(pnlBase.Width - 20, loPtb.Height * 5)
                                                            loPtb.Enabled = False
                                                            loPtb.LabelText = "Motivo :"
                                                            loPtb.LeftControl = 80
                                                            loPtb.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                            loPtb.Dock = DockStyle.Top
                                                            pnlBase.Controls.Add(loPtb)
                                                        End If
                                                        Exit For
                                                    End If
                                                Next
                                            End If

                                        Case 441
                                            ' Event 441 uses the field 64 PDF rule.
                                            If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 64 Then 'visualizar o pdf
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum > 0 Then
                                                            Dim lucPenNovNic As New ucVisualizarPDF(CType(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum, Integer))
                                                            lucPenNovNic.Dock = DockStyle.Fill
                                                            pnlBase.Controls.Add(lucPenNovNic)
                                                        End If
                                                    End If
                                                Next
                                            End If

                                    End Select
                                End If

                                'Verifica Etapa 5
                                If loAndProcEd.eventoED.codEtapa = 5 Then
                                    ' Stage 5 mirrors stage 4: each code here is the stage 4 code
                                    ' plus 100 and gets the same control.
                                    Select Case loAndProcEd.codEvento

                                        ' Edital events, with the same presence checks as stage 4
                                        ' codes 405 to 407.
                                        Case 505, 506, 507
                                            'Classe modificada para componente
                                            If loAndProcEd.detalhesResultadoED.documentoArmazenadoED Is Nothing = False Then
                                                If loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED Is Nothing = False Then
                                                    Dim lEtapas As New ucEtapas(loAndProcEd.detalhesResultadoED.documentoArmazenadoED.editalED)
                                                    lEtapas.Dock = DockStyle.Fill
                                                    pnlBase.Controls.Add(lEtapas)
                                                End If
                                            End If
                                        ' Defense and appeal, as in stage 4 codes 401, 415 and
                                        ' 434.
                                        Case 501, 515, 534

                                            Dim lucPenDef As New ucDetalhesDefesaRecurso
                                            lucPenDef.SetDetalhesResultado(loAndProcEd.detalhesResultadoED, CInt(loAndProcEd.codEvento))
                                            lucPenDef.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenDef)

                                        ' Judgment, handled exactly like event 402, including the
                                        ' fresh process fetch and RemoverAbaPena.
                                        Case 502
                                            'Modificado se encontra dentro do componente ucJulgamento
                                            'se o processo é migrado de penalidade de DL, quando sair pela seguna vez                                       
                                            Dim loServiceProc As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
                                            CGpnGen.gSubSetaDadosSessao(loServiceProc)

                                            Dim loEdSend As New GpnProcessoPenalidadeWS.processoPenalidadeED
                                            Dim loEdRet As GpnProcessoPenalidadeWS.processoPenalidadeED

                                            '149358: Ao clicar na aba 'Jugamento', o sistema apresenta 'Processo não encontrado!'
                                            loEdSend.codProcessoPenalidade = moPpED.codProcessoPenalidade
                                            loEdSend.codProcessoPenalidadeSpecified = True

                                            loEdRet = loServiceProc.consultaSimples(loEdSend)
                                            CGpnGen.FechaCliente(loServiceProc)

                                            If Not loAndProcEd.detalhesResultadoED Is Nothing Then
                                                If Not loAndProcEd.detalhesResultadoED.julgamentoED Is Nothing Then

                                                    'Tarefa BASDI-540 O cabeçalho da tela de Julgamento deve ser customizado para este fluxo
                                                    'Apresentar o texto:"Penalidade Julgada: Cancelada. Valor da Multa: (ValorDaMulta) "
                                                    Dim lucPenJulg As New ucJulgamento(loAndProcEd.detalhesResultadoED.julgamentoED, loEdRet)
                                                    lucPenJulg.RemoverAbaPena()

                                                    lucPenJulg.Dock = DockStyle.Fill
                                                    pnlBase.Controls.Add(lucPenJulg)
                                                End If
                                            End If

                                        Case 503
                                            ' Event 503 shows postal information.
                                            Dim lucInfSeq As New ucInformacaoPostal
                                            lucInfSeq.Refresh(loAndProcEd.detalhesResultadoED.informacaoPostalED)
                                            lucInfSeq.Visible = True
                                            lucInfSeq.Dock = DockStyle.Fill

                                            pnlBase.Controls.Add(lucInfSeq)

                                        Case 504

                                            ' Event 504 uses the last-non-null-text rule for its
                                            ' "Motivo :" box.
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            Dim loPTb As New JalsaRia.prTextBox

                                            loPTb.ReadOnly = True
                                            loPTb.NoBorderReadOnly = True
                                            loPTb.Enabled = False
                                            loPTb.LabelText = "Motivo :"
                                            loPTb.LeftControl = 80
                                            pnlBase.Controls.Add(loPTb)

                                            'Verifica se existe motivo no evento
                                            If loEty.detalhesResultadoED Is Nothing = False Then
                                                If loEty.detalhesResultadoED.valorCampoLista Is Nothing = False Then
                                                    For b As Integer = 0 To loEty.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If loEty.detalhesResultadoED.valorCampoLista(b).valorTxt Is Nothing = False Then
                                                            loPTb.Text = loEty.detalhesResultadoED.valorCampoLista(b).valorTxt
                                                        End If
                                                    Next
                                                End If
                                            End If

                                            loPTb.Dock = DockStyle.Top

                                        Case 509
                                            ' Notification confirmation.
                                            Dim lucPenNot As New ucConfirmacaoNotificacao(loAndProcEd)
                                            lucPenNot.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenNot)

                                        Case 516
                                            ' Cancellation.
                                            Dim lucPenCanc As New ucCancelamento(loAndProcEd)
                                            lucPenCanc.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenCanc)

                                        Case 524

                                            Dim lucDefRec As New ucDetalhesDefesaRecurso
                                            ' Unlike event 424, the two codes are passed without
                                            ' CInt and rely on implicit conversion.
                                            lucDefRec.SetDetalhesResultOper(loAndProcEd.codEvento, loAndProcEd.codGddResultOper)
                                            lucDefRec.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucDefRec)

                                        Case 535, 537
                                            ' These events show their stored document in the PDF
                                            ' viewer.
                                            Dim lucPenExp As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                            lucPenExp.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucPenExp)

                                        Case 512
                                            ' Event 512 uses the field 64 PDF rule.
                                            If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 64 Then 'visualizar o pdf
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum > 0 Then
                                                            Dim lucPenNovNic As New ucVisualizarPDF(CType(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorNum, Integer))
                                                            lucPenNovNic.Dock = DockStyle.Fill
                                                            pnlBase.Controls.Add(lucPenNovNic)
                                                        End If
                                                    End If
                                                Next
                                            End If

                                        ' Event 531 uses the first-field-72 "Motivo :" rule.
                                        Case 531
                                            'Inicio da administrativa
                                            If Not loAndProcEd.detalhesResultadoED Is Nothing AndAlso _
                                            Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing AndAlso _
                                            loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then

                                                For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 72 Then
                                                        If Not String.IsNullOrEmpty(loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt) Then
                                                            Dim loPtb As New JalsaRia.prTextBox
                                                            loPtb.ReadOnly = True
                                                            loPtb.NoBorderReadOnly = True
                                                            loPtb.Multiline = True
                                                            loPtb.Size = New System.Drawing.Size(pnlBase.Width - 20, loPtb.Height * 5)
                                                            loPtb.Enabled = False
                                                            loPtb.LabelText = "Motivo :"
                                                            loPtb.LeftControl = 80
                                                            loPtb.Text = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                            loPtb.Dock = DockStyle.Top
                                                            pnlBase.Controls.Add(loPtb)
                                                        End If
                                                        Exit For
                                                    End If
                                                Next
                                            End If

                                    End Select
                                End If

                                If loAndProcEd.eventoED.codEtapa = 6 Then

                                    ' Stage 6 is the only stage that switches on
                                    ' eventoED.codEvento instead of the event's own codEvento.
                                    Select Case loAndProcEd.eventoED.codEvento

                                        ' For these events, field 51 fills Observacao. Any other
                                        ' field with text fills Motivo and makes it visible, and
                                        ' the last such field wins. Example: fields [51 "obs", 10
                                        ' "m1", 20 "m2"] show observation "obs" and reason "m2".
                                        Case 636, 639, 646

                                            'Declara evento
                                            Dim loAndProc As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            'Declara e inicializa o uscontrol
                                            Dim ucLibCumpriPena As New ucDetalhesLibCumpriPena
                                            ucLibCumpriPena.MotivoVisivel = False

                                            'Verifica
                                            If Not loAndProc.detalhesResultadoED Is Nothing Then

                                                If Not loAndProc.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                    'carrega detalhes
                                                    For n As Integer = 0 To loAndProc.detalhesResultadoED.valorCampoLista.Length - 1
                                                        ' Field 51 goes to the observation. Every other
                                                        ' field code, whatever its number, is treated as a
                                                        ' reason candidate.
                                                        If loAndProcEd.detalhesResultadoED.valorCampoLista(n).nroIntCampoAndamento = 51 Then
                                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n) Is Nothing Then
                                                                'Carrega observacao
                                                                If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then
                                                                    ucLibCumpriPena.Observacao = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                End If
                                                            End If
                                                        Else
                                                            'Carrega motivo
                                                            If Not loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then
                                                                ucLibCumpriPena.Motivo = loAndProc.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                                ucLibCumpriPena.MotivoVisivel = True
                                                            End If
                                                        End If
                                                    Next
                                                End If

                                            End If

                                            'Adiciona o user Control
                                            pnlBase.Controls.Add(ucLibCumpriPena)

                                        ' Every other stage 6 code gets the generic ucEtapas. It
                                        ' receives the event type, the details, the process code
                                        ' and the event date as dd/MM/yyyy text.
                                        Case Else
                                            If Not loAndProcEd Is Nothing Then
                                                Dim lEtapas As New ucEtapas(loAndProcEd.eventoED, loAndProcEd.detalhesResultadoED, moPpED.codProcessoPenalidade, loAndProcEd.dthEvento.ToString("dd/MM/yyyy"))
                                                lEtapas.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lEtapas)
                                            End If

                                    End Select

                                End If


                                ' Stage 7 dispatches on the event code. Codes that aren't listed
                                ' leave the panel empty.
                                If loAndProcEd.eventoED.codEtapa = 7 Then

                                    Select Case loAndProcEd.codEvento

                                        Case 701, 707, 708
                                            ' Closing events show the
                                            ' encerramentoProcessoPenalidadeED record from the
                                            ' details.
                                            Dim lucEncPP As New ucEncerramentoProcesso(loAndProcEd.detalhesResultadoED.encerramentoProcessoPenalidadeED)
                                            lucEncPP.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucEncPP)

                                        Case 702
                                            'Verifica se possui Tag (evento)
                                            If Not e.Node.Tag Is Nothing Then
                                                ' Event 702 uses the generic ucEtapas with the event
                                                ' date formatted as dd/MM/yyyy.
                                                Dim lEtapas As New ucEtapas(loAndProcEd.eventoED, loAndProcEd.detalhesResultadoED, moPpED.codProcessoPenalidade, loAndProcEd.dthEvento.ToString("dd/MM/yyyy"))
                                                lEtapas.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lEtapas)
                                            End If

                                        Case 705 ' Arquivamento
                                            ' Archiving gets the whole detailed event, as does
                                            ' event 905 in stage 9.
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            Dim lUcADM As New ucArquivamento(loEty)
                                            lUcADM.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lUcADM)

                                        Case 706, 712, 713
                                            ' CNH return events show recolhimentoCNHGpnED. For 706
                                            ' only, the last field with non-null text also becomes
                                            ' the observation.
                                            Dim lucReco As New ucDetalhesDevolucaoCNH
                                            lucReco.Refresh(loAndProcEd.detalhesResultadoED.recolhimentoCNHGpnED)
                                            lucReco.Dock = DockStyle.Fill
                                            If loAndProcEd.codEvento = 706 Then
                                                If Not loAndProcEd.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                    'carrega detalhes
                                                    If loAndProcEd.detalhesResultadoED.valorCampoLista.Length > 0 Then
                                                        For n As Integer = 0 To loAndProcEd.detalhesResultadoED.valorCampoLista.Length - 1
                                                            If Not loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt Is Nothing Then
                                                                lucReco.Observacao = loAndProcEd.detalhesResultadoED.valorCampoLista(n).valorTxt
                                                            End If
                                                        Next
                                                    End If
                                                End If
                                            End If

                                            pnlBase.Controls.Add(lucReco)

                                        Case 704
                                            ' Event 704 shows its stored document in the PDF
                                            ' viewer.
                                            Dim lucExped As New ucVisualizarPDF(loAndProcEd.nroIntDocArmazenado)
                                            lucExped.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucExped)

                                    End Select

                                End If

                                ' Stage 8 holds the suspensive-effect events. The mode letter
                                ' passed to ucEfeitoSuspensivoConsulta is "I" for inclusion and
                                ' "L" for lifting.
                                If loAndProcEd.eventoED.codEtapa = 8 Then

                                    Select Case loAndProcEd.codEvento

                                        Case 801, 805 'Efeito Suspensivo Inclusao
                                            ' Events 801 and 805 open the suspensive-effect record
                                            ' in mode "I".
                                            Dim lucEfSuspCons As New ucEfeitoSuspensivoConsulta(loAndProcEd.efeitoSuspensivoED, "I")
                                            lucEfSuspCons.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucEfSuspCons)

                                        Case 803
                                            'Verifica se possui Tag (evento)
                                            If Not e.Node.Tag Is Nothing Then
                                                ' Event 803 uses the generic ucEtapas.
                                                Dim lEtapas As New ucEtapas(loAndProcEd.eventoED, loAndProcEd.detalhesResultadoED, moPpED.codProcessoPenalidade, loAndProcEd.dthEvento.ToString("dd/MM/yyyy"))
                                                lEtapas.Dock = DockStyle.Fill
                                                pnlBase.Controls.Add(lEtapas)
                                            End If
                                        Case 804  'Efeito Suspensivo Levantado
                                            ' Event 804 opens the same record in mode "L".
                                            Dim lucEfSuspCons As New ucEfeitoSuspensivoConsulta(loAndProcEd.efeitoSuspensivoED, "L")
                                            lucEfSuspCons.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lucEfSuspCons)

                                    End Select

                                End If

                                ' Stage 9 events get a panel, but their header labels stay empty
                                ' because the label block above only accepts stage codes 1 to 8.
                                If loAndProcEd.eventoED.codEtapa = 9 Then

                                    Select Case loAndProcEd.codEvento

                                        Case 901

                                            'INCLUSAO HISTORIO DE RECLAMACOES PARA O ARQUIVAMENTO
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            'Detalhes motivo
                                            Dim loPTb As New JalsaRia.prTextBox
                                            ' Event 901 uses the last-non-null-text rule for its
                                            ' "Motivo :" box.
                                            loPTb.ReadOnly = True
                                            loPTb.NoBorderReadOnly = True
                                            loPTb.Enabled = False
                                            loPTb.LabelText = "Motivo :"
                                            loPTb.LeftControl = 80
                                            pnlBase.Controls.Add(loPTb)

                                            'Verifica se existe motivo no evento
                                            If Not loEty.detalhesResultadoED Is Nothing Then
                                                If Not loEty.detalhesResultadoED.valorCampoLista Is Nothing Then
                                                    For b As Integer = 0 To loEty.detalhesResultadoED.valorCampoLista.Length - 1
                                                        If Not loEty.detalhesResultadoED.valorCampoLista(b).valorTxt Is Nothing Then
                                                            loPTb.Text = loEty.detalhesResultadoED.valorCampoLista(b).valorTxt
                                                        End If
                                                    Next
                                                End If
                                            End If

                                            loPTb.Dock = DockStyle.Top

                                        Case 905 'Arquivamento
                                            ' Archiving, the same control as event 705.
                                            Dim loEty As GpnDetalhesProcessoPenalidadeWS.andamentoProcessoED = loAndProcEd

                                            Dim lUcADM As New ucArquivamento(loEty)
                                            lUcADM.Dock = DockStyle.Fill
                                            pnlBase.Controls.Add(lUcADM)

                                    End Select

                                End If

                            End If

                        End If

                    End If

                End If


                'Op 182 - Adicionar Listagem para Efeito Suspensivo conforme requisito GP-166

                If e.Node.Text = "Efeito Suspensivo" Then
                    ' Matches the root-level stage node by its exact text. Event nodes never match
                    ' because their text starts with a date. That root node has no parent, so this
                    ' list is the only control the panel receives for it.
                    Dim ucListaEfeitoSusp As New ucListaEfeitoSuspensivo(moPpED)
                    ucListaEfeitoSusp.Visible = True
                    ucListaEfeitoSusp.Dock = DockStyle.Fill
                    pnlBase.Controls.Add(ucListaEfeitoSusp)
                End If

                'Carrega titulo
                GroupBox2.Text = "Detalhes: "

                ' Builds "Detalhes: " + parent text + " - " + node text. Example: an event node
                ' under stage "X" gives "Detalhes: X - " followed by the event's date and
                ' description. Root nodes give just "Detalhes: " and their own text.
                If e.Node.Parent Is Nothing = False Then
                    GroupBox2.Text = GroupBox2.Text & e.Node.Parent.Text & " - "
                End If

                GroupBox2.Text = GroupBox2.Text & e.Node.Text

            End If

        Catch ex As Exception
            ' Restores the cursor in case the failure happened during the details fetch, then
            ' shows the error without closing the form.
            Me.Cursor = Cursors.Default
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub btnDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocumentos.Click
        Try
            ' Hands the stored process record to frmListaDocumentos.CarregaForm. The constructor
            ' shows this button only when Modulo.goGeral.PossuiPerm allows "GPN", "DOC-PROCESSO",
            ' "L".
            Dim lfrmSubDOC As New frmListaDocumentos
            lfrmSubDOC.CarregaForm(moPpED)

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Metodos Privados"

    ''' <summary>
    ''' Fetches the process record with consultaSimples and shows it in ucIdentificacao. It also
    ''' fills the four inclusion and update labels from the returned controlePropriedades. It reads
    ''' moPpED and moEhAutomatico, so both must be set before it runs. It relies on the caller to
    ''' have cleared the panel when that is needed.
    ''' </summary>
    Private Sub CarregaIdentificacao()
        Try
            Dim loService As New GpnProcessoPenalidadeWS.GpnProcessoPenalidadeRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnProcessoPenalidade"))
            CGpnGen.gSubSetaDadosSessao(loService)

            Dim loEdSend As New GpnProcessoPenalidadeWS.processoPenalidadeED
            Dim loEdRet As GpnProcessoPenalidadeWS.processoPenalidadeED

            loEdSend.codProcessoPenalidade = moPpED.codProcessoPenalidade
            loEdSend.codProcessoPenalidadeSpecified = True


            'Chama o servico de consulta
            Try
                ' The Finally closes the client even when the query throws. The exception then
                ' reaches the outer Catch.
                loEdRet = loService.consultaSimples(loEdSend)
            Finally
                CGpnGen.FechaCliente(loService)
            End Try

            ' The flag passed to ucIdentificacao is True only for stored process types 9 or 10.
            ' The control also receives the automatic indicator collected while the tree was built
            ' and the process's situacaoProcesso.
            Dim lucIdent As New ucIdentificacao(loEdRet, moPpED.codProcessoPenalidade, CBool(IIf(moPpED.codTipoProcessoPenalidade = 9 OrElse moPpED.codTipoProcessoPenalidade = 10, True, False)), moEhAutomatico, moPpED.situacaoProcesso)
            lucIdent.Dock = DockStyle.Fill
            pnlBase.Controls.Add(lucIdent)

            ' The labels show ctrOrgInc/ctrUsuInc and ctrOrgAtu/ctrUsuAtu, each pair joined by
            ' "/", plus both timestamps converted with CStr.
            lblOperInc.Text = loEdRet.controlePropriedades.ctrOrgInc & "/" & CStr(loEdRet.controlePropriedades.ctrUsuInc)
            lblOperAlt.Text = loEdRet.controlePropriedades.ctrOrgAtu & "/" & CStr(loEdRet.controlePropriedades.ctrUsuAtu)
            lblDataInc.Text = CStr(loEdRet.controlePropriedades.ctrDthInc)
            lblDataAlt.Text = CStr(loEdRet.controlePropriedades.ctrDthAtu)


        Catch ex As Exception
            ' Rethrows with the same message and the original as InnerException. The constructor
            ' rethrows it again, while AfterSelect passes it to CFunGen.TrataErro.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    Private Sub btnFechdar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        ' Closing ends the form. Child controls in pnlBase are released with it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints the form through CImpressao, passing PrFrame2 and PrFrame1 and including the panel's
    ''' first child control when the panel has one.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Try

            'Create an instance of the CImpressao Class
            Dim lobjPRTP As New CImpressao(False)

            If Not pnlBase.Controls Is Nothing Then

                If pnlBase.Controls.Count > 0 Then
                    ' Uses the panel's first child. After a selection that is the first control
                    ' added, which for the judgment and stage 3 paths can be an observation box
                    ' rather than the main detail control.
                    lobjPRTP.ImprimirFrames(Me, True, pnlBase.Controls(0), PrFrame2, PrFrame1)
                Else
                    ' With an empty panel, for example on a stage node, only the two frames are
                    ' printed.
                    lobjPRTP.ImprimirFrames(Me, True, PrFrame2, PrFrame1)
                End If

            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Adds dotted connector lines to nodes whose image index is beyond the image list. Normal
    ''' drawing stays on through DrawDefault. WinForms raises this event only when the tree's
    ''' DrawMode is an owner-draw mode.
    ''' </summary>
    Private Sub treeMenu_DrawNode(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawTreeNodeEventArgs) Handles treeMenu.DrawNode
        Try

            Dim tv As TreeView = CType(sender, TreeView)
            Dim imgWidth As Integer
            Dim imgHeight As Integer
            Dim nodeCenterX As Integer
            Dim nodeCenterY As Integer

            ' Allow the TreeView to paint the initial state of the node first 
            ' before drawing the custom visual cues:
            e.DrawDefault = True

            ' Lines are drawn only when the tree shows lines, an image list exists, and the node's
            ' ImageIndex is at or past the number of images, so nodes with a valid image are left
            ' alone.
            If tv.ShowLines AndAlso ImageList1 IsNot Nothing AndAlso e.Node.ImageIndex >= ImageList1.Images.Count Then

                ' Draw the custom lines that represent the hierarchy of childnodes
                ' at the far left hand side of the current node:
                imgWidth = ImageList1.ImageSize.Width
                imgHeight = ImageList1.ImageSize.Height
                ' The division gives a Double that is rounded into the Integer. Example:
                ' Bounds.Left 40 and image width 16 give 40 - 3 - 8 = 29, and the horizontal line
                ' runs from x 21 to x 37.
                nodeCenterX = e.Node.Bounds.Left - 3 - imgWidth / 2
                ' Vertical middle of the node. Example: Top 20 and Bottom 36 give 28.
                nodeCenterY = (e.Node.Bounds.Top + e.Node.Bounds.Bottom) / 2
                ' The Using block disposes the pen after drawing, so one is created and released
                ' per painted node.
                Using lineStyle As New Pen(Color.Gray, 1)
                    lineStyle.DashStyle = Drawing2D.DashStyle.Dot

                    ' Draw the control connector to the node for childnodes of the root):
                    e.Graphics.DrawLine(lineStyle, Convert.ToInt32(nodeCenterX - imgWidth / 2), nodeCenterY, Convert.ToInt32(nodeCenterX + imgWidth / 2), nodeCenterY)

                    ' Draw a vertical line connecting previous node to sibling node if any:
                    If (Not tv.CheckBoxes) AndAlso e.Node.IsExpanded Then

                        ' For expanded nodes, when the tree has no checkboxes, a short vertical
                        ' line drops from the centre by half the image width. Example: centre 28
                        ' and width 16 give a line down to y 36.
                        e.Graphics.DrawLine(lineStyle, nodeCenterX, nodeCenterY, nodeCenterX, Convert.ToInt32((nodeCenterY + imgWidth / 2)))

                    End If
                End Using
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
#End Region


End Class
