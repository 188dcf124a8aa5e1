' Shows the debts of one depositor for a given assessment date and debit type. The constructor
' fills the header fields and builds the criteria bar text from them. It then queries the deposit
' service once and loads each returned record into the list with two computed totals. Selecting a
' row enables the details menu item, which opens the process statement through the PRACRDVei
' module. The service client is closed in the Finally block, so it is released even when the query
' fails.
Option Explicit On

Imports JalsaRia

Public Class frmListaDividaDeposito

    Sub New(ByVal dtApuracao As Date, ByVal tpDebito As Integer, ByVal nroCpfCnpj As Long, ByVal nome As String, ByVal tpDocumento As Integer)
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
        Dim clnDeposito As GfiDepositoDevedorWS.GfiDepositoDevedorRNImplClient = Nothing
        Try
            ' Session data is set on the new client before any service call is made with it.
            clnDeposito = New GfiDepositoDevedorWS.GfiDepositoDevedorRNImplClient(Modulo.GetBind(), Modulo.GetEndpointAddress("GfiDepositoDevedor"))
            Modulo.gSubSetaDadosSessao(clnDeposito)
            Dim propLista As New GfiDepositoDevedorWS.propriedadesLista
            Dim edDeposito As New GfiDepositoDevedorWS.depositoDevedorED

            Me.prNomeDeposito.Text = nome

            ' Only 2 selects the TextCGC mask; any other value, including unexpected ones, falls
            ' back to TextCPF.
            If (tpDocumento = 2) Then
                prCpfCnpj.TipoDocumento = JalsaRia.enumTipoDocumento.TextCGC
            Else
                prCpfCnpj.TipoDocumento = JalsaRia.enumTipoDocumento.TextCPF
            End If
            Me.prCpfCnpj.Text = CType(Modulo.goGeral.ObjFisJur, ObveTra.CFisJur).FormataCPFCGC(CShort(tpDocumento), CStr(nroCpfCnpj))
            Me.prTipoDebito.Text = goTrataBD.DescrDominio("TIPO_DEBITO", tpDebito)
            Me.prDataApuracao.Text = CStr(dtApuracao)

            Dim gcBarraCriterio As New System.Text.StringBuilder
            gcBarraCriterio.AppendLine(Me.prNomeDeposito.LabelText & Space(1) & Me.prNomeDeposito.Text)
            ' TextMask is used so the criteria bar shows the document formatted rather than the
            ' raw number.
            gcBarraCriterio.AppendLine(Me.prCpfCnpj.LabelText & Space(1) & Me.prCpfCnpj.TextMask)
            gcBarraCriterio.AppendLine(Me.prTipoDebito.LabelText & Space(1) & Me.prTipoDebito.Text)
            gcBarraCriterio.AppendLine(Me.prDataApuracao.LabelText & Space(1) & Me.prDataApuracao.TextMask)

            Me.PrLista1.BarraCriteriosInfoMsg = gcBarraCriterio.ToString()

            ' Each Specified flag must be True, or the serialized request omits that filter value.
            edDeposito.dtApuracao = dtApuracao
            edDeposito.dtApuracaoSpecified = True
            edDeposito.tpDebito = CType(tpDebito, Short)
            edDeposito.tpDebitoSpecified = True
            edDeposito.nroCpfCgc = nroCpfCnpj
            edDeposito.nroCpfCgcSpecified = True

            Modulo.goGeral.MTM.ZeraTimeoutBloqueio()
            Dim depositoDevedor As GfiDepositoDevedorWS.depositoDevedorED()
            depositoDevedor = clnDeposito.lista(edDeposito, propLista)

            ' An empty array is not Nothing, so it adds no rows and shows no warning.
            If depositoDevedor IsNot Nothing Then
                Dim i As Integer = 0
                ' The edDeposito variable is reused as the loop variable, and i tracks the row
                ' index in the same order as AddElemento.
                For Each edDeposito In depositoDevedor
                    Me.PrLista1.AddElemento(edDeposito, True)
                    ' Collectable is removal plus daily charges up to 30 days, e.g. 100 + 50 =
                    ' 150.
                    Me.PrLista1.AdicionaRegistro("vlrCobravel", i, FormatCurrency(edDeposito.vlrRemocao + edDeposito.vlrDiariaAte30dias, 2))
                    ' The total adds the 31–90 and over-90-day charges, e.g. 150 + 20 + 10 = 180.
                    Me.PrLista1.AdicionaRegistro("vlrTotalDevedor", i, FormatCurrency(edDeposito.vlrRemocao + edDeposito.vlrDiariaAte30dias + edDeposito.vlrDiariaAte90dias + edDeposito.vlrDiariaMais90dias, 2))
                    i += 1
                Next
                Me.PrLista1.AjustaColunas()
            Else
                goGeral.FunGen.Aviso("Nenhum registro encontrado")
            End If

        Catch ex As Exception
            CFunGen.TrataErro(ex)
        Finally
            Modulo.FechaCliente(clnDeposito)
        End Try
    End Sub

    ''' <summary>
    ''' Only btnDetalhes is handled, and it does nothing while no row is selected.
    ''' </summary>
    Private Sub PrLista1_MenuClick(ByRef texto As String) Handles PrLista1.MenuClick
        Try
            Select Case texto
                Case "btnDetalhes"
                    If Me.PrLista1.ItemEDSelecionado IsNot Nothing Then
                        ' The PRACRDVei module is looked up twice, once to check that it loaded
                        ' and once to call it.
                        If Modulo.goGeral.PegaAutoModulo("PRACRDVei") IsNot Nothing Then
                            Modulo.goGeral.PegaAutoModulo("PRACRDVei").CEspecifica.SubfrmProcExtratoNovo(Me.PrLista1.ItemEDSelecionado.nroProcesso)
                        Else
                            Modulo.goGeral.FunGen.Aviso("Não consegui carregar o automódulo PRACRDVei")
                        End If
                    End If
            End Select
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Keeps the details item enabled only while a row is selected, so MenuClick always has an item
    ''' to open.
    ''' </summary>
    Private Sub PrLista1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrLista1.SelectionChanged
        Try
            If Me.PrLista1.ItemEDSelecionado IsNot Nothing Then
                Me.PrLista1.ItemMenu("btnDetalhes").Enabled = True
            Else
                Me.PrLista1.ItemMenu("btnDetalhes").Enabled = False
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Sub
End Class
