' Lists document types from the GpnTipoDocumento web service in a window and handles the list's
' menu commands. The parameterless constructor loads the first page. The integer constructor shows
' a single record. The list is fetched 50 records at a time, sorted ascending by "sigla". The
' miContinuacao offset is shared between a fresh search, which resets it, and the footer button,
' which continues from it. Each menu action opens its own service client, and every action ends by
' recomputing which buttons are enabled from the current selection.
Option Explicit On
Public Class frmListaTipoDocumento
    ''' <summary>
    ''' Page size sent as the request quantity. A page that comes back exactly this full is taken as
    ''' a sign that more records may exist.
    ''' </summary>
    Const miQtdReg = 50
    ''' <summary>
    ''' Offset of the next page to request. It is reset to 0 on a fresh search and grows by miQtdReg
    ''' after each page that is returned.
    ''' </summary>
    Dim miContinuacao As Integer = 0

    ''' <summary>
    ''' Sets the menu permission flags, then lists the first page.
    ''' </summary>
    Public Sub New()
        'Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Errors here are wrapped with the same message and the original as inner exception, then
        ' thrown to whoever creates the form.
        Try
            'Add any initialization after the InitializeComponent() call.
            prLista.ItemMenu("btnNovo").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "I") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnEditar").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "A") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnDesativar").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "DES") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnTextos").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "LT") And goGeral.MTM.TeltalixLogado

            btnLocalizar()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same permission setup, but loads only the document type with the given internal number
    ''' instead of a page.
    ''' </summary>
    Public Sub New(ByVal nroIntTipoDoc As Integer)
        'Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        Try
            'Add any initialization after the InitializeComponent() call.
            prLista.ItemMenu("btnNovo").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "I") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnEditar").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "A") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnDesativar").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "DES") And goGeral.MTM.TeltalixLogado
            prLista.ItemMenu("btnTextos").TemPermissao = ObveTra.enumAmbiente.teltalix Or goGeral.PossuiPerm("GPN", "TIPO-DOCUMENTO", "LT") And goGeral.MTM.TeltalixLogado

            Consultar(nroIntTipoDoc)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Dispatches on the clicked item's name. Failures are shown through TrataErro instead of
    ''' escaping the event.
    ''' </summary>
    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Dim tipoDocumentoED As New ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim frmTipoDocumento As New frmTipoDocumento

            Select Case texto
                Case "btnAtualizar"
                    btnLocalizar()
                Case "btnRodape"
                    btnLocalizar(True)
                Case "btnNovo"
                    ' CarregaForm fills the new record in mode "I" and returns True only when it
                    ' is confirmed. Only then is a row appended.
                    If frmTipoDocumento.CarregaForm(tipoDocumentoED, "I") Then
                        prLista.AddElemento(tipoDocumentoED, True)
                        prLista.AjustaColunas()
                    End If
                Case "btnEditar"
                    ' Edits the selected row's object in mode "A". On success it is written back
                    ' so the row shows the changes.
                    tipoDocumentoED = prLista.ItemEDSelecionado
                    If frmTipoDocumento.CarregaForm(tipoDocumentoED, "A") Then
                        prLista.ItemEDSelecionado = tipoDocumentoED
                        prLista.AjustaColunas()
                    End If

                Case "btnDesativar"
                    ' DefaultButton2 makes "No" the default answer, so pressing Enter does not
                    ' deactivate.
                    If MsgBox("O tipo de documento será desativado. Confirma?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                        Using gpnTipoDocumentoRN As New ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
                        ZALVORO.CGpnGen.gSubSetaDadosSessao(gpnTipoDocumentoRN)
                        tipoDocumentoED = prLista.ItemEDSelecionado
                        ' The previous flag is kept so that a failed service call does not leave
                        ' the record marked "N" locally. After restoring it, the exception is
                        ' rethrown to the outer handler.
                        Dim sIndAtivo As String = tipoDocumentoED.indAtivo
                        tipoDocumentoED.indAtivo = "N"
                        Try
                            gpnTipoDocumentoRN.desativa(tipoDocumentoED)
                        Catch
                            tipoDocumentoED.indAtivo = sIndAtivo
                            Throw
                        End Try
                        End Using
                        ' Runs after the client is disposed, and only when desativa did not throw.
                        prLista.ItemEDSelecionado = tipoDocumentoED
                        prLista.AjustaColunas()
                    End If
                Case "btnTextos"
                    ' Opens the texts window for the selected record only when a row is selected.
                    If Not prLista.ItemEDSelecionado Is Nothing Then
                        Dim frmListaTextosTipoDoc As New PRILAREN.frmListaTextosTipoDoc(CType(prLista.ItemEDSelecionado, ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED))
                        goGeral.ShowForm(frmListaTextosTipoDoc)
                    End If
            End Select
            ' Runs after every case so button states match the new selection and data.
            Call HabilitarBotoes()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up one record by key and adds it to the list if the service returns it. A Nothing
    ''' result leaves the list unchanged.
    ''' </summary>
    Private Sub Consultar(ByVal nroIntTipoDoc As Integer)
        Try
            Dim tipoDocumento As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Using gpnTipoDocumentoRN As New ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
                ZALVORO.CGpnGen.gSubSetaDadosSessao(gpnTipoDocumentoRN)
                tipoDocumento = New ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
                tipoDocumento.nroIntTipoDocumento = nroIntTipoDoc
                ' Without the Specified flag, the key field would not be sent to the service.
                tipoDocumento.nroIntTipoDocumentoSpecified = True
                tipoDocumento = gpnTipoDocumentoRN.consultaSimples(tipoDocumento)
                If Not tipoDocumento Is Nothing Then
                    prLista.AddElemento(tipoDocumento, True)
                End If
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' With bMais False, the list is cleared and the offset restarts at 0. With True, the next page
    ''' is appended after the rows already shown.
    ''' </summary>
    Private Sub btnLocalizar(Optional ByVal bMais As Boolean = False)
        Try
            Dim gpnTipoDoc() As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim propriedadesLista As ZALVORO.GpnTipoDocumentoWS.propriedadesLista
            Dim gpnTipoDocumentoED As ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            Dim gpnTipoDocumentoRN As ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient

            If Not bMais Then
                prLista.LimpaLista()
                miContinuacao = 0
            End If

            gpnTipoDocumentoRN = New ZALVORO.GpnTipoDocumentoWS.GpnTipoDocumentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnTipoDocumento"))
            ' Using on the existing variable disposes the client at End Using, including when
            ' lista throws.
            Using gpnTipoDocumentoRN
            ZALVORO.CGpnGen.gSubSetaDadosSessao(gpnTipoDocumentoRN)

            propriedadesLista = New ZALVORO.GpnTipoDocumentoWS.propriedadesLista
            propriedadesLista.primeiro = miContinuacao
            propriedadesLista.quantidade = miQtdReg
            ReDim propriedadesLista.ordenacao(0)
            propriedadesLista.ordenacao(0) = New ZALVORO.GpnTipoDocumentoWS.ordem()
            propriedadesLista.ordenacao(0).propriedade = "sigla"
            propriedadesLista.ordenacao(0).crescente = True

            ' An empty record is passed as the filter, so no criteria restrict the listing.
            gpnTipoDocumentoED = New ZALVORO.GpnTipoDocumentoWS.tipoDocumentoED
            gpnTipoDoc = gpnTipoDocumentoRN.lista(gpnTipoDocumentoED, propriedadesLista)
            End Using
            If Not gpnTipoDoc Is Nothing Then
                prLista.AddElemento(gpnTipoDoc, True)
                prLista.AjustaColunas()
                ' Example: the first call asks from 0 for 50. If 50 come back, the offset becomes
                ' 50 and the footer stays enabled. If the next call returns 23, the offset becomes
                ' 100 and the footer is disabled.
                miContinuacao += miQtdReg
                prLista.BotaoRodapeEnable = miQtdReg = gpnTipoDoc.Length
            Else
                prLista.BotaoRodapeEnable = False
            End If
            Call HabilitarBotoes()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The new-record button is always enabled. LinhaSelecionada of -1 means no row is selected,
    ''' which disables the row actions.
    ''' </summary>
    Private Sub HabilitarBotoes()
        Try
            prLista.ItemMenu("btnNovo").Enabled = True
            If (prLista.LinhaSelecionada > -1) Then
                ' Edit and deactivate require the selected row's "situacao" column to read exactly
                ' "Ativo". The texts button only needs a selection.
                prLista.ItemMenu("btnEditar").Enabled = prLista.ItemSelecionadoPorColuna("situacao") = "Ativo"
                prLista.ItemMenu("btnDesativar").Enabled = prLista.ItemSelecionadoPorColuna("situacao") = "Ativo"
                prLista.ItemMenu("btnTextos").Enabled = True
            Else
                prLista.ItemMenu("btnEditar").Enabled = False
                prLista.ItemMenu("btnDesativar").Enabled = False
                prLista.ItemMenu("btnTextos").Enabled = False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the buttons when the list asks. Errors are shown instead of thrown.
    ''' </summary>
    Private Sub prLista_HabilitaItensMenuLista() Handles prLista.HabilitaItensMenuLista
        Try
            Call HabilitarBotoes()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
