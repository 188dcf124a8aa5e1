''' <summary>
''' Form whose constructor, once InitializeComponent has built the embedded list control, passes
''' oCondutor to its Atualizar and rethrows any failure wrapped with the same message.
''' </summary>
Public Class frmListaCumprimentoPena

    Public Sub New(ByVal oCondutor As ZALVORO.GpnCondutorWS.condutorGpnED)

        InitializeComponent()

        Try
            UcListaCumprimentoPena1.Atualizar(oCondutor)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
