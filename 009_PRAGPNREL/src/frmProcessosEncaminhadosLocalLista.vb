''' <summary>
''' Lists the processes forwarded to a local for the grouping chosen in the combo box, which the
''' constructor fills. A search first clears the grid, then pulls rows from the reports web service
''' in pages of 4000 and appends each page until a short or empty page arrives. Validation requires
''' a positive grouping before the search runs. Changing the selection clears the grid, so the rows
''' shown always belong to the current grouping.
''' </summary>
Public Class frmProcessosEncaminhadosLocalLista
    '
    Const miQtdReg As Integer = 4000
    Private AppExcell As System.Type
    '
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ZALVORO.CGpnGen.goMontaCombo.MontaComboAgrupadorLocalEncam(prCmbAgrupadores, False)
        '
        AppExcell = TipoExcel()
    End Sub
    '
    Private Sub dgProcessos_BotaoLocalizarEnvia() Handles dgProcessos.BotaoLocalizarEnvia
        ' Declared outside the Try so the Finally can close it; it stays Nothing if the
        ' constructor throws.
        Dim proxy As ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient = Nothing
        Try
            LimpaLista()
            proxy = New ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnRelatorios"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(proxy)
            Dim vlocalEncamED As New ZALVORO.GpnRelatoriosWS.localEncamED
            ' The Specified flag must be True or the grouping number is left out of the request.
            vlocalEncamED.nroIntAgrupSpecified = True
            vlocalEncamED.nroIntAgrup = CInt(prCmbAgrupadores.Value)
            'Carrega o Grid
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Dim viPrimeiro As Integer = 0
            ' Paging example: 9500 rows give calls at 0, 4000 and 8000, returning 4000, 4000 and
            ' 1500 rows, and the short page ends the loop. With exactly 8000 rows a third call is
            ' made, and its empty or Nothing result stops the loop.
            Do While True
                Dim vaMovimentacao() As ZALVORO.GpnRelatoriosWS.relProcessoEncamLocalED = proxy.listaProcessosEncaminhadosParaLocal(vlocalEncamED, New ZALVORO.GpnRelatoriosWS.propriedadesLista With {.primeiro = viPrimeiro, .quantidade = miQtdReg})
                If Not vaMovimentacao Is Nothing Then
                    dgProcessos.AddElemento(vaMovimentacao, True)
                    viPrimeiro = viPrimeiro + miQtdReg
                    If vaMovimentacao.Length < miQtdReg Then Exit Do
                Else
                    Exit Do
                End If
            Loop
            If dgProcessos.ContaItens = 0 Then
                FunGen.Aviso("Nenhum registro encontrado.", Nothing)
            Else
                dgProcessos.AjustaColunas()
            End If
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            ' Restores the cursor so a failed search does not leave the form showing the wait
            ' cursor.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        Finally
            ZALVORO.CGpnGen.FechaCliente(proxy)
        End Try
    End Sub
    '
    Private Sub LimpaLista()
        Try
            If Me.dgProcessos.ContaItens > 0 Then Me.dgProcessos.LimpaLista()
            If Me.prValidacao.Count > 0 Then Me.prValidacao.Clear()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
    '
    Private Sub dgProcessos_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dgProcessos.Valida
        Try
            ' Errors from an earlier check are cleared first, so bValida is True only when this
            ' pass sets no error.
            prValidacao.Clear()
            '
            If prCmbAgrupadores.Value <= 0 Then
                prValidacao.SetError(prCmbAgrupadores, "Agrupador deve ser informado")
            End If
            '
            bValida = Not prValidacao.Count > 0
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
    '
    Private Sub prCmbAgrupadores_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prCmbAgrupadores.SelectedIndexChanged
        Try
            LimpaLista()
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
    '
End Class
