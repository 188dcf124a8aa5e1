' Shows a list of etapa records read from the GpnEtapa web service in pages of 50, sorted by
' codEtapa. The constructor sets menu permissions and loads the first page. Menu clicks then
' reload the list, append the next page, open frmEtapa to insert or edit, or deactivate the
' selected record through the service. After each change, HabilitarBotoes recomputes which menu
' items are enabled. miContinuacao carries the paging offset between btnLocalizar calls.
Imports ZALVORO.CGpnGen
Imports JalsaRia.CFunGen
Public Class frmListaEtapa

    ''' <summary>
    ''' Page size. Each request asks for this many records, and a page that comes back full enables
    ''' the footer button.
    ''' </summary>
    Private Const miQtdReg = 50
    ''' <summary>
    ''' Offset of the next record to request. It is reset to 0 on a fresh search and advanced by
    ''' miQtdReg after each non-null page, so after two pages it is 100.
    ''' </summary>
    Private miContinuacao As Integer = 0

    '=========================================================
    '                 CONSTRUTOR
    '=========================================================
    Public Sub New()
        ' Esta chamada é necessária para o Windows Form Designer.
        InitializeComponent()
        Try
            'configura as permissões nos itens de menu desta lista (menus com modo = A)
            '==================================
            '       menus criados na lista
            '==================================
            With prLista
                .ItemMenu("btnNovo").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "ETAPA", "I")
                .ItemMenu("btnEditar").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "ETAPA", "A")
                .ItemMenu("btnDesativar").TemPermissao = goGeral.MTM.TeltalixLogado And goGeral.PossuiPerm("GPN", "ETAPA", "DES")
            End With
            ' The first page loads while the form is being constructed, and any failure is
            ' rethrown wrapped to the code creating the form.
            btnLocalizar()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    '=========================================================
    '                       EVENTOS 
    '=========================================================
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Dim vEtapa As New ZALVORO.GpnEtapaWS.etapaED
            Dim xFrm As New frmEtapa
            Select Case texto
                Case "btnAtualizar"
                    btnLocalizar()
                Case "btnRodape"
                    btnLocalizar(True)
                Case "btnNovo" 'implementar o menu Novo - sender = e:poderá inserir a linha ou não...
                    ' Mode "I" lets frmEtapa fill vEtapa, and the record is added to the list only
                    ' when CarregaForm returns True.
                    If xFrm.CarregaForm(vEtapa, "I") = True Then
                        prLista.AddElemento(vEtapa, True)
                        HabilitarBotoes()
                    End If

                Case "btnEditar" 'implementar o menu Editar - sender = e:poderá atualizar a linha na lista ou não...
                    ' The record being edited is the object held in the selected row's Tag.
                    vEtapa = prLista.LinhaSelecionada(0).Tag
                    If xFrm.CarregaForm(vEtapa, "A") = True Then
                        prLista.AtualizaElemento(vEtapa, prLista.LinhaSelecionada, True)
                        HabilitarBotoes()
                    End If

                Case "btnDesativar" ' menu personalizado. Ao excluir a Etapa, o status é alterado para Inativo
                    ' DefaultButton2 makes No the default answer.
                    If MsgBox("A etapa será desativada. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        Dim MTM = New ZALVORO.GpnEtapaWS.GpnEtapaRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEtapa"))
                        gSubSetaDadosSessao(MTM)
                        vEtapa = prLista.LinhaSelecionada(0).Tag
                        ' The earlier indAtivo is kept so that, if desativa throws, the record
                        ' gets its old value back before the error reaches the outer TrataErro.
                        Dim sAtivoAnt = vEtapa.indAtivo
                        vEtapa.indAtivo = "N"
                        Try
                            MTM.desativa(vEtapa)
                        Catch
                            vEtapa.indAtivo = sAtivoAnt
                            Throw
                        Finally
                            ' The service client is closed whether desativa succeeds or fails.
                            FechaCliente(MTM)
                        End Try
                        ' The row is refreshed only after the service call has returned without
                        ' error.
                        prLista.AtualizaElemento(vEtapa, prLista.LinhaSelecionada, True)
                        HabilitarBotoes()
                    End If
            End Select
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLocalizar(Optional ByVal bMais As Boolean = False)
        Try
            ' With the default False (Atualizar), the list is cleared and paging restarts at 0;
            ' True (footer button) appends the next page.
            If bMais = False Then
                prLista.LimpaLista()
                miContinuacao = 0
            End If
            Dim MTM = New ZALVORO.GpnEtapaWS.GpnEtapaRNImplClient(ZALVORO.CGpnGen.GetBind(), ZALVORO.CGpnGen.GetEndpointAddress("GpnEtapa"))
            gSubSetaDadosSessao(MTM)
            Dim lst As ZALVORO.GpnEtapaWS.propriedadesLista = New ZALVORO.GpnEtapaWS.propriedadesLista
            lst.primeiro = miContinuacao
            lst.quantidade = miQtdReg
            ReDim lst.ordenacao(0)

            lst.ordenacao(0) = New ZALVORO.GpnEtapaWS.ordem
            lst.ordenacao(0).propriedade = "codEtapa"
            lst.ordenacao(0).crescente = True

            Dim temp As New ZALVORO.GpnEtapaWS.etapaED
            Dim vListaEtapas As ZALVORO.GpnEtapaWS.etapaED()
            Try
                ' An empty etapaED is passed as the filter, and the result may be Nothing.
                vListaEtapas = MTM.lista(temp, lst)
            Finally
                FechaCliente(MTM)
            End Try
            If vListaEtapas Is Nothing = False Then
                prLista.AddElemento(vListaEtapas, True)
                prLista.AjustaColunas()
                ' With 50 rows returned, the offset grows by 50 and the footer stays enabled; with
                ' 37 rows, the offset still grows by 50 but the footer is disabled.
                miContinuacao = miContinuacao + miQtdReg
                prLista.BotaoRodapeEnable = (miQtdReg = vListaEtapas.Length)
                HabilitarBotoes()
            Else
                ' No result disables the footer and leaves the offset unchanged.
                prLista.BotaoRodapeEnable = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            Dim bHaLinhas As Boolean = prLista.DgvListaNroRegistros > 0
            prLista.ItemMenu("btnNovo").Enabled = True
            ' Detail, edit and deactivate are recomputed only while a row is selected; otherwise
            ' they keep their last state. Edit and deactivate also require the IndAtivo column to
            ' read "Ativa".
            If prLista.LinhaSelecionada > -1 Then
                prLista.ItemMenu("btnDetalhes").Enabled = bHaLinhas
                prLista.ItemMenu("btnEditar").Enabled = bHaLinhas And prLista.Item("IndAtivo", prLista.LinhaSelecionada) = "Ativa"
                prLista.ItemMenu("btnDesativar").Enabled = bHaLinhas And prLista.Item("IndAtivo", prLista.LinhaSelecionada) = "Ativa"
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        'Esta rotina pode ser retirada caso não seja tratada novas permissões além das definidas no IV ou I (conf. ProTool). 
        Try
            HabilitarBotoes()
        Catch ex As Exception
            ' As an event handler, this reports errors through TrataErro instead of rethrowing
            ' them.
            TrataErro(ex)
        End Try
    End Sub

    Private Sub prLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prLista.SelectionChanged
        ''fazer Nothing caso não deseje implementar algum tratamento diferente do já implementado
        ''através das constantes existentes no Enumerador gEnumAcoesLista...
    End Sub

End Class
