' Extends FrmEquipto with a tab that lists, pages and maintains the TipoTalao associations of the
' loaded equipment through the SitTipoTalaoEquipWS SOAP service. MontaTela decides whether that
' tab exists and which grid menu items are visible and permission-bound. Selecting the tab, or
' completing an add, edit or delete, reloads the list from the first record. The footer button
' appends the next page instead. The paging position is kept in miContinuacao across calls, and
' list work only happens once moEquip is set by the base form.
Imports PRInfraStr.Util.Forms
Imports PRInfraStr.Util.Forms.SCA
Imports JalsaRia.CFunGen
Imports PRInfraStr.Controls
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Servidor.Permissoes
Imports PRInfraStr.Util.Relatorios
Imports System.Drawing.Printing

Public Class FrmEquiptoTem
    Inherits FrmEquipto

    ''' <summary>
    ''' The base constructor runs first, then InitializeComponent, so MontaTela sees the
    ''' designer-created tab and grid. Any failure is rethrown wrapping the original, so the form is
    ''' not returned half built.
    ''' </summary>
    Public Sub New(ByVal tipoTela As FrmEquipto.TipoTela, ByVal nroIntEquipto As Integer)
        MyBase.New(tipoTela, nroIntEquipto)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' Add any initialization after the InitializeComponent() call.
            MontaTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' One-based first record of the next page request. It is reset to 1 on a fresh search and
    ''' advanced by miQtdReg after each non-empty page, so after two pages it is 101.
    ''' </summary>
    Private miContinuacao As Integer = 0
    ''' <summary>
    ''' Page size sent to the service. A page of exactly this size is also the signal that more
    ''' records may follow.
    ''' </summary>
    Private Const miQtdReg As Integer = 50

    ''' <summary>
    ''' Adding is always enabled, while details, edit and delete require a selected row. Hiding
    ''' items in Consulta mode is done separately in MontaTela.
    ''' </summary>
    Private Sub dtgTipoTalao_HabilitaItensMenuLista() Handles dtgTipoTalao.HabilitaItensMenuLista
        Try
            Dim lbItemSel As Boolean = Not dtgTipoTalao.ItemEDSelecionado Is Nothing

            dtgTipoTalao.ItemMenu("btnNovo").Enabled = True
            dtgTipoTalao.ItemMenu("btnDetalhes").Enabled = lbItemSel
            dtgTipoTalao.ItemMenu("btnEditar").Enabled = lbItemSel
            dtgTipoTalao.ItemMenu("btnExcluir").Enabled = lbItemSel

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Errors here are shown through TrataErro rather than propagated. Add and edit reload the list
    ''' only when their dialog returns OK, and details never reloads.
    ''' </summary>
    Private Sub PrDataGrid1_ItemMenuClicado(ByRef sToolName As String) Handles dtgTipoTalao.MenuClick
        Try
            Select Case sToolName
                Case "btnNovo"
                    ' The new association is keyed by the current equipment's nroIntEquip, so
                    ' moEquip must already be loaded.
                    Dim lfrmAssociarTipoTalao As New FrmAssociarTipoTalao(FrmAssociarTipoTalao.TipoTela.Inclusao, moEquip.nroIntEquip)
                    If lfrmAssociarTipoTalao.CarregarForm() = Windows.Forms.DialogResult.OK Then
                        LocalizarTipoTalao(False)
                    End If
                Case "btnDetalhes"
                    Dim loTipoTalao As SitTipoTalaoEquipWS.tipoTalaoEquipED = CType(dtgTipoTalao.ItemEDSelecionado, SitTipoTalaoEquipWS.tipoTalaoEquipED)
                    If Not loTipoTalao Is Nothing Then
                        Dim lfrmAssociarTipoTalao As New FrmAssociarTipoTalao(FrmAssociarTipoTalao.TipoTela.Detalhes, loTipoTalao)
                        lfrmAssociarTipoTalao.CarregarForm()
                    End If
                Case "btnEditar"
                    Dim loTipoTalao As SitTipoTalaoEquipWS.tipoTalaoEquipED = CType(dtgTipoTalao.ItemEDSelecionado, SitTipoTalaoEquipWS.tipoTalaoEquipED)
                    If Not loTipoTalao Is Nothing Then
                        Dim lfrmAssociarTipoTalao As New FrmAssociarTipoTalao(FrmAssociarTipoTalao.TipoTela.Alteracao, loTipoTalao)
                        If lfrmAssociarTipoTalao.CarregarForm() = Windows.Forms.DialogResult.OK Then
                            LocalizarTipoTalao(False)
                        End If
                    End If
                Case "btnExcluir"
                    Dim loTipoTalao As SitTipoTalaoEquipWS.tipoTalaoEquipED = CType(dtgTipoTalao.ItemEDSelecionado, SitTipoTalaoEquipWS.tipoTalaoEquipED)
                    If Not loTipoTalao Is Nothing Then
                        ' Nothing is sent to the service unless the user answers Yes. After exclui
                        ' succeeds the list is rebuilt from record 1.
                        If MsgBox(String.Format("Deseja remover o Tipo de Talão {0}?", loTipoTalao.nroIntTpTalao), MsgBoxStyle.YesNo, "Remover Tipo de Talão") = MsgBoxResult.Yes Then
                            Dim loWS As SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient = CType(gFunCreateObjWebService(GetType(SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient)), SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient)
                            loWS.exclui(loTipoTalao)
                            LocalizarTipoTalao(False)
                        End If
                    End If
                ' Appends the next page without clearing the grid, continuing from miContinuacao.
                Case "btnRodape"
                    LocalizarTipoTalao(True)
            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' In Exclusao mode the tab page is removed. Otherwise it is re-added if missing, using the
    ''' field reference kept by the form. The ContainsKey checks rely on the page's Name being
    ''' "tabTipoTalao". Consulta hides add, edit and delete but keeps details. Each button is bound
    ''' to the same transaction with I, C, A or E.
    ''' </summary>
    Protected Overrides Sub MontaTela()
        Try
            MyBase.MontaTela()

            If Me.moTipoTela = TipoTela.Exclusao Then
                If Me.tabControlEquipto.TabPages.ContainsKey("tabTipoTalao") Then
                    Me.tabControlEquipto.TabPages.Remove(Me.tabTipoTalao)
                End If
            Else
                If (Not tabTipoTalao Is Nothing) AndAlso (Not Me.tabControlEquipto.TabPages.ContainsKey("tabTipoTalao")) Then
                    Me.tabControlEquipto.TabPages.Add(tabTipoTalao)
                End If

                If Me.tabControlEquipto.TabPages.ContainsKey("tabTipoTalao") Then
                    If Me.moTipoTela = TipoTela.Consulta Then
                        dtgTipoTalao.ItemMenu("btnNovo").Visible = False
                        dtgTipoTalao.ItemMenu("btnEditar").Visible = False
                        dtgTipoTalao.ItemMenu("btnExcluir").Visible = False
                    End If

                    With Me.dtgTipoTalao
                        .ItemMenu("btnNovo").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TPT-EQP-CS", "I"))
                        .ItemMenu("btnDetalhes").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TPT-EQP-CS", "C"))
                        .ItemMenu("btnEditar").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TPT-EQP-CS", "A"))
                        .ItemMenu("btnExcluir").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TPT-EQP-CS", "E"))
                    End With
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The list loads lazily and is refreshed from the first record every time this tab becomes
    ''' selected.
    ''' </summary>
    Private Sub tabControlEquipto_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabControlEquipto.SelectedIndexChanged
        Try
            If Me.tabControlEquipto.SelectedTab.Name = "tabTipoTalao" Then
                LocalizarTipoTalao(False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' bMais False starts a new search and True fetches the following page. Nothing happens while
    ''' moEquip is Nothing. Exceptions are wrapped and rethrown, leaving display to the calling
    ''' handler's TrataErro.
    ''' </summary>
    Private Sub LocalizarTipoTalao(ByVal bMais As Boolean)
        Try
            If Not moEquip Is Nothing Then
                Dim loWS As SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient = CType(gFunCreateObjWebService(GetType(SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient)), SitTipoTalaoEquipWS.TipoTalaoEquipSoapClient)

                Dim loTipoTalaoPesq As New SitTipoTalaoEquipWS.tipoTalaoEquipPesqED
                loTipoTalaoPesq.nroIntEquip = moEquip.nroIntEquip
                loTipoTalaoPesq.nroIntEquipSpecified = True
                ' Only active associations (ativo = 1) are requested. Each Specified flag must be
                ' True for its value to be serialized into the request.
                loTipoTalaoPesq.ativo = CInt(1)
                loTipoTalaoPesq.ativoSpecified = True

                ' A fresh search clears the grid and restarts paging at record 1.
                If Not bMais Then
                    dtgTipoTalao.LimpaLista()
                    miContinuacao = 1
                End If

                'Paginação
                loTipoTalaoPesq.propListaED = New SitTipoTalaoEquipWS.propListaED
                loTipoTalaoPesq.propListaED.qtdeReg = miQtdReg
                loTipoTalaoPesq.propListaED.qtdeRegSpecified = True
                loTipoTalaoPesq.propListaED.regInicial = miContinuacao
                loTipoTalaoPesq.propListaED.regInicialSpecified = True

                Dim loTipoTalaoRetPesq As SitTipoTalaoEquipWS.tipoTalaoEquipPesqED = loWS.lista(loTipoTalaoPesq)
                If Not loTipoTalaoRetPesq Is Nothing Then
                    If Not loTipoTalaoRetPesq.lista Is Nothing Then
                        If loTipoTalaoRetPesq.lista.Length > 0 Then
                            ' A page of 50 rows from record 1 moves miContinuacao to 51 and
                            ' enables the footer because 50 equals miQtdReg. A page of 30 rows
                            ' disables the footer.
                            dtgTipoTalao.AddElemento(loTipoTalaoRetPesq.lista, True)
                            dtgTipoTalao.AjustaColunas()
                            'Ajustar a continuação
                            miContinuacao += miQtdReg
                            'Verificar de existe mais para aparecer o rodapé
                            dtgTipoTalao.BotaoRodapeEnable = miQtdReg = loTipoTalaoRetPesq.lista.Length
                        Else
                            ' An empty page disables the footer and leaves miContinuacao
                            ' unchanged.
                            dtgTipoTalao.BotaoRodapeEnable = False
                        End If
                    Else
                        dtgTipoTalao.BotaoRodapeEnable = False
                    End If
                Else
                    dtgTipoTalao.BotaoRodapeEnable = False
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
