' Shows a list of records from the GfiLeilaoDevedor web service for one document number, debit
' type and date. CarregaForm stores the caller's values in private fields and then calls
' Localizar, which reads those fields to fill the header, the criteria text and the search
' request. Once the list is loaded, menu clicks open details for the selected row in the
' PRACrdLeiloes auto-module or run the search again. Selection changes switch the details button
' on or off.
Imports JalsaRia

Public Class frmListaDividaLeilao

    ''' <summary>
    ''' The fields must be set before Localizar runs, because it reads nothing else. Any failure is
    ''' rethrown to the caller with the same message.
    ''' </summary>
    Public Function CarregaForm(ByVal pDtApuracao As DateTime, ByVal pTpDebito As Integer, ByVal pNroCpfCnpj As Long, ByVal pNome As String, ByVal pTpDocumento As Integer) As Boolean
        Try
            dtApuracao = pDtApuracao
            tpDebito = pTpDebito
            nroCpfCnpj = pNroCpfCnpj
            nome = pNome
            tpDocumento = pTpDocumento
            Call Localizar(False)
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#Region " Declarations Privadas "

    Private dtApuracao As DateTime
    Private tpDebito As Integer
    Private nroCpfCnpj As Long
    Private nome As String
    Private tpDocumento As Integer

#End Region

#Region " Localizar "
    ''' <summary>
    ''' The service client is created for each search and closed in Finally, even when the search
    ''' throws.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Dim ws As GfiLeilaoDevedorWS.GfiLeilaoDevedorRNImplClient = Nothing
        Try
            Dim eleED As GfiLeilaoDevedorWS.leilaoDevedorED
            Dim eleEDs As GfiLeilaoDevedorWS.leilaoDevedorED()

            ws = New GfiLeilaoDevedorWS.GfiLeilaoDevedorRNImplClient(Modulo.GetBind, Modulo.GetEndpointAddress("GfiLeilaoDevedor"))
            gSubSetaDadosSessao(ws)

            eleED = New GfiLeilaoDevedorWS.leilaoDevedorED

            prNomeDeposito.Text = nome

            ' A tpDocumento of 2 selects the TextCGC mask and any other value selects TextCPF. The
            ' same value, cast to Short, also chooses the formatting done by FormataCPFCGC.
            If tpDocumento = 2 Then
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCGC
            Else
                prCpfCnpj.TipoDocumento = enumTipoDocumento.TextCPF
            End If
            prCpfCnpj.Text = goGeral.ObjFisJur.FormataCPFCGC(CShort(tpDocumento), CStr(nroCpfCnpj), , False)
            prTipoDebito.Text = goTrataBD.DescrDominio("TIPO_DEBITO", tpDebito)
            prDataApuracao.Text = CStr(dtApuracao)

            Dim sb As New System.Text.StringBuilder

            ' Masked fields use TextMask, so the criteria bar shows the formatted CPF/CNPJ and
            ' date rather than the raw text.
            sb.AppendLine(prNomeDeposito.LabelText & Space(1) & prNomeDeposito.Text)
            sb.AppendLine(prCpfCnpj.LabelText & Space(1) & prCpfCnpj.TextMask)
            sb.AppendLine(prTipoDebito.LabelText & Space(1) & prTipoDebito.Text)
            sb.AppendLine(prDataApuracao.LabelText & Space(1) & prDataApuracao.TextMask)

            PrLista1.BarraCriteriosInfoMsg = sb.ToString


            ' Each value is paired with its Specified flag set to True, which is how the generated
            ' proxy is told to send that optional field.
            eleED.dtApuracao = dtApuracao
            eleED.dtApuracaoSpecified = True
            eleED.tpDebito = CShort(tpDebito)
            eleED.tpDebitoSpecified = True
            eleED.nroCpfCgc = nroCpfCnpj
            eleED.nroCpfCgcSpecified = True

            goGeral.MTM.ZeraTimeoutBloqueio()
            eleEDs = ws.lista(eleED, Nothing)

            ' When the service returns Nothing, a notice is shown and the list is left unchanged.
            If Not eleEDs Is Nothing Then
                Dim iSel As Integer = 0
                PrLista1.AddElemento(eleEDs, True)
                PrLista1.AjustaColunas()
            Else
                Call goGeral.FunGen.Aviso("Nenhum registro encontrado", Nothing)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            FechaCliente(ws)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' texto holds the name of the clicked menu item. Errors are handled here by TrataErro rather
    ''' than passed on.
    ''' </summary>
    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Select Case texto
                Case "btnDetalhes"
                    If Not goGeral.PegaAutoModulo("PRACrdLeiloes") Is Nothing Then
                        If Not PrLista1.ItemEDSelecionado Is Nothing Then
                            ' The selected row's nroLeilao and nroVeiculo are passed to the
                            ' auto-module as strings.
                            goGeral.PegaAutoModulo("PRACrdLeiloes").CEspecifica.CarregaLeilaoVeicDetalhes(CStr(PrLista1.ItemEDSelecionado.nroLeilao), CStr(PrLista1.ItemEDSelecionado.nroVeiculo))
                        End If
                    Else
                        Call goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRACrdLeiloes", Nothing)
                    End If
                Case "btnRodape"
                    Call Localizar(True)
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enables btnDetalhes only while a row is selected.
    ''' </summary>
    Private Sub PrLista1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista1.SelectionChanged
        Try
            If Not PrLista1.ItemEDSelecionado Is Nothing Then
                PrLista1.ItemMenu("btnDetalhes").Enabled = True
            Else
                PrLista1.ItemMenu("btnDetalhes").Enabled = False
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
