''' <summary>
''' Shows four counts returned by the GpnRelatorios service's relCondutoresSuspensosCassados call.
''' Pesquisa runs once when the form is built and again on each prAtualizar click. Each run opens a
''' client, sends an empty request, fills the four displays and closes the client.
''' </summary>
Public Class frmQuantCondSuspCass

    Public Sub New()
        ' This call is required by the windows form designer.
        InitializeComponent()
        ' Runs after InitializeComponent so the controls already exist, and any service error
        ' escapes the constructor.
        Pesquisa()
    End Sub

    Private Sub Pesquisa()
        ' Starts as Nothing so that Finally can still pass it to FechaCliente when construction
        ' fails.
        Dim svc As ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient = Nothing
        Try
            svc = New ZALVORO.GpnRelatoriosWS.GpnRelatoriosRNImplClient(ZALVORO.CGpnGen.GetBind, ZALVORO.CGpnGen.GetEndpointAddress("GpnRelatorios"))
            ZALVORO.CGpnGen.gSubSetaDadosSessao(svc)
            Dim lRelQuant As New ZALVORO.GpnRelatoriosWS.relCondutoresSuspensosED

            lRelQuant = svc.relCondutoresSuspensosCassados(lRelQuant)

            ' On a Nothing reply, the displays keep their previous values.
            If Not lRelQuant Is Nothing Then
                prCondSuspensos.TextValor = lRelQuant.qtdCondSuspensos
                prCondSuspensosCumprindo.TextValor = lRelQuant.qtdCondSuspensosCumprindo
                prCondCassados.TextValor = lRelQuant.qtdCondCassados
                prCondCassadosCumprindo.TextValor = lRelQuant.qtdCondCassadosCumprindo
            End If

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        Finally
            ' Runs on both success and failure.
            ZALVORO.CGpnGen.FechaCliente(svc)
        End Try

    End Sub

    Private Sub prAtualizar_Click_1(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles prAtualizar.Click

        Try

            Pesquisa()

        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Sub
End Class
