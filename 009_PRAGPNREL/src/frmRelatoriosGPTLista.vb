' Lists and reports GPT instauration totals for a date range and an instauration type, and opens a
' PDF report or a follow-up requests form from the results. The type combo decides which web
' service query runs and which grid columns and menu button apply: type 3 uses the recall totals
' query and the "btnRequerimentos" action, and other types use the instaurated-process query and
' the "btnRelatorio" PDF. The grid's search event runs the validation handler, then the query
' handler. Editing a date or changing the type clears the grid, disables both actions and clears
' validation errors, so a later action always matches the criteria on screen.
Imports PRInfraStr.Controls
Imports PRInfraStr.Util
Imports ZALVORO

Public Class frmRelatoriosGPTLista

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' The report button is shown only if the user has this permission, checked once when
            ' the form is built.
            Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").SetaPermissao(New JalsaRia.CPermTrans("GPN", "RENAINFREL", ""))
            Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").Visible = Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").TemPermissao

            ' Both actions stay disabled until a search returns rows; the search handler enables
            ' the one that fits the chosen type.
            Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").Enabled = False
            Me.dgInstauracoesGPT.ItemMenu("btnRequerimentos").Enabled = False

            montaComboTipoInstauracao()

            ' Preselects the item whose value after the pipe is 1.
            Me.prTipoInstauracao.Value = CInt(1)

            Geral.goGeral.ObjInterface.NaoAutoOcultarPainelCriterios = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each item is "text|value"; the number after the pipe is the value that Value returns and
    ''' that the other methods compare against 1, 2 and 3.
    ''' </summary>
    Private Sub montaComboTipoInstauracao()
        Try
            'limpa combo
            prTipoInstauracao.Clear()

            'adiciona itens no combo
            prTipoInstauracao.AddItem("Recolhimento de CNH|3")
            prTipoInstauracao.AddItem("Instauração PSDDI Art. 210|2")
            prTipoInstauracao.AddItem("Instauração RENAINF|1")

            prTipoInstauracao.ValueCol = CInt(1)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dgInstauracoesGPT_BotaoLocalizarEnvia() Handles dgInstauracoesGPT.BotaoLocalizarEnvia
        Dim oWS As GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient = Nothing
        Try
            If dgInstauracoesGPT.ContaItens > 0 Then
                dgInstauracoesGPT.LimpaLista()
            End If

            ' The criteria banner is refreshed before the service call, so it shows the current
            ' criteria even when no rows come back.
            AjustaCriterios()

            oWS = New GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnQuantitativoGPT"))
            CGpnGen.gSubSetaDadosSessao(oWS)

            ' The service fields for dates and type are sent only when their matching Specified
            ' flag is True, so each flag is set alongside its value.
            Dim QuantitativoGPTPesqED As New GpnQuantitativoGPTWS.quantitativoGPTPesqED
            QuantitativoGPTPesqED.dthInicialSpecified = True
            QuantitativoGPTPesqED.dthInicial = Me.prDtInicial.TextMask
            QuantitativoGPTPesqED.dthFinalSpecified = True
            QuantitativoGPTPesqED.dthFinal = Me.prDtFinal.TextMask
            QuantitativoGPTPesqED.tpInstauracaoSpecified = True
            QuantitativoGPTPesqED.tpInstauracao = CType(Me.prTipoInstauracao.Value, Short)

            ' Type 3 uses a different service method and enables the requests action instead of
            ' the report action.
            If Me.prTipoInstauracao.Value = 3 Then
                'Inclui consulta dos totais Recolhimento DSCC.
                Dim ListaProcessosInstaurados = oWS.listaTotaisGPTRecolhimento(QuantitativoGPTPesqED)

                ' Only Nothing counts as no result here; an empty array still goes to the grid and
                ' enables the button.
                If Not ListaProcessosInstaurados Is Nothing Then
                    dgInstauracoesGPT.AddElemento(ListaProcessosInstaurados, True)
                    dgInstauracoesGPT.AjustaColunas()

                    dgInstauracoesGPT.ItemMenu("btnRequerimentos").Enabled = True
                Else
                    FunGen.Aviso("Nenhum registro encontrado.")
                    dgInstauracoesGPT.ItemMenu("btnRequerimentos").Enabled = False
                End If
            Else
                Dim ListaProcessosInstaurados = oWS.listaProcessosInstaurados(QuantitativoGPTPesqED, Nothing)

                ' Both Nothing and an empty array count as no result and keep the report button
                ' disabled.
                If Not ListaProcessosInstaurados Is Nothing AndAlso ListaProcessosInstaurados.Length > 0 Then
                    dgInstauracoesGPT.AddElemento(ListaProcessosInstaurados, True)
                    dgInstauracoesGPT.AjustaColunas()

                    dgInstauracoesGPT.ItemMenu("btnRelatorio").Enabled = True
                Else
                    FunGen.Aviso("Nenhum registro encontrado.")
                    dgInstauracoesGPT.ItemMenu("btnRelatorio").Enabled = False
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            ' Runs on success and on error, so the client is handed to FechaCliente even when the
            ' query throws.
            CGpnGen.FechaCliente(oWS)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same query as the search, using the criteria still on screen; editing them clears
    ''' the grid and disables this action, so the PDF matches the listed rows.
    ''' </summary>
    Private Sub GeraRelatorio()
        Dim oWS As GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient = Nothing
        Try
            oWS = New GpnQuantitativoGPTWS.GpnQuantitativoGPTRNImplClient(CGpnGen.GetBind(), CGpnGen.GetEndpointAddress("GpnQuantitativoGPT"))
            CGpnGen.gSubSetaDadosSessao(oWS)

            Dim QuantitativoGPTPesqED As New GpnQuantitativoGPTWS.quantitativoGPTPesqED
            QuantitativoGPTPesqED.dthInicialSpecified = True
            QuantitativoGPTPesqED.dthInicial = Me.prDtInicial.TextMask
            QuantitativoGPTPesqED.dthFinalSpecified = True
            QuantitativoGPTPesqED.dthFinal = Me.prDtFinal.TextMask
            QuantitativoGPTPesqED.tpInstauracaoSpecified = True
            QuantitativoGPTPesqED.tpInstauracao = CType(Me.prTipoInstauracao.Value, Short)

            Dim pdfRelatorioGPT = oWS.geraRelatorioProcessosInstaurados(QuantitativoGPTPesqED, Nothing)

            If Not pdfRelatorioGPT Is Nothing Then
                If Not pdfRelatorioGPT.pdfBase64 = "" Then
                    ' The name depends only on the current millisecond, for example "~42RGPT.pdf"
                    ' at millisecond 42, so it can repeat across runs.
                    Dim nomeArquivo As String = "~" & DateTime.Now.Millisecond & "RGPT.pdf"

                    ' A leftover file with the same name is deleted first, so the converted
                    ' content is the only content in it.
                    If System.IO.File.Exists(CGpnGen.PastaTemp & nomeArquivo) Then
                        System.IO.File.Delete(CGpnGen.PastaTemp & nomeArquivo)
                    End If

                    ' The file is opened only when the Base64 conversion reports success.
                    If FunGen.ConvertFileFromBase64(pdfRelatorioGPT.pdfBase64, CGpnGen.PastaTemp & nomeArquivo) Then
                        CGpnGen.AbrirArquivo(CGpnGen.PastaTemp & nomeArquivo, CGpnGen.PastaTemp & nomeArquivo)
                    End If
                Else
                    ' These exceptions go to the Catch below, so the user sees the error through
                    ' TrataErro rather than a silent failure.
                    Throw New Exception("A consulta do arquivo retornou um arquivo vazio.")
                End If
            Else
                Throw New Exception("A consulta do arquivo retornou um objeto nulo.")
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            CGpnGen.FechaCliente(oWS)
        End Try
    End Sub

    Private Sub ListaRequerimentos()
        Try
            ' With no selected row nothing happens; otherwise the selected row's data object is
            ' passed to the requests form.
            If Not Me.dgInstauracoesGPT.ItemEDSelecionado Is Nothing Then
                Dim fatosHistorícos As New frmRecolhimentoGPTLista
                fatosHistorícos.CarregaForm(Me.dgInstauracoesGPT.ItemEDSelecionado)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any keystroke or text change in either date invalidates the listed results.
    ''' </summary>
    Private Sub prDtInicial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles prDtInicial.KeyPress
        LimpaLista()
    End Sub

    Private Sub prDtInicial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prDtInicial.TextChanged
        LimpaLista()
    End Sub


    Private Sub prDtFinal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles prDtFinal.KeyPress
        LimpaLista()
    End Sub

    Private Sub prDtFinal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prDtFinal.TextChanged
        LimpaLista()
    End Sub

    ''' <summary>
    ''' The grid and buttons are reset only when rows exist, but validation errors are cleared in
    ''' every case.
    ''' </summary>
    Private Sub LimpaLista()
        Try
            If Me.dgInstauracoesGPT.ContaItens > 0 Then
                Me.dgInstauracoesGPT.LimpaLista()
                Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").Enabled = False
                Me.dgInstauracoesGPT.ItemMenu("btnRequerimentos").Enabled = False
            End If

            If (prValidacao.Count > 0) Then prValidacao.Clear()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the visible column set: type 3 shows the monthly recall columns (mesAno,
    ''' qtdRecolhimento, qtdHomologado, percentual), and any other type shows the instauration
    ''' columns.
    ''' </summary>
    Private Sub prTipoInstauracao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prTipoInstauracao.SelectedIndexChanged
        Try
            LimpaLista()

            If Me.prTipoInstauracao.Value = 3 Then
                Me.dgInstauracoesGPT.Colunas("dthInstauracao").Visible = False
                Me.dgInstauracoesGPT.Colunas("qtdAptoTotal").Visible = False
                Me.dgInstauracoesGPT.Colunas("nroPercentualPrevisto").Visible = False
                Me.dgInstauracoesGPT.Colunas("qtdInstaurados").Visible = False

                Me.dgInstauracoesGPT.Colunas("mesAno").Visible = True
                Me.dgInstauracoesGPT.Colunas("qtdRecolhimento").Visible = True
                Me.dgInstauracoesGPT.Colunas("qtdHomologado").Visible = True

                Me.dgInstauracoesGPT.Colunas("percentual").Visible = True

                Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").Visible = False
                Me.dgInstauracoesGPT.ItemMenu("btnRequerimentos").Visible = True
            Else
                Me.dgInstauracoesGPT.Colunas("dthInstauracao").Visible = True
                Me.dgInstauracoesGPT.Colunas("qtdAptoTotal").Visible = True
                Me.dgInstauracoesGPT.Colunas("nroPercentualPrevisto").Visible = True
                Me.dgInstauracoesGPT.Colunas("qtdInstaurados").Visible = True

                Me.dgInstauracoesGPT.Colunas("mesAno").Visible = False
                Me.dgInstauracoesGPT.Colunas("qtdRecolhimento").Visible = False
                Me.dgInstauracoesGPT.Colunas("qtdHomologado").Visible = False
                Me.dgInstauracoesGPT.Colunas("percentual").Visible = False

                Me.dgInstauracoesGPT.ItemMenu("btnRelatorio").Visible = True
                Me.dgInstauracoesGPT.ItemMenu("btnRequerimentos").Visible = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets bValida to True only when no error was registered in prValidacao; if an exception is
    ''' thrown, bValida keeps the value it came in with.
    ''' </summary>
    Private Sub dgInstauracoesGPT_BotaoLocalizarValida(ByRef bValida As Boolean) Handles dgInstauracoesGPT.Valida
        Me.prValidacao.Clear()

        ' A date that is empty or fails to parse leaves its variable at the default Date value.
        Dim DtIni, DtFinal As Date

        Try
            If (Me.prTipoInstauracao.SelectedIndex = -1) Then Me.prValidacao.SetError(Me.prTipoInstauracao, "Selecione o Tipo de Instauração.")

            'Valida Data Inicial
            If Me.prDtInicial.Text.Trim = String.Empty Then
                Me.prValidacao.SetError(Me.prDtInicial, "Data Inicial deve ser informada.")
            Else
                If Not Date.TryParse(Me.prDtInicial.TextMask.Trim, DtIni) Then
                    Me.prValidacao.SetError(Me.prDtInicial, "Data Inicial inválida.")
                Else
                    ' GPT-38 - ajuste da data para considerar apenas documentação válida (documentação da produção).
                    If Me.prTipoInstauracao.Value = 2 Then
                        If CGpnGen.PegaAmbiente() = 0 AndAlso DtIni < #6/11/2016# Then Me.prValidacao.SetError(Me.prDtInicial, "Data Inicial não pode ser inferior a 11/06/2016.")
                    End If

                    If Me.prTipoInstauracao.Value = 1 Then
                        If CGpnGen.PegaAmbiente() = 0 AndAlso DtIni < #6/6/2015# Then Me.prValidacao.SetError(Me.prDtInicial, "Data Inicial não pode ser inferior a 06/06/2015.")
                    End If
                End If
            End If

            'Valida Data Final
            If Me.prDtFinal.Text.Trim = String.Empty Then
                Me.prValidacao.SetError(Me.prDtFinal, "Data Final deve ser informada.")
            Else
                If Not Date.TryParse(Me.prDtFinal.TextMask.Trim, DtFinal) Then
                    Me.prValidacao.SetError(Me.prDtFinal, "Data Final inválida.")

                Else
                    ' GPT-38 - ajuste da data para considerar apenas documentação válida (documentação da produção).
                    If Me.prTipoInstauracao.Value = 2 Then
                        If CGpnGen.PegaAmbiente() = 0 AndAlso DtFinal > #4/8/2017# Then Me.prValidacao.SetError(Me.prDtFinal, "Data Final não pode ser superior a 08/04/2017.")
                    End If

                    If Me.prTipoInstauracao.Value = 1 Then
                        If CGpnGen.PegaAmbiente() = 0 AndAlso DtFinal > #3/12/2016# Then Me.prValidacao.SetError(Me.prDtFinal, "Data Final não pode ser superior a 12/03/2016.")
                    End If
                End If
            End If

            ' This comparison only shows a notice; it registers no error, so it does not change
            ' bValida.
            If DtIni > DtFinal Then
                FunGen.Aviso("Data Final não pode ser menor que a Data Inicial.", Me.prDtInicial)
            End If

            bValida = Not (prValidacao.Count > 0)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Each AppendLine(vbNewLine) writes two line breaks, leaving a blank line between the type and
    ''' the dates in the grid's criteria bar.
    ''' </summary>
    Private Sub AjustaCriterios()
        Try
            Dim sInfoMsg As New System.Text.StringBuilder
            sInfoMsg.AppendLine(vbNewLine)
            sInfoMsg.AppendLine("Tipo de Instauração: " & Me.prTipoInstauracao.Text)
            sInfoMsg.AppendLine(vbNewLine)
            sInfoMsg.AppendLine("Data Inicial: " & Me.prDtInicial.TextMask)
            sInfoMsg.AppendLine("Data Final: " & Me.prDtFinal.TextMask)
            sInfoMsg.AppendLine(vbNewLine)

            Me.dgInstauracoesGPT.BarraCriteriosInfoMsg = sInfoMsg.ToString
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dgInstauracoesGPT_ItemMenuClicado(ByRef sToolName As String) Handles dgInstauracoesGPT.MenuClick
        Try
            ' Tool names other than these two are ignored.
            Select Case sToolName
                Case "btnRelatorio" : GeraRelatorio()
                Case "btnRequerimentos" : ListaRequerimentos()
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
