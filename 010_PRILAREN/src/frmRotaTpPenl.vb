Public Class frmRotaTpPenl

    Private mbOK As Boolean

    Public Function CarregaForm() As Boolean

        Try

            goGeral.ShowForm(Me, True)

            Return mbOK

        Catch err As Exception
            ' Rethrows with the same message and keeps the caught exception as InnerException.
            Throw New Exception(err.Message, err)
        End Try

    End Function

    Public Sub New()
        MyBase.New()
        mbOK = False
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Try

            ' Only OK sets this to True; closing any other way leaves False for CarregaForm to
            ' return.
            mbOK = True

            Me.Close()

        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try

    End Sub
End Class
