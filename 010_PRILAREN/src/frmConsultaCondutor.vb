Public Class frmConsultaCondutor
    Private mbModal As Boolean = False

    Public Sub New(ByVal condutorED As ZALVORO.GpnCondutorWS.condutorGpnED)
        Dim Detalhes As ucConsultaCondutor

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try

            Detalhes = New ucConsultaCondutor(True, condutorED, False, "")
            ' The form takes the control's designed size first (Mono grows it only to the control's
            ' minimum): GrowOnly lets it enlarge to fit the docked control but never shrink.
            Me.ClientSize = Detalhes.Size
            Detalhes.Dock = DockStyle.Fill
            Me.AutoSize = True
            Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            Me.Controls.Add(Detalhes)

        Catch ex As Exception
            ' On error the form is still created, without the details control.
            JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub

    Public Sub CarregaForm(ByVal bModal)

        Try
            mbModal = bModal
            goGeral.ShowForm(Me, bModal)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Class
