' Collects a list of numeric codes, typed one at a time or pasted from the clipboard, and acts on
' them according to the mode passed to the constructor. In event mode the codes go to the event
' web service, and the returned text is shown on the result tab. In instruction mode the same list
' of numbers is passed to a new instruction form. The constructor stores the mode and adapts the
' captions and tabs. The OK handler then checks that the list is not empty, converts each item to
' Long and branches on that stored mode.
Imports JalsaRia
Imports ZALVORO

Public Class frmSolicitarEventoAutomatico

    Public Enum Tipo
        EventoAutomatico = 1
        IntrucaoAutomatica = 2
    End Enum

    ''' <summary>
    ''' Set once in the constructor and read by the OK handler to choose which branch runs.
    ''' </summary>
    Dim miTipo As Tipo

#Region " Construtor "

    Public Sub New(ByVal iTipo As Tipo)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            miTipo = iTipo

            ' Limpar campos Solicitacao / Resultado
            LimparCamposSolicitacao()
            LimparCamposResultado()

            ' Only instruction mode removes the result tab and hides the event controls. The tab
            ' is therefore still present in event mode, where the OK handler selects it by index.
            If miTipo = Tipo.IntrucaoAutomatica Then
                Me.Text = "Solicitar Instrução Automática"
                Me.tbcSolicitacaoEvtAuto.TabPages.RemoveByKey("tabResultado")
                Me.lblEvento.Visible = False
                Me.cboEvento.Visible = False
                Me.chkTodosEventos.Visible = False

                Me.lblCodProcesso.Text = "Nro. Req.:"
                Me.lblProcessos.Text = "Requerimento(s)"
            End If

        Catch ex As Exception
            ' Rethrows with the same message and keeps the original exception as the inner one, so
            ' the caller's error handler still sees the root cause.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region " Métodos auxiliares "

    ''' <summary>
    ''' Popula o combo de Eventos automáticos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CarregarComboEvento()
        Try
            Me.cboEvento.Itens.Clear()
            Me.cboEvento.ValueMember = "codEvento"
            Me.cboEvento.DisplayMember = "descricao"

            ' Each call builds its own client from the shared binding and the endpoint named
            ' "GpnEvento". Session data must be attached before any service method is invoked.
            Dim oRN As New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
            gSubSetaDadosSessao(oRN)

            Dim oED As New GpnEventoWS.eventoED()
            ' With both flags set to "S", the query returns only active events marked for
            ' automatic execution.
            oED.indExecAutomatica = "S"
            oED.indAtivo = "S"

            Dim aCol As GpnEventoWS.eventoED() = oRN.lista(oED, Nothing)

            ' When the service returns no array, the combo stays empty because it was cleared
            ' above.
            If Not aCol Is Nothing Then
                For Each eventoED As GpnEventoWS.eventoED In aCol
                    'CARREGA COMBO
                    Me.cboEvento.AddItem(eventoED.codEvento & " - " & eventoED.descricao & "|" & eventoED.codEvento)
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Limpa os campos de Solicitação.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimparCamposSolicitacao()
        Try
            Me.lbxProcessos.Items.Clear()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Limpa os campos do Resultado.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LimparCamposResultado()
        Try
            Me.txtResultado.Text = ""
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Valida se os campos obrigatórios da tela de Solicitação foram preenchidos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ValidarCampos() As Boolean
        Try
            ' Checks only that at least one entry exists. The numeric conversion happens later, in
            ' the OK handler.
            If Me.lbxProcessos.Items.Count = 0 Then
                goGeral.FunGen.Aviso("Informar ao menos um processo.")
                Return False
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            Dim oED As GpnEventoWS.eventoAutomaticoED
            Dim lstProc As List(Of Nullable(Of Long))
            Dim oRN As GpnEventoWS.GpnEventoRNImplClient

            If ValidarCampos() Then
                If Me.miTipo = Tipo.EventoAutomatico Then
                    lstProc = New List(Of Nullable(Of Long))

                    For i As Integer = 0 To Me.lbxProcessos.Items.Count - 1 Step 1
                        ' Items are strings, and CType converts each one to Long. An entry that
                        ' cannot be converted raises an exception, which is reported by the outer
                        ' Catch before any service call is made.
                        lstProc.Add(CType(Me.lbxProcessos.Items(i), Long))
                    Next

                    oRN = New GpnEventoWS.GpnEventoRNImplClient(CGpnGen.GetBind, CGpnGen.GetEndpointAddress("GpnEvento"))
                    Try
                    gSubSetaDadosSessao(oRN)

                    oED = New GpnEventoWS.eventoAutomaticoED()
                    ' The Specified flags must be True, or the proxy omits these optional values
                    ' from the request.
                    oED.nroIntAndamento = 0
                    oED.nroIntAndamentoSpecified = True
                    oED.listaCodProcesso = lstProc.ToArray
                    oED.enviaEmailLogs = True
                    oED.enviaEmailLogsSpecified = True

                    ' The service's text reply replaces the result box. Afterwards the form
                    ' switches to tab index 1, the result tab.
                    Me.txtResultado.Text = oRN.executaEventoAutomatico(oED)
                    Finally
                        ' Runs even when the call throws, so the client is always closed.
                        CGpnGen.FechaCliente(oRN)
                    End Try

                    'Exibe resultado
                    Me.tbcSolicitacaoEvtAuto.SelectedIndex = 1

                ElseIf Me.miTipo = Tipo.IntrucaoAutomatica Then
                    ' SGD #52048 - 25/10/2011 - INICIO
                    Dim lstNroRequerimento As List(Of Nullable(Of Long))
                    lstNroRequerimento = New List(Of Nullable(Of Long))

                    ' Requirement numbers are converted the same way as process codes, so a
                    ' non-numeric entry fails here too.
                    For i As Integer = 0 To Me.lbxProcessos.Items.Count - 1 Step 1
                        lstNroRequerimento.Add(CType(Me.lbxProcessos.Items(i), Long))
                    Next

                    Dim loFormPRILAREN As New PRILAREN.frmInstrucaoAutomatica(lstNroRequerimento)
                    ' SGD #52048 - 25/10/2011 - FIM

                End If

            End If

        Catch ex As Exception
            ' Errors are handled here rather than propagated, since this is a UI event handler.
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimparSolicitacao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimparSolicitacao.Click
        Try
            LimparCamposSolicitacao()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimparResultado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimparResultado.Click
        Try
            LimparCamposResultado()
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            If Me.txtCodProcesso.Text.Trim.Length > 0 Then
                ' The duplicate check compares the raw text, so "12" and " 12" count as different
                ' entries. Blank input never gets this far because of the Trim check above.
                If Not Me.lbxProcessos.Items.Contains(Me.txtCodProcesso.Text) Then
                    Me.lbxProcessos.Items.Add(Me.txtCodProcesso.Text)
                    Me.txtCodProcesso.Text = ""
                    Me.txtCodProcesso.Focus()
                Else
                    goGeral.FunGen.Aviso("Código de processo já adicionado à lista.")
                End If
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

#Region "Métodos auxiliares AreaTransferencia"

    ''' <summary>
    ''' Identificar se há espaços na string recebida.
    ''' </summary>
    ''' <param name="pString">String a ser verificada.</param>
    ''' <returns>Verdadeiro ou Falso.</returns>
    ''' <remarks></remarks>
    Private Function EspacosEmBranco(ByVal pString As String) As Boolean
        Try
            ' Used as the RemoveAll predicate, so whitespace-only lines from a paste are
            ' discarded.
            If pString.Trim.Length = 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Identificar se todos os caracteres da string são numéricos.
    ''' </summary>
    ''' <param name="pString">String a ser verificada.</param>
    ''' <returns>Verdadeiro ou falso.</returns>
    ''' <remarks></remarks>
    Private Function SomenteNumerosLong(ByVal pString As String) As Boolean
        Try
            Dim lResultado As Long

            ' Long.TryParse also accepts surrounding spaces and a sign, so " -3 " passes as
            ' numeric.
            If Long.TryParse(pString, lResultado) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

    Private Sub btnAreaTransferencia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAreaTransferencia.Click
        Try
            ' Line breaks become "@" and the text is then split on "@". For example, "12", CRLF,
            ' "34", CRLF becomes "12@34@", which splits into "12", "34" and "". The blank entry is
            ' removed below. A bare LF does not split lines.
            Dim sText As String = System.Windows.Forms.Clipboard.GetText().Replace(vbCrLf, "@")
            Dim aText As String()
            Dim oListTexto As List(Of String)

            aText = sText.Split("@"c)

            oListTexto = New List(Of String)

            oListTexto.AddRange(aText)
            oListTexto.RemoveAll(AddressOf EspacosEmBranco)

            ' An empty paste, or any non-numeric line, rejects the whole paste and leaves the
            ' current list unchanged.
            If oListTexto.Count = 0 OrElse Not oListTexto.TrueForAll(AddressOf SomenteNumerosLong) Then
                goGeral.FunGen.Aviso("Não é possível incluir caracteres alfanuméricos.")
                Exit Sub
            End If

            ' A valid paste replaces the list rather than appending to it, and duplicate lines
            ' within the paste are kept.
            Me.lbxProcessos.Items.Clear()
            Me.lbxProcessos.Items.AddRange(oListTexto.ToArray)
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub chkTodosEventos_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTodosEventos.CheckedChanged
        ' Checking the box disables the combo. In both directions the selection is cleared, so no
        ' specific event stays chosen.
        Me.cboEvento.Enabled = Not Me.chkTodosEventos.Checked

        Me.cboEvento.SelectedIndex = -1
    End Sub

End Class
