' Lists active "tipo de talão" records from the TipoTalao SOAP service in a paged grid of fifty
' rows at a time, and opens FrmTipoTalao to create, view or edit them, or deletes them through the
' service. The constructor stores the screen mode and calls MontaTela, which sets up the grid for
' that mode, binds menu permissions and loads the first page through Localizar. In selection mode,
' Selecionar shows the form and then reads moResult. The OK handler sets moResult only after it
' accepts exactly one checked row into moTipoTalao. miContinuacao carries the next start offset
' from one Localizar call to the next.
Imports PRInfraStr.Controls.Listas
Imports PRInfraStr.Util
Imports FENROREL.SitTipoTalaoWS

Public Class FrmLocalizarTipoTalao

#Region "Declaracoes"

    Public Enum TipoTela
        Consulta = 1
        Selecao = 2
    End Enum
    ''' <summary>
    ''' Read by MontaTela and the OK handler to decide whether the grid acts as a selection dialog
    ''' or as a plain query list.
    ''' </summary>
    Private moTipoTela As TipoTela
    ''' <summary>
    ''' Stays at its default unless the OK handler accepts one row, so any other way of closing
    ''' makes Selecionar return Nothing.
    ''' </summary>
    Private moResult As DialogResult
    ''' <summary>
    ''' Page size for each request; a page that comes back this full is taken as a sign that more
    ''' records may follow.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next record to request. It is reset to 0 for a fresh search and advanced by
    ''' the page size after each non-empty page.
    ''' </summary>
    Private miContinuacao As Integer = 0

    Private moTipoTalao As FENROREL.SitTipoTalaoWS.tipoTalaoED

#End Region

#Region "Propriedades"

    Public Property TipoTalaoED() As FENROREL.SitTipoTalaoWS.tipoTalaoED
        Get
            Return moTipoTalao
        End Get
        Set(ByVal Value As FENROREL.SitTipoTalaoWS.tipoTalaoED)
            moTipoTalao = Value
        End Set
    End Property

#End Region

#Region "Construtor"

    ''' <summary>
    ''' InitializeComponent must run before MontaTela, since MontaTela configures dtgTipoTalao;
    ''' failures are rethrown with the same message and the original as inner exception.
    ''' </summary>
    Public Sub New(ByVal tipoTela As TipoTela)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            moTipoTela = tipoTela
            Call MontaTela()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try

    End Sub


#End Region

#Region "Sub's e Function's"

    ''' <summary>
    ''' Validation runs only in selection mode. Setting bCancelaUnloadAutomatico to True keeps the
    ''' dialog open so the user can correct the choice, and in query mode the form closes without
    ''' touching moResult.
    ''' </summary>
    Private Sub dtgTipoTalao_BotaoOkClick(ByRef bCancelaUnloadAutomatico As Boolean) Handles dtgTipoTalao.BotaoOKClick

        Try

            If moTipoTela = TipoTela.Selecao Then
                If dtgTipoTalao.CheckList("selecionar").Count > 0 Then
                    If dtgTipoTalao.CheckList("selecionar").Count > 1 Then
                        FunGen.Aviso("Somente um tipo de talão pode ser selecionado.", Nothing)
                        bCancelaUnloadAutomatico = True

                    Else
                        ' The one index in the "selecionar" check list is turned into its row
                        ' object, which Selecionar later returns.
                        moTipoTalao = dtgTipoTalao.ItemED(dtgTipoTalao.CheckList("selecionar")(0))
                        moResult = DialogResult.OK

                    End If

                Else
                    FunGen.Aviso("Um tipo de talão deve ser selecionado.", Nothing)
                    bCancelaUnloadAutomatico = True
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)

        End Try

    End Sub

    ''' <summary>
    ''' The criteria panel is hidden in both modes; query mode also hides the check column because
    ''' nothing is picked there.
    ''' </summary>
    Private Sub MontaTela()

        Try

            If moTipoTela = TipoTela.Selecao Then
                dtgTipoTalao.Dialogo = True
                dtgTipoTalao.TemCriterios = False
            Else
                dtgTipoTalao.Dialogo = False
                dtgTipoTalao.TemCriterios = False
                dtgTipoTalao.Colunas("selecionar").Visible = False
            End If

            'Permissões
            With dtgTipoTalao

                ' Each menu button is tied to the same transaction code with a different operation
                ' letter.
                .ItemMenu("btnNovo").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TP-TAL-CS", "I"))
                .ItemMenu("btnDetalhes").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TP-TAL-CS", "C"))
                .ItemMenu("btnEditar").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TP-TAL-CS", "A"))
                .ItemMenu("btnExcluir").SetaPermissao(New JalsaRia.CPermTrans("SIT", "TEM-TP-TAL-CS", "E"))
            End With


            Call Localizar(False)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try

    End Sub

    ''' <summary>
    ''' With bMais False the grid is cleared and paging restarts at 0; with True the next page is
    ''' appended to the rows already shown.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)

        Try

            Dim lotesPesqED As New SitTipoTalaoWS.tipoTalaoPesqED
            Dim Proxy As SitTipoTalaoWS.TipoTalaoSoapClient = Modulo.gFunCreateObjWebService(GetType(SitTipoTalaoWS.TipoTalaoSoapClient))

            ' Only active records are requested, and each Specified flag must be True or the
            ' optional value is left out of the SOAP request.
            lotesPesqED.ativo = 1
            lotesPesqED.ativoSpecified = True

            If bMais = False Then
                dtgTipoTalao.LimpaLista()
                miContinuacao = 0
            End If

            lotesPesqED.propListaED = New SitTipoTalaoWS.propListaED
            lotesPesqED.propListaED.qtdeReg = miQtdReg
            lotesPesqED.propListaED.qtdeRegSpecified = True
            ' Two full pages have already moved miContinuacao to 100, so the third request starts
            ' at record 100.
            lotesPesqED.propListaED.regInicial = miContinuacao
            lotesPesqED.propListaED.regInicialSpecified = True

            lotesPesqED = Proxy.lista(lotesPesqED)

            If lotesPesqED.lista IsNot Nothing Then
                If lotesPesqED.lista.Length > 0 Then
                    dtgTipoTalao.AddElemento(lotesPesqED.lista, True)
                    dtgTipoTalao.AjustaColunas()
                    miContinuacao = miContinuacao + miQtdReg
                    ' The footer button stays enabled only for a full page: 50 rows enable it and
                    ' 37 disable it. A full last page leaves it enabled until the next click
                    ' brings back an empty list.
                    dtgTipoTalao.BotaoRodapeEnable = (miQtdReg = lotesPesqED.lista.Length)
                Else
                    dtgTipoTalao.BotaoRodapeEnable = False
                End If

            Else
                dtgTipoTalao.BotaoRodapeEnable = False

            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Returns the chosen row only when the OK handler set moResult to OK; otherwise it returns
    ''' Nothing.
    ''' </summary>
    Public Function Selecionar() As FENROREL.SitTipoTalaoWS.tipoTalaoED

        Try
            FunGen.ShowForm(Me, True)
            If moResult = DialogResult.OK Then
                Return moTipoTalao
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' "Novo" is always enabled, while details, edit and delete need a selected row.
    ''' </summary>
    Private Sub dtgTipoTalao_HabilitaItensMenuLista() Handles dtgTipoTalao.HabilitaItensMenuLista

        Try
            Dim bEnable As Boolean = (dtgTipoTalao.ItemEDSelecionado IsNot Nothing)

            dtgTipoTalao.ItemMenu("btnNovo").Enabled = True
            dtgTipoTalao.ItemMenu("btnDetalhes").Enabled = bEnable
            dtgTipoTalao.ItemMenu("btnEditar").Enabled = bEnable
            dtgTipoTalao.ItemMenu("btnExcluir").Enabled = bEnable

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' After a successful create, edit or delete the list reloads from the first page, so any extra
    ''' pages loaded earlier are dropped.
    ''' </summary>
    Private Sub dtgTipoTalao_ItemMenuClicado(ByRef sToolName As String) Handles dtgTipoTalao.MenuClick
        Try
            Select Case sToolName

                Case "btnNovo"

                    Dim f As New FrmTipoTalao(FrmTipoTalao.TipoTela.Inclusao, 0)
                    If f.CarregaForm() = DialogResult.OK Then
                        Call Localizar(False)
                    End If

                Case "btnDetalhes"

                    Dim tipoTalao As tipoTalaoED = DirectCast(dtgTipoTalao.ItemEDSelecionado, tipoTalaoED)
                    If tipoTalao IsNot Nothing Then
                        Dim f As New FrmTipoTalao(FrmTipoTalao.TipoTela.Detalhes, tipoTalao.nroIntTpTalao)
                        f.CarregaForm()
                    End If

                Case "btnEditar"

                    Dim tipoTalao As tipoTalaoED = DirectCast(dtgTipoTalao.ItemEDSelecionado, tipoTalaoED)
                    If tipoTalao IsNot Nothing Then
                        Dim f As New FrmTipoTalao(FrmTipoTalao.TipoTela.Alteracao, tipoTalao.nroIntTpTalao)
                        If f.CarregaForm() = DialogResult.OK Then
                            Call Localizar(False)
                        End If
                    End If

                Case "btnExcluir"

                    Dim tipoTalao As tipoTalaoED = DirectCast(dtgTipoTalao.ItemEDSelecionado, tipoTalaoED)
                    If tipoTalao IsNot Nothing Then
                        If MsgBox(String.Format("Deseja remover o Tipo de Talão {0}?", tipoTalao.nroIntTpTalao), MsgBoxStyle.YesNo, "Remover Tipo de Talão") = MsgBoxResult.Yes Then
                            Dim proxy As TipoTalaoSoapClient = Modulo.gFunCreateObjWebService(GetType(TipoTalaoSoapClient))
                            proxy.exclui(tipoTalao)
                            Call Localizar(False)
                        End If

                    End If

                ' The footer button appends the next page at the current offset.
                Case "btnRodape"

                    Call Localizar(True)

            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
