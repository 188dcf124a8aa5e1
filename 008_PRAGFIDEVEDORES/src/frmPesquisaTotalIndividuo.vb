' Looks up a debtor's total debts by CPF or CNPJ through the GfiTotalDevedor web service and lists
' them by debt type, then opens a detail form for the selected row. The user picks the document
' type, which sets up the number field, or fills both from the debtor selection form. The list's
' locate event runs the search and keeps the result in devedorEDWS. HabilitarBotoes enables the
' details item by debt type and permission. MenuClick reads the number and name from devedorEDWS,
' so a search must come first.
Imports JalsaRia.CFuncoes
Imports JalsaRia.CFunGen
Imports PRAGFIDEVEDORES.GfiTotalDevedorWS

Public Class frmPesquisaTotalIndividuo

    ''' <summary>
    ''' Reset to a new empty object at the start of each search, and set to whatever the service
    ''' returns, which may be Nothing.
    ''' </summary>
    Private devedorEDWS As devedorED

    Public Sub New()
        InitializeComponent()
        Try
            Me.PrLista1.SetTrataBD(goTrataBD)
            ' Value 1 means CPF and value 2 means CNPJ; every branch on prDocumento.Value below
            ' relies on this pairing.
            prDocumento.AddItem("CPF|1", -1)
            prDocumento.AddItem("CNPJ|2", -1)
            prDocumento.SelectedIndex = -1 'Nenhum item deve vir selecionado.
            btnSelecionaDev.Enabled = goGeral.PossuiPerm("GFI", "DEV-CON", "", Nothing)
            ' The list is still empty here, so this disables the details item.
            Call HabilitarBotoes()
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub prDocumento_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles prDocumento.SelectedIndexChanged
        Try
            ' Cleared on every change so a number typed under one document type is not carried
            ' over to the other.
            Me.cboDoc.Text = String.Empty
            Me.cboDoc.Enabled = True
            ' CPF and CNPJ use separate history keys so earlier entries of one type are not
            ' offered for the other.
            If Me.prDocumento.Value = 1 Then
                cboDoc.LabelText = "CPF:"
                cboDoc.ChaveHistorico = "cboGFICPF"
                cboDoc.UsarHistorico = True
            ElseIf Me.prDocumento.Value = 2 Then
                cboDoc.LabelText = "CNPJ:"
                cboDoc.ChaveHistorico = "cboGFICGC"
                cboDoc.UsarHistorico = True
            Else
                ' Any other value, such as no selection, disables input and history.
                Me.cboDoc.Enabled = False
                cboDoc.LabelText = "Nº Doc.:"
                cboDoc.ChaveHistorico = ""
                cboDoc.UsarHistorico = False
            End If
            Me.cboDoc.Refresh()
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub btnSelecionaDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecionaDev.Click
        Try
            Dim oFormDev As New frmSelecionaDevedor
            Dim devedorED As PRAGFIDEVEDORES.GfiDevedorWS.devedorED = oFormDev.CarregaForm
            If Not devedorED Is Nothing Then
                ' tpPessoa 1 or 2 sets the matching document type; any other value keeps the
                ' current type but still fills the number.
                If devedorED.tpPessoa = 1 Then
                    Me.prDocumento.Value = 1
                ElseIf devedorED.tpPessoa = 2 Then
                    Me.prDocumento.Value = 2
                End If

                ' Set after the type, because changing the type runs the handler that clears
                ' cboDoc.
                Me.cboDoc.Text = CStr(devedorED.nroCpfCgc)
            End If

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_BotaoLocalizarEnvia() Handles PrLista1.BotaoLocalizarEnvia
        Dim svcGfiTotalDevedor As GfiTotalDevedorRNImplClient = Nothing
        Try
            ' A new client per search, closed in Finally, which also runs on the early Exit Sub
            ' below.
            svcGfiTotalDevedor = New GfiTotalDevedorRNImplClient(GetBind, GetEndpointAddress("GfiTotalDevedor"))
            gSubSetaDadosSessao(svcGfiTotalDevedor)
            devedorEDWS = New devedorED
            Me.PrLista1.LimpaLista()
            ' The criteria bar shows the formatted document before the input is checked.
            Me.PrLista1.BarraCriteriosInfoMsg = Me.prDocumento.Text & ": " & goFisJur.FormataCPFCGC(Me.prDocumento.Value, Me.cboDoc.Text, System.Reflection.Missing.Value, False)

            txtNome.Text = ""
            Dim cpfCGC As String = cboDoc.Text
            Dim nroNum As Long = 0
            ' Both tests always run because Or does not short-circuit. Text such as
            ' "123.456.789-01" fails TryParse and is rejected, while "12345678901" passes.
            If Not Long.TryParse(cpfCGC, nroNum) Or Trim(cboDoc.Text).Equals("") Then
                goGeral.FunGen.Aviso("Preencha o campo CPF/CNPJ corretamente", Nothing)
                Exit Sub
            End If

            devedorEDWS.nroCpfCgc = CLng(cboDoc.Text)
            ' The Specified flag is needed, or the serializer leaves nroCpfCgc out of the request.
            devedorEDWS.nroCpfCgcSpecified = True

            goGeral.MTM.ZeraTimeoutBloqueio()
            devedorEDWS = svcGfiTotalDevedor.pesquisaTotalDevedor(devedorEDWS)
            ' A Nothing reply leaves the list empty and shows no message.
            If Not devedorEDWS Is Nothing Then
                Me.txtNome.Text = devedorEDWS.nome
                PrLista1.BarraCriteriosInfoMsg &= vbNewLine & txtNome.Text
                If Not devedorEDWS.listaTpDebitoED Is Nothing Then
                    Me.PrLista1.AddElemento(devedorEDWS.listaTpDebitoED, True)
                    PrLista1.AjustaColunas()
                Else
                    goGeral.FunGen.Aviso("CPF/CGC sem débitos.", Nothing)
                End If
            End If
            ' Skipped on the early exit, so the details item keeps its previous state.
            Call HabilitarBotoes()
        Catch ex As Exception
            Call TrataErro(ex)
        Finally
            FechaCliente(svcGfiTotalDevedor)
        End Try
    End Sub

    Private Sub HabilitarBotoes()
        Try
            ' With no selected row the details item stays disabled.
            If Not PrLista1.ItemEDSelecionado Is Nothing Then

                Dim tpDebito As Integer = PrLista1.ItemEDSelecionado.tpDebito

                ' Types 1–3, 4–5 and 6–7 each need their own permission. For example, tpDebito 5
                ' checks DEV-MUL-CON. Any other type disables the item.
                If tpDebito = 1 Or tpDebito = 2 Or tpDebito = 3 Then
                    PrLista1.ItemMenu("btnDetalhes").Enabled = goGeral.PossuiPerm("GFI", "DEV-DEP-CON", "", Nothing)
                ElseIf tpDebito = 4 Or tpDebito = 5 Then
                    PrLista1.ItemMenu("btnDetalhes").Enabled = goGeral.PossuiPerm("GFI", "DEV-MUL-CON", "", Nothing)
                ElseIf tpDebito = 6 Or tpDebito = 7 Then
                    PrLista1.ItemMenu("btnDetalhes").Enabled = goGeral.PossuiPerm("GFI", "DEV-LEI-CON", "", Nothing)
                Else
                    PrLista1.ItemMenu("btnDetalhes").Enabled = False
                End If


            Else
                PrLista1.ItemMenu("btnDetalhes").Enabled = False
            End If
        Catch ex As Exception
            'exceção provocada intencialmente, devido a problema de processando em outro programa.
            'Ao clicar em Ok da mensagem deve ser fechada essa tela.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrLista1_HabilitaItensMenuLista() Handles PrLista1.HabilitaItensMenuLista
        Try
            Call HabilitarBotoes()
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Select Case texto
                Case "btnDetalhes"
                    Dim tpDebito As tpDebitoED

                    ' Relies on a selected row, since HabilitarBotoes enables this item only when
                    ' one exists.
                    tpDebito = PrLista1.ItemEDSelecionado

                    If tpDebito.tpDebito = 1 Or tpDebito.tpDebito = 2 Or tpDebito.tpDebito = 3 Then
                        ' The number and name come from the last search, and the document type
                        ' comes from the current selection.
                        Dim oFrmListaDividaDeposito As New frmListaDividaDeposito(tpDebito.dthApuracao, tpDebito.tpDebito, devedorEDWS.nroCpfCgc, devedorEDWS.nome, Me.prDocumento.Value)
                        oFrmListaDividaDeposito.Text = "Detalhes da Divida do CRD"
                        oFrmListaDividaDeposito.ShowDialog()
                    ElseIf tpDebito.tpDebito = 4 Or tpDebito.tpDebito = 5 Then
                        Dim limit As Integer = 0
                        Dim start As Integer = 0
                        Dim totalpag As Integer = 0
                        Dim oFrmListaDividaMulta As New frmListaDividaMulta
                        oFrmListaDividaMulta.CarregaForm(tpDebito.dthApuracao, tpDebito.tpDebito, devedorEDWS.nroCpfCgc, devedorEDWS.nome, Me.prDocumento.Value)
                        oFrmListaDividaMulta.Text = "Detalhes da Divida de Multas"
                        oFrmListaDividaMulta.ShowDialog()
                    ElseIf tpDebito.tpDebito = 6 Or tpDebito.tpDebito = 7 Then
                        Dim oFrmListaDividaLeilao As New frmListaDividaLeilao
                        ' The auction form is shown only when CarregaForm returns True, unlike the
                        ' fines form above, which is always shown.
                        If oFrmListaDividaLeilao.CarregaForm(tpDebito.dthApuracao, tpDebito.tpDebito, devedorEDWS.nroCpfCgc, devedorEDWS.nome, Me.prDocumento.Value) Then
                            oFrmListaDividaLeilao.Text = "Detalhes da Divida de Leilão"
                            oFrmListaDividaLeilao.ShowDialog()
                        End If
                    End If

            End Select

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub
End Class
