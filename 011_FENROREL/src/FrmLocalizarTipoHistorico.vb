' Lists history types from the TemTipoHistorico web service in a grid, loading 50 records per
' request and appending further pages on demand. The constructor configures the grid and loads the
' first page. Localizar and the fields miQtdReg and miContinuacao handle paging, and the grid's
' footer button requests the next page. Menu clicks open FrmTipoHistorico for inclusion, details
' or editing, and the list is reloaded from the start after an inclusion or edit returns OK. Menu
' items are enabled according to whether a row is selected.
Option Explicit On
Option Strict On

Imports System.Windows.Forms
Imports PRInfraStr
Imports PRInfraStr.Util

Public Class FrmLocalizarTipoHistorico

#Region "Atributos da classe"

    ''' <summary>
    ''' Page size: the number of records requested per call, also compared with the number returned
    ''' to decide whether more pages may exist.
    ''' </summary>
    Private Const miQtdReg As Integer = 50
    ''' <summary>
    ''' Offset of the next page to request; it is reset to 0 on a fresh search and advanced by
    ''' miQtdReg after each non-empty page.
    ''' </summary>
    Private miContinuacao As Integer = 0

#End Region

#Region "Metodos privados"

    'construtor
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Try
            ' Runs after InitializeComponent so the grid exists; any failure, including the first
            ' web service call, is rethrown and aborts construction.
            Call MontaTela()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Configura datagrid e preenche a lista de objetos da primeira vez
    ''' </summary>
    Private Sub MontaTela()
        Try
            '+++++++++++++++++++++++++++++   config. datagrid ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            Me.dtgTipoHist.Dialogo = False

            '--> Barra de critérios desativada
            Me.dtgTipoHist.TemCriterios = False

            With Me.dtgTipoHist
                '----- Permissoes

                .ItemMenu("btnNovo").SetaPermissao(New Servidor.Permissoes.Livre)
                .ItemMenu("btnDetalhes").SetaPermissao(New Servidor.Permissoes.Livre)
                .ItemMenu("btnEditar").SetaPermissao(New Servidor.Permissoes.Livre)
            End With

            ' Loads the first page as soon as the form is built.
            Call Localizar(False)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Carrega os objetos na lista
    ''' </summary>
    ''' <param name="bMais">Indica se é o botão mais (não limpa as linhas, apenas carrega os novos objetos)</param>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim oED As New SitTemTipoHistoricoWS.sitTemTipoHistoricoPesqED
            Dim ow As SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient
            ow = CType(Modulo.gFunCreateObjWebService(GetType(SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient)), SitTemTipoHistoricoWS.TemTipoHistoricoSoapClient)

            ' A fresh search clears the rows and restarts at record 0; a "more" request keeps the
            ' rows and continues from miContinuacao.
            If Not bMais Then
                Me.dtgTipoHist.LimpaLista()
                miContinuacao = 0
            End If

            oED.propListaED = New SitTemTipoHistoricoWS.propListaED
            oED.propListaED.qtdeReg = miQtdReg
            ' The Specified flags are set so the serializer actually sends these value-type
            ' fields.
            oED.propListaED.qtdeRegSpecified = True
            oED.propListaED.regInicial = miContinuacao
            oED.propListaED.regInicialSpecified = True

            ' The response replaces oED, and its lista holds the returned rows.
            oED = ow.lista(oED)

            If oED.lista IsNot Nothing Then
                If oED.lista.Length > 0 Then
                    'adicionar os objetos na lista
                    Me.dtgTipoHist.AddElemento(oED.lista, True)
                    Me.dtgTipoHist.AjustaColunas()

                    ' For example, after the first full page the offset goes from 0 to 50, so the
                    ' next "more" request asks for records from 50 onward.
                    miContinuacao += miQtdReg

                    'Verifica se ainda existe mais registros
                    Me.dtgTipoHist.BotaoRodapeEnable = (miQtdReg = oED.lista.Length)
                Else
                    Me.dtgTipoHist.BotaoRodapeEnable = False
                End If
            Else
                Me.dtgTipoHist.BotaoRodapeEnable = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Habilita itens de menu de acordo com alguma condição
    ''' </summary>
    Private Sub dtgTipoTalao_HabilitaItensMenuLista() _
                                               Handles dtgTipoHist.HabilitaItensMenuLista
        Try
            Dim hasItemSelecionado As Boolean

            ' Detalhes, Editar and Excluir depend on this selection flag.
            hasItemSelecionado = (Me.dtgTipoHist.ItemEDSelecionado IsNot Nothing)

            'Novo sempre habilitado
            Me.dtgTipoHist.ItemMenu("btnNovo").Enabled = True

            'habilita itens do menu se há linha selecionada
            Me.dtgTipoHist.ItemMenu("btnDetalhes").Enabled = hasItemSelecionado
            Me.dtgTipoHist.ItemMenu("btnEditar").Enabled = hasItemSelecionado
            Me.dtgTipoHist.ItemMenu("btnExcluir").Enabled = hasItemSelecionado

        Catch ex As Exception
            ' Errors in event handlers are passed to FunGen.TrataErro instead of being rethrown.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' evento de ItemMenuClicado
    ''' </summary>
    Private Sub dtgTipoTalao_ItemMenuClicado(ByRef sToolName As String) _
                                         Handles dtgTipoHist.MenuClick
        Try
            Select Case sToolName
                Case "btnNovo"
                    Dim oForm As New FrmTipoHistorico(FrmTipoHistorico.TipoTela.Inclusao, 0)

                    If oForm.CarregaForm() = DialogResult.OK Then
                        Call Localizar(False)
                    End If

                Case "btnDetalhes"
                    Dim oED As SitTemTipoHistoricoWS.sitTemTipoHistoricoED
                    oED = CType(Me.dtgTipoHist.ItemEDSelecionado, SitTemTipoHistoricoWS.sitTemTipoHistoricoED)

                    ' With no selected row, the menu click does nothing.
                    If oED Is Nothing Then
                        Exit Sub
                    End If

                    Dim oForm As New FrmTipoHistorico(FrmTipoHistorico.TipoTela.Detalhes, oED.nroIntTpHist)
                    Call oForm.CarregaForm()

                Case "btnEditar"
                    Dim oED As SitTemTipoHistoricoWS.sitTemTipoHistoricoED
                    oED = CType(Me.dtgTipoHist.ItemEDSelecionado, SitTemTipoHistoricoWS.sitTemTipoHistoricoED)

                    If oED Is Nothing Then
                        Exit Sub
                    End If

                    Dim oFrm As New FrmTipoHistorico(FrmTipoHistorico.TipoTela.Alteracao, oED.nroIntTpHist)
                    ' Only OK reloads, and the reload restarts from the first page, discarding any
                    ' extra pages already loaded.
                    If oFrm.CarregaForm() = DialogResult.OK Then
                        Call Localizar(False)
                    End If

                Case "btnExcluir"

                Case "btnRodape"
                    ' The footer button appends the next page to the rows already shown.
                    Call Localizar(True)
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region


End Class
