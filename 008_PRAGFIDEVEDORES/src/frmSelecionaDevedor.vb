' Shows a modal list of debtors fetched from the GfiDevedor web service in name order and returns
' the one the user confirms. CarregaForm loads the first page, blocks on ShowDialog, then returns
' moDevedorEDWS, which is only set by the OK handler and otherwise stays Nothing. AtualizaLista
' fills PrLista1 in pages of 200, using miQtdInicial as the offset it shares across calls. The
' footer button reaches AtualizaLista(True) through MenuClick to append the next page.
Imports JalsaRia
Imports ObveTra
Public Class frmSelecionaDevedor
    Private moDevedorEDWS As GfiDevedorWS.devedorED
    Private miQtdInicial As Integer = 0

    Public Function CarregaForm() As GfiDevedorWS.devedorED
        Try

            AtualizaLista(False)
            Me.ShowDialog()

            Return moDevedorEDWS

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub AtualizaLista(ByVal bMais As Boolean)
        Dim oDevedorProxy As GfiDevedorWS.GfiDevedorRNImplClient = Nothing
        Try

            oDevedorProxy = New GfiDevedorWS.GfiDevedorRNImplClient(Modulo.GetBind, Modulo.GetEndpointAddress("GfiDevedor"))
            Modulo.gSubSetaDadosSessao(oDevedorProxy)
            Dim oDevedor As New GfiDevedorWS.devedorED
            Dim oPropriedades As New GfiDevedorWS.propriedadesLista
            Dim iLinha As Integer = 0

            If bMais = True Then
                ' Advances the offset by one page, so the first extra request asks for rows 200 to
                ' 399 and the next for rows 400 to 599.
                miQtdInicial += 200
            Else
                miQtdInicial = 0
            End If

            Dim oOrdem() As GfiDevedorWS.ordem
            ReDim oOrdem(0)
            oOrdem(0) = New GfiDevedorWS.ordem
            oOrdem(0).propriedade = "nome"
            oOrdem(0).crescente = True

            ' Row indexes start at the offset, so a later page is written after the earlier rows
            ' instead of over rows 0 to 199.
            iLinha = miQtdInicial
            oPropriedades.primeiro = miQtdInicial
            oPropriedades.quantidade = 200
            oPropriedades.ordenacao = oOrdem

            goGeral.MTM.ZeraTimeoutBloqueio()

            Dim aDevedor() As GfiDevedorWS.devedorED = oDevedorProxy.listaPorDtApuracaoTotalDevedor(oDevedor, oPropriedades)
            If Not aDevedor Is Nothing Then
                For Each oDevedor In aDevedor
                    PrLista1.AdicionaRegistro("nome", iLinha, oDevedor.nome)
                    ' A tpPessoa of 1 is labelled CPF and any other value CNPJ.
                    If oDevedor.tpPessoa = 1 Then
                        PrLista1.AdicionaRegistro("documento", iLinha, "CPF: " & goFisJur.FormataCPFCGC(oDevedor.tpPessoa, oDevedor.nroCpfCgc.ToString))
                    Else
                        PrLista1.AdicionaRegistro("documento", iLinha, "CNPJ: " & goFisJur.FormataCPFCGC(oDevedor.tpPessoa, oDevedor.nroCpfCgc.ToString))
                    End If

                    ' Keeps the whole record on its row so the OK handler can return it through
                    ' ItemEDSelecionado.
                    PrLista1.ItemED(iLinha) = oDevedor

                    iLinha += 1
                Next
                ' A full page of 200 means more rows may exist, so the footer stays enabled; a
                ' page of 137 disables it.
                If aDevedor.Count = 200 Then
                    PrLista1.BotaoRodapeEnable = True
                Else
                    PrLista1.BotaoRodapeEnable = False
                End If
            Else
                PrLista1.BotaoRodapeEnable = False
            End If

            PrLista1.AjustaColunas()


        Catch ex As Exception
            ' Rethrows wrapped, so the caller's handler reports the failure.
            Throw New Exception(ex.Message, ex)
        Finally
            ' Runs on success and on failure, so the proxy is closed either way.
            Modulo.FechaCliente(oDevedorProxy)
        End Try
    End Sub

    Private Sub prOK_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        Try
            ' With nothing selected, warns and leaves the dialog open.
            If PrLista1.LinhasSelecionadas.Count = 0 Then
                goGeral.FunGen.Aviso("Selecione um devedor na lista!")
                Exit Sub
            End If

            moDevedorEDWS = PrLista1.ItemEDSelecionado

            Close()

        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            If texto.Equals("btnRodape") Then
                AtualizaLista(True)
            End If
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
