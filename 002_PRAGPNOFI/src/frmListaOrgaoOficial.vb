' Lists official bodies fetched from a web service and drives their create, edit, view and
' deactivate actions from a menu bar. The constructor sets menu permissions, enables buttons and
' fills the type combo. Menu clicks either run Localizar or open frmOrgaoOficial in a mode, then
' update the grid row. Localizar pages active records 200 at a time using the shared offset
' miContinuacao, or loads inactive ones unpaged. HabilitarBotoes is rerun after every load,
' selection change or deactivation so the buttons match the grid.
Imports JalsaRia
Imports ZALVORO

Public Class frmListaOrgaoOficial
    ''' <summary>
    ''' Page size for active searches; a page returned full is what enables the footer button to
    ''' fetch more.
    ''' </summary>
    Const miQtdReg As Integer = 200
    ''' <summary>
    ''' Offset of the next page to request; reset to 0 by a fresh active search and advanced by
    ''' miQtdReg after each active page.
    ''' </summary>
    Dim miContinuacao As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Any failure here is rewrapped and rethrown, so the form fails to construct.
        Try
            'Permissões
            PrLista.ItemMenu("btnNovo").TemPermissao = goGeral.PossuiPerm("GPN", "VARA", "I", Nothing)
            PrLista.ItemMenu("btnDetalhes").TemPermissao = goGeral.PossuiPerm("GPN", "VARA", "C", Nothing)
            PrLista.ItemMenu("btnEditar").TemPermissao = goGeral.PossuiPerm("GPN", "VARA", "A", Nothing)
            PrLista.ItemMenu("btnDesativar").TemPermissao = goGeral.PossuiPerm("GPN", "VARA", "DES", Nothing)

            HabilitarBotoes()

            CGpnGen.goMontaCombo.MontaComboTipoOrgao(prTipoOrgao, 0, False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#Region "btnBarra"

    Private Sub PrLista_MenuClick(ByRef texto As String) Handles PrLista.MenuClick
        Try
            ' The empty record is only used by btnNovo; the dialog is created on every click, even
            ' for searches.
            Dim frm As New frmOrgaoOficial
            Dim lOrgao As New GpnVaraWS.varaED
            Dim proxy As GpnVaraWS.GpnVaraRNImplClient

            Select Case texto
                Case "btnAtualizar"
                    Call Localizar(False)
                Case "btnRodape"
                    Call Localizar(True)
                Case "btnNovo"
                    ' The row is added only when CarregaForm returns True.
                    If frm.CarregaForm(lOrgao, "I", 0) Then
                        PrLista.AddElemento(lOrgao, True)
                    End If
                Case "btnEditar"
                    lOrgao = DirectCast(PrLista.LinhaSelecionada(0).Tag, GpnVaraWS.varaED)
                    If frm.CarregaForm(lOrgao, "A", 0) Then
                        PrLista.AtualizaElemento(lOrgao, PrLista.LinhaSelecionada, True)
                    End If
                Case "btnDetalhes"
                    lOrgao = DirectCast(PrLista.LinhaSelecionada(0).Tag, GpnVaraWS.varaED)
                    frm.CarregaForm(lOrgao, "D", 0)
                Case "btnDesativar"
                    ' DefaultButton2 makes No the default, so pressing Enter does not deactivate.
                    If MsgBox("A Vara será desativada. Confirma?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                        proxy = New GpnVaraWS.GpnVaraRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnVara"))
                        CGpnGen.gSubSetaDadosSessao(proxy)
                        lOrgao = DirectCast(PrLista.LinhaSelecionada(0).Tag, GpnVaraWS.varaED)
                        ' The flag is set before the call and restored if the service fails, so
                        ' the grid's record keeps its prior state; the error is then rethrown to
                        ' TrataErro.
                        Dim sAtivoAnterior As String = lOrgao.indAtivo
                        lOrgao.indAtivo = "N"
                        Try
                            proxy.desativa(lOrgao)
                        Catch
                            lOrgao.indAtivo = sAtivoAnterior
                            Throw
                        Finally
                            ' The client is closed whether or not the call succeeded.
                            CGpnGen.FechaCliente(proxy)
                        End Try
                        ' Refreshing the row and then the buttons lets Edit and Deactivate follow
                        ' the row's new situacao.
                        PrLista.AtualizaElemento(lOrgao, PrLista.LinhaSelecionada, True)
                        HabilitarBotoes()
                    End If
                Case "btnLocalizar"
                    Call Localizar(False)
            End Select

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' bMais appends the next page; buscaInativos loads inactive records with no paging.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean, Optional buscaInativos As Boolean = False)
        Try
            Dim LstOrgao() As GpnVaraWS.varaED
            Dim proxy As New GpnVaraWS.GpnVaraRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnVara"))
            CGpnGen.gSubSetaDadosSessao(proxy)
            Dim lOrgao As New GpnVaraWS.varaED
            Dim propLista As New GpnVaraWS.propriedadesLista

            ' ReDim to 1 gives two slots, so results sort by type, then by description.
            ReDim propLista.ordenacao(1)
            propLista.ordenacao(0) = New GpnVaraWS.ordem
            propLista.ordenacao(0).propriedade = "nroIntTipoOrgaoOficial"
            propLista.ordenacao(0).crescente = True

            propLista.ordenacao(1) = New GpnVaraWS.ordem
            propLista.ordenacao(1).propriedade = "descricao"
            propLista.ordenacao(1).crescente = True

            ' An inactive search never clears the grid or the offset, so its rows are appended to
            ' the rows already shown.
            If (Not bMais) And (Not buscaInativos) Then
                PrLista.LimpaLista()
                miContinuacao = 0
            End If

            ' Inactive searches send no primeiro or quantidade, so they are not paged.
            If buscaInativos Then
                lOrgao.indAtivo = "N"
            Else
                lOrgao.indAtivo = "S"
                propLista.primeiro = miContinuacao
                propLista.quantidade = miQtdReg
            End If

            ' A combo value of 0 means no type filter; the Specified flag is required for the
            ' optional field to be serialized.
            If prTipoOrgao.Value > 0 Then
                lOrgao.nroIntTipoOrgaoOficial = prTipoOrgao.Value
                lOrgao.nroIntTipoOrgaoOficialSpecified = True
            End If

            ' The description is always sent, even when empty.
            lOrgao.descricao = txtDescricao.Text

            Try
                LstOrgao = proxy.lista(lOrgao, propLista)
            Finally
                CGpnGen.FechaCliente(proxy)
            End Try

            ' Example: the first page returns 200 rows, so the offset becomes 200 and the footer
            ' stays on; if the next returns 150, the offset becomes 400 and the footer turns off.
            If Not LstOrgao Is Nothing Then
                PrLista.AddElemento(LstOrgao, True)
                If Not buscaInativos Then
                    miContinuacao = miContinuacao + miQtdReg
                    PrLista.BotaoRodapeEnable = miQtdReg = LstOrgao.Length
                End If
                HabilitarBotoes()
            Else
                HabilitarBotoes()
                If Not buscaInativos Then
                    PrLista.BotaoRodapeEnable = False
                End If
                ' The notice appears only when nothing has been loaded since the last reset; after
                ' earlier active pages, an empty inactive search shows no notice.
                If miContinuacao = 0 Then
                    goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            ' Items are first enabled by row count; with a row selected, Edit and Deactivate also
            ' require situacao "Ativa".
            Dim bTemReg As Boolean = PrLista.DgvListaNroRegistros > 0
            PrLista.ItemMenu("btnNovo").Enabled = True
            PrLista.ItemMenu("btnImprimir").Enabled = bTemReg
            PrLista.ItemMenu("btnDetalhes").Enabled = bTemReg
            PrLista.ItemMenu("btnEditar").Enabled = bTemReg
            PrLista.ItemMenu("btnDesativar").Enabled = bTemReg

            If PrLista.LinhaSelecionada > -1 Then
                PrLista.ItemMenu("btnDetalhes").Enabled = bTemReg
                PrLista.ItemMenu("btnEditar").Enabled = bTemReg And PrLista("situacao", PrLista.LinhaSelecionada) = "Ativa"
                PrLista.ItemMenu("btnDesativar").Enabled = bTemReg And PrLista("situacao", PrLista.LinhaSelecionada) = "Ativa"
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

    Private Sub PrLista_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista.SelectionChanged
        Try
            HabilitarBotoes()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecking runs a fresh active search, which clears any inactive rows from the grid.
    ''' </summary>
    Private Sub chkInativos_CheckedChanged(sender As Object, e As EventArgs) Handles chkInativos.CheckedChanged
        Try
            If chkInativos.Checked Then
                Localizar(False, True)
            Else
                Localizar(False)
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
