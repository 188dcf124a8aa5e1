' A dialog that asks the user to pick a reason for changing a judgment. The constructor loads the
' active reasons from a web service, sorted by description, and fills the combo box. It throws if
' the service returns nothing or an empty list. CarregaForm keeps the caller's judgment object and
' shows the form. It returns whether OK wrote the chosen reason id onto that object.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.ServiceModel

Public Class frmSelMotAltJulg

    Private mbOK As Boolean
    Private moJulgED As ZALVORO.GpnJulgamentoWS.julgamentoED

    ''' <summary>
    ''' Returns False unless the OK handler ran to completion, because mbOK is only set True there.
    ''' moJulgED is assigned before ShowForm since the handler writes into it.
    ''' </summary>
    Public Function CarregaForm(ByRef oJulgED As ZALVORO.GpnJulgamentoWS.julgamentoED) As Boolean
        Try
            moJulgED = oJulgED

            goGeral.ShowForm(Me, True)

            Return mbOK
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Function

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim oRNGPNMotAltJulg As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImplClient = Nothing

        Try

            'Instanciar a regra de negócios
            oRNGPNMotAltJulg = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnMotivoAlteracaoJulgamento"))
            ' Session data is applied to the client before lista is called on it.
            ZALVORO.CGpnGen.gSubSetaDadosSessao(oRNGPNMotAltJulg)

            'Criando objetos DTO e ED para recuperar os dados
            Dim oPropriedadesLista As New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.propriedadesLista
            oPropriedadesLista.ordenacao = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.ordem(0) {}
            oPropriedadesLista.ordenacao(0) = New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.ordem
            oPropriedadesLista.ordenacao(0).propriedade = "descricao"
            oPropriedadesLista.ordenacao(0).crescente = True

            Dim oMotAltJulgED As New ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED
            'se quisermos caregar apenas ativos
            oMotAltJulgED.indAtivo = "S"

            Dim oMotAltJulgEDArray As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.motivoAlteracaoJulgamentoED() = oRNGPNMotAltJulg.lista(oMotAltJulgED, oPropriedadesLista)

            If Not oMotAltJulgEDArray Is Nothing Then
                If oMotAltJulgEDArray.Length > 0 Then
                    cboMotivo.AddItem(oMotAltJulgEDArray)
                Else
                    Throw New Exception("A pesquisa de motivos de alteração de julgamento retornou uma lista vazia.")
                End If
            Else
                Throw New Exception("A pesquisa de motivos de alteração de julgamento retornou um objeto nulo.")
            End If

        Catch oExcept As Exception

            Throw New Exception(oExcept.Message, oExcept)

        Finally

            ' Runs on success and on failure, so the client is closed even when the list comes
            ' back empty or null.
            ZALVORO.CGpnGen.FechaCliente(oRNGPNMotAltJulg)

        End Try

    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Try

            If cboMotivo.SelectedIndex < 0 Then
                goGeral.FunGen.Aviso("Motivo de Alteração é obrigatório.", Nothing)
                Exit Sub
            End If

            moJulgED.nroIntMotAltJulg = CInt(cboMotivo.Value)
            ' The Specified flag is set alongside the value so the id counts as provided.
            moJulgED.nroIntMotAltJulgSpecified = True

            mbOK = True

            Me.Close()

        Catch oExcept As Exception

            ' Errors are handled here instead of rethrown; mbOK stays False if the assignment
            ' failed.
            JalsaRia.CFunGen.TrataErro(oExcept)

        End Try

    End Sub
End Class
