' Lists process penalty types, loaded a page at a time from the GpnTipoProcessoPenalidade web
' service into the prLista control, and sends each menu click to create, edit, view, deactivate,
' or open the association and configuration forms. The constructor sets each menu item's
' permission and then loads the first page. btnLocalizar uses miContinuacao as the offset and
' miQtdReg as the page size. HabilitarBotoes enables or disables items from the selected row's
' "Situacao" column after every change to the list. Every service call opens its own client and
' closes it in a Finally block.
Option Explicit On
Option Strict Off

''' <summary>
''' Formulário responsável pela listagem dos Tipos de Penalidade.
''' É um formulário padrão de lista, não recebendo nenhum parâmetro de chamada.
''' </summary>
Public Class frmListaTipoPenalidade

#Region " Declarações "
    ''' <summary>
    ''' Page size: btnLocalizar asks for this many rows per call and enables the footer button only
    ''' when exactly this many come back.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next record to request. It is reset to 0 on a full reload and grows by
    ''' miQtdReg after each non-empty page, so after two pages it is 100.
    ''' </summary>
    Private miContinuacao As Integer = 0
#End Region

#Region " Eventos "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' btnNovo, btnEditar, btnConfigurar and btnDesativar also need goGeral.MTM.TeltalixLogado
        ' to be True; And evaluates both operands. The other items depend on the permission check
        ' alone.
        Try
            'Habilita os itens de menu conforme a permissão
            Me.prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "I", Nothing) And goGeral.MTM.TeltalixLogado
            Me.prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "C", Nothing)
            Me.prLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "A", Nothing) And goGeral.MTM.TeltalixLogado
            Me.prLista.ItemMenu("btnAssociarInfracao").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "AIN", Nothing)
            Me.prLista.ItemMenu("btnAssociarAlegacao").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "AAL", Nothing)
            Me.prLista.ItemMenu("btnConfigurar").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "LEE", Nothing) And goGeral.MTM.TeltalixLogado
            Me.prLista.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "TIPO-PROCESSO", "DES", Nothing) And goGeral.MTM.TeltalixLogado

            ' Clears the list and loads the first page so the form opens already filled; any
            ' failure is wrapped and rethrown to whoever creates the form.
            btnLocalizar(False)
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    ''' <summary>
    ''' texto is the name of the clicked menu item, matched against the literal names below.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Dim loTipoPen As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
        Dim loForm As frmTipoPenalidade
        Dim loAssociarTpPenInfracao As frmAssociarTpPenInfracao
        Dim loAssociarTpPenAlegacao As frmAssociarTpPenAlegacao
        Dim loFluxoTipoProcPen As frmListaFluxoTpProcPenalidade

        Try
            ' A fresh empty record and edit form are built on every click, even for cases that
            ' never use them. In the "btnNovo" case this empty record is passed in "I" mode and
            ' appended only if CarregaForm returns True.
            loTipoPen = New ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            loForm = New frmTipoPenalidade

            Select Case texto
                Case "btnAtualizar"
                    btnLocalizar(False)

                Case "btnRodape"
                    btnLocalizar(True)

                Case "btnNovo"
                    If loForm.CarregaForm(loTipoPen, "I") Then
                        Me.prLista.AddElemento(loTipoPen, True)
                        prLista.AjustaColunas()
                        HabilitarBotoes()
                    End If

                Case "btnEditar"
                    ' The selected row's record is edited in "A" mode and its row is replaced in
                    ' place only when CarregaForm returns True.
                    loTipoPen = Me.prLista.ItemED(prLista.LinhaSelecionada)
                    If loForm.CarregaForm(loTipoPen, "A") Then
                        prLista.AtualizaElemento(loTipoPen, prLista.LinhaSelecionada, True)
                        prLista.AjustaColunas()
                        HabilitarBotoes()
                    End If

                Case "btnDetalhes"
                    loTipoPen = Me.prLista.ItemED(prLista.LinhaSelecionada)
                    ' The result of detail mode "D" is ignored and the list stays unchanged.
                    loForm.CarregaForm(loTipoPen, "D")

                Case "btnDesativar"
                    ' DefaultButton2 makes "No" the default answer, so pressing Enter does not
                    ' deactivate.
                    If MsgBox("O Tipo Processo Penalidade será desativado. Confirma?" _
                        , MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                        'Identifica a Instância do WebService
                        Dim loService As New ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
                        Try
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(loService)

                        ' The request reuses the empty record created above and carries only the
                        ' selected row's key, with controlePropriedades cleared,
                        ' codTpProcPenlSpecified set so the key is marked as present, and indAtivo
                        ' set to "N".
                        loTipoPen.codTpProcPenl = CType(Me.prLista.ItemED(prLista.LinhaSelecionada), ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED).codTpProcPenl
                        loTipoPen.controlePropriedades = Nothing
                        loTipoPen.codTpProcPenlSpecified = True
                        loTipoPen.indAtivo = "N"

                        ' The record returned by the service replaces the row. HabilitarBotoes
                        ' then reads its Situacao again, so the actions limited to "Ativo" rows
                        ' switch off when that value changes.
                        loTipoPen = loService.desativa(loTipoPen)
                        Me.prLista.AtualizaElemento(loTipoPen, prLista.LinhaSelecionada, True)
                        prLista.AjustaColunas()
                        HabilitarBotoes()
                        Finally
                        ' The client is closed even when desativa throws; the exception still
                        ' reaches the outer Catch.
                        ZALVORO.CGpnGen.FechaCliente(loService)
                        End Try
                    End If

                ' The association and configuration forms get the selected row's record directly;
                ' this list is not reloaded afterwards.
                Case "btnAssociarInfracao"
                    loAssociarTpPenInfracao = New frmAssociarTpPenInfracao
                    loAssociarTpPenInfracao.CarregaForm(Me.prLista.ItemED(prLista.LinhaSelecionada))

                Case "btnAssociarAlegacao"
                    loAssociarTpPenAlegacao = New frmAssociarTpPenAlegacao
                    loAssociarTpPenAlegacao.CarregaForm(Me.prLista.ItemED(prLista.LinhaSelecionada))

                Case "btnConfigurar"
                    loFluxoTipoProcPen = New frmListaFluxoTpProcPenalidade()
                    loFluxoTipoProcPen.CarregaForm(Me.prLista.ItemED(prLista.LinhaSelecionada))
            End Select
        Catch excpt As Exception
            ' Errors from any menu action go to TrataErro instead of being passed to the event's
            ' caller.
            JalsaRia.CFunGen.TrataErro(excpt)
        End Try
    End Sub

#End Region

#Region " Métodos e Funções "

    ''' <summary>
    ''' bMais False clears the list and starts again from offset 0; True appends the next page after
    ''' the rows already shown, as the footer button does.
    ''' </summary>
    Private Sub btnLocalizar(ByVal bMais As Boolean)
        Try
            If bMais = False Then
                Me.prLista.LimpaLista()
                miContinuacao = 0
            End If

            'Identifica a Instância do WebService
            Dim loService As New ZALVORO.GpnTipoProcessoPenalidadeWS.GpnTipoProcessoPenalidadeRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoProcessoPenalidade"))
            Try
            ZALVORO.CGpnGen.gSubSetaDadosSessao(loService)

            'Inicializa as propriedade de controle e a ordenação
            Dim propriedadesControle As New ZALVORO.GpnTipoProcessoPenalidadeWS.propriedadesLista
            propriedadesControle.primeiro = miContinuacao
            propriedadesControle.quantidade = miQtdReg

            ' A single ascending sort on codTpProcPenl gives the server a fixed order, so
            ' consecutive offset-based pages line up.
            ReDim propriedadesControle.ordenacao(0)
            propriedadesControle.ordenacao(0) = New ZALVORO.GpnTipoProcessoPenalidadeWS.ordem
            propriedadesControle.ordenacao(0).propriedade = "codTpProcPenl"
            propriedadesControle.ordenacao(0).crescente = True

            'Chama o método da lista
            Dim loTipoPen As New ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED
            Dim loTiposPenais As ZALVORO.GpnTipoProcessoPenalidadeWS.tipoProcessoPenalidadeED()
            loTiposPenais = loService.lista(loTipoPen, propriedadesControle)

            If Not loTiposPenais Is Nothing Then
                Me.prLista.AddElemento(loTiposPenais, True)
                prLista.AjustaColunas()
                ' The offset grows by the page size rather than by the number of rows returned.
                miContinuacao += miQtdReg

                ' A full page means more rows may follow: 50 rows returned enables the footer
                ' button, 37 disables it.
                Me.prLista.BotaoRodapeEnable = (miQtdReg = loTiposPenais.Length)
            Else
                ' A Nothing result disables paging and leaves the offset unchanged.
                Me.prLista.BotaoRodapeEnable = False
            End If

            HabilitarBotoes()
            Finally
            ZALVORO.CGpnGen.FechaCliente(loService)
            End Try

        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    ''' <summary>
    ''' btnNovo is always enabled. Every other item needs a selected row (LinhaSelecionada &gt; -1),
    ''' and all except btnDetalhes also need Situacao to read exactly "Ativo", so an inactive row
    ''' can only be viewed.
    ''' </summary>
    Private Sub HabilitarBotoes()
        Try
            ' **** Habilitar o botão Novo
            Me.prLista.ItemMenu("btnNovo").Enabled = True

            If Me.prLista.LinhaSelecionada > -1 Then
                Me.prLista.ItemMenu("btnDetalhes").Enabled = True
                Me.prLista.ItemMenu("btnEditar").Enabled = (Me.prLista.Item("Situacao", Me.prLista.LinhaSelecionada) = "Ativo")
                Me.prLista.ItemMenu("btnAssociarInfracao").Enabled = (Me.prLista.Item("Situacao", Me.prLista.LinhaSelecionada) = "Ativo")
                Me.prLista.ItemMenu("btnAssociarAlegacao").Enabled = (Me.prLista.Item("Situacao", Me.prLista.LinhaSelecionada) = "Ativo")
                Me.prLista.ItemMenu("btnConfigurar").Enabled = (Me.prLista.Item("Situacao", Me.prLista.LinhaSelecionada) = "Ativo")
                Me.prLista.ItemMenu("btnDesativar").Enabled = (Me.prLista.Item("Situacao", Me.prLista.LinhaSelecionada) = "Ativo")

            Else
                Me.prLista.ItemMenu("btnDetalhes").Enabled = False
                Me.prLista.ItemMenu("btnEditar").Enabled = False
                Me.prLista.ItemMenu("btnAssociarInfracao").Enabled = False
                Me.prLista.ItemMenu("btnAssociarAlegacao").Enabled = False
                Me.prLista.ItemMenu("btnConfigurar").Enabled = False
                Me.prLista.ItemMenu("btnDesativar").Enabled = False
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the list control raises HabilitaItensMenuLista. Errors are reported through
    ''' TrataErro here because HabilitarBotoes rethrows them.
    ''' </summary>
    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            HabilitarBotoes()
        Catch excpt As Exception
            JalsaRia.CFunGen.TrataErro(excpt)
        End Try
    End Sub

#End Region

End Class
