' Lists the parameter values attached to one penalty-process-type event, fetched page by page from
' the GpnParametro web service, and drives the new, details, edit and deactivate actions for them.
' CarregaForm stores the event object in moTPPEventoED, which Localizar and the menu handler both
' read, so it must be called before the list is filled. Localizar requests pages of rows starting
' at miContinuacao, MontaLinha writes each row and attaches its object, and HabilitarBotoes
' recomputes menu state from the selected row's displayed text. New rows, edits and deactivations
' refresh the list through these same methods.
Imports PRILAREN.CFuncoesAPI
Imports PRILAREN.Modulo
Imports ZALVORO
Imports JalsaRia
Imports System.ServiceModel.Channels

Public Class frmListaParametro

#Region "Variáveis_Constantes"
    ''' <summary>
    ''' Page size for every service call; a page of exactly this size is also what keeps the footer
    ''' button for more rows enabled.
    ''' </summary>
    Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request; reset to 0 on a fresh search and advanced by miQtdReg
    ''' after each page that returns data.
    ''' </summary>
    Dim miContinuacao As Integer = 0
    Dim moTPPEventoED As GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED
#End Region

#Region "Subs-Functions"

    ''' <summary>
    ''' The header labels read tipoProcessoPenalidadeED, eventoED and eventoED.etapaED, so all must
    ''' be non-null or this throws. Row buttons start disabled because no row is selected yet, and
    ''' the first page is loaded before the form is shown.
    ''' </summary>
    Public Sub CarregaForm(ByVal oTPPEventoED As GpnTipoProcessoPenalidadeEventoWS.tipoProcessoPenalidadeEventoED)
        Try
            moTPPEventoED = oTPPEventoED

            prTpProcPenalidade.Text = moTPPEventoED.tipoProcessoPenalidadeED.codTpProcPenl & " - " & moTPPEventoED.tipoProcessoPenalidadeED.descricao
            prEtapa.Text = moTPPEventoED.eventoED.codEtapa & " - " & moTPPEventoED.eventoED.etapaED.descricao
            prEvento.Text = moTPPEventoED.codEvento & " - " & moTPPEventoED.eventoED.descricao

            prLista.ItemMenu("btnDetalhes").Enabled = False
            prLista.ItemMenu("btnEditar").Enabled = False
            prLista.ItemMenu("btnDesativar").Enabled = False

            Localizar(False)
            goGeral.ShowForm(Me, False)
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' bMais False starts over by clearing rows, rewriting the criteria banner and resetting the
    ''' offset; True appends the next page. For example, after two full pages miContinuacao is 100,
    ''' so the request starts at 100 and the new rows get indexes 100 onward.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            If bMais = False Then
                prLista.LimpaLista()
                prLista.BarraCriteriosInfoMsg = prTpProcPenalidade.LabelText & " " & prTpProcPenalidade.Text & vbCrLf & _
                    prEtapa.LabelText & " " & prEtapa.Text & vbCrLf & _
                    prEvento.LabelText & " " & prEvento.Text
                miContinuacao = 0
            End If

            ' A new client is built for each call and is closed in the Finally below even when the
            ' call fails.
            Dim oApp As New GpnParametroWS.GpnParametroRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnParametro"))
            CGpnGen.gSubSetaDadosSessao(oApp)

            Dim plstedControleListagem As New GpnParametroWS.propriedadesLista
            plstedControleListagem.primeiro = miContinuacao
            plstedControleListagem.quantidade = miQtdReg
            ' A single ascending sort key gives offset paging one fixed order to follow across
            ' calls.
            ReDim plstedControleListagem.ordenacao(0)
            plstedControleListagem.ordenacao(0) = New GpnParametroWS.ordem
            plstedControleListagem.ordenacao(0).propriedade = "parametroED.descricao"
            plstedControleListagem.ordenacao(0).crescente = True

            Dim oValorParED As New GpnParametroWS.valorParametroED
            oValorParED.nroIntTpProcEve = moTPPEventoED.nroIntTpProcEve
            ' The Specified flag must be set for the serializer to send nroIntTpProcEve; without
            ' it the filter would not be sent.
            oValorParED.nroIntTpProcEveSpecified = True

            Dim oRetLista() As GpnParametroWS.valorParametroED
            Try
                oRetLista = oApp.listaValorParametro(oValorParED, plstedControleListagem)
            Finally
                CGpnGen.FechaCliente(oApp)
            End Try

            ' A Nothing result disables the footer button and leaves miContinuacao and the menu
            ' state unchanged.
            If Not oRetLista Is Nothing Then
                For i = 0 To oRetLista.Length - 1
                    MontaLinha(oRetLista(i), miContinuacao + i)
                Next
                prLista.AjustaColunas()
                miContinuacao = miContinuacao + miQtdReg
                ' Only a full page suggests more rows: 50 returned keeps the button on, while 37
                ' turns it off.
                prLista.BotaoRodapeEnable = (miQtdReg = oRetLista.Length)
                HabilitarBotoes()
            Else
                prLista.BotaoRodapeEnable = False
            End If
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one grid row at iIndex, one cell per column name, then stores the object itself in
    ''' ItemED so the menu actions can pass it to frmParametro.
    ''' </summary>
    Private Sub MontaLinha(ByVal ValorParED As GpnParametroWS.valorParametroED, ByVal iIndex As Integer)
        Try
            With ValorParED
                prLista.AdicionaRegistro("Parametro", iIndex, .parametroED.descricao)

                ' tpFormato picks the field shown: 1 the date, 2 the number, 3 the text; any other
                ' code leaves the cell empty.
                Select Case .parametroED.tpFormato
                    Case 1
                        prLista.AdicionaRegistro("Valor", iIndex, .valorDth.ToString("dd/MM/yyyy"))
                    Case 2
                        prLista.AdicionaRegistro("Valor", iIndex, .valorNum.ToString)
                    Case 3
                        prLista.AdicionaRegistro("Valor", iIndex, .valorTxt)
                    Case Else
                        prLista.AdicionaRegistro("Valor", iIndex, "")
                End Select

                prLista.AdicionaRegistro("InicioVigencia", iIndex, .dthInicioVigencia.ToString("dd/MM/yyyy"))
                ' A final date in year 1 is the unset Date default and is shown as empty;
                ' HabilitarBotoes treats that empty text as a still-open value.
                prLista.AdicionaRegistro("FinalVigencia", iIndex, IIf(.dthFinalVigencia.Year.Equals(1), "", .dthFinalVigencia.ToString("dd/MM/yyyy")))
                ' HabilitarBotoes compares this column against the text "Sim", so the two must
                ' stay in step.
                prLista.AdicionaRegistro("AutorizacaoCliente", iIndex, IIf(.parametroED.indAtualizacaoCliente = "S", "Sim", "Não"))
                prLista.AdicionaRegistro("UltimaAlteracao", iIndex, .controlePropriedades.ctrDthAtu.ToString)
                prLista.AdicionaRegistro("Operador", iIndex, .controlePropriedades.ctrOrgAtu & "/" & .controlePropriedades.ctrUsuAtu)

            End With

            prLista.ItemED(iIndex) = ValorParED

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after each load and whenever the list raises HabilitaItensMenuLista. btnNovo depends
    ''' only on TeltalixLogado, not on a selection.
    ''' </summary>
    Private Sub HabilitarBotoes()
        Try
            With prLista
                .ItemMenu("btnNovo").Enabled = goGeral.MTM.TeltalixLogado
                ' VB And does not short-circuit, so both sides are always evaluated.
                If .DgvListaNroRegistros > 0 And .LinhaSelecionada > -1 Then
                    .ItemMenu("btnDetalhes").Enabled = True
                    ' Editing needs an open value and either TeltalixLogado, or CalmetecLogado with
                    ' the row's client authorization shown as "Sim".
                    .ItemMenu("btnEditar").Enabled = (prLista.ItemSelecionadoPorColuna("FinalVigencia") = "" And (goGeral.MTM.TeltalixLogado Or (goGeral.MTM.CalmetecLogado And prLista.ItemSelecionadoPorColuna("AutorizacaoCliente") = "Sim")))
                    .ItemMenu("btnDesativar").Enabled = (prLista.ItemSelecionadoPorColuna("FinalVigencia") = "" And goGeral.MTM.TeltalixLogado)
                Else
                    .ItemMenu("btnDetalhes").Enabled = False
                    .ItemMenu("btnEditar").Enabled = False
                    .ItemMenu("btnDesativar").Enabled = False
                End If
            End With
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region "Eventos"
    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            HabilitarBotoes()
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' texto is the clicked menu item's name. Only a True return from CarregaForm changes the list;
    ''' "I", "D" and "A" are passed for new, details and edit.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Dim oForm As New frmParametro
            Dim oParED As GpnParametroWS.valorParametroED

            Select Case texto
                Case "btnNovo"
                    ' On True, oParED is appended at index DgvListaNroRegistros, the current row
                    ' count, without reloading from the service.
                    If oForm.CarregaForm(oParED, moTPPEventoED, "I") = True Then
                        MontaLinha(oParED, prLista.DgvListaNroRegistros)
                        prLista.AjustaColunas()
                        HabilitarBotoes()
                    End If

                Case "btnDetalhes"
                    oForm.CarregaForm(prLista.ItemEDSelecionado, moTPPEventoED, "D")
                Case "btnEditar"
                    oParED = prLista.ItemEDSelecionado
                    If oForm.CarregaForm(oParED, moTPPEventoED, "A") = True Then
                        ' An edit reloads from the first page rather than updating the single row.
                        Localizar(False)
                    End If

                Case "btnDesativar"
                    ' DefaultButton2 makes No the default answer.
                    If MsgBox("O valor parâmetro será desativado. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                        Dim oApp As New GpnParametroWS.GpnParametroRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnParametro"))
                        CGpnGen.gSubSetaDadosSessao(oApp)

                        Try
                            oApp.desativaValorParametro(prLista.ItemEDSelecionado)
                        Finally
                            CGpnGen.FechaCliente(oApp)
                        End Try

                        ' Reloads from the first page so the list shows the service's current
                        ' state after deactivation.
                        Localizar(False)
                    End If

            End Select

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Construtor"
    ''' <summary>
    ''' Permissions are set once here; HabilitarBotoes later toggles Enabled, which is separate from
    ''' TemPermissao.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        Try
            ' Adding and deactivating also require TeltalixLogado, on top of the user's permission.
            prLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "PARAMETRO", "I") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "PARAMETRO", "C")
            prLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "PARAMETRO", "A")
            prLista.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "PARAMETRO", "DES") And goGeral.MTM.TeltalixLogado

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

End Class
