''' <summary>
''' Modal confirmation dialog: Show sets the message and caption, blocks on ShowDialog, then returns
''' the Result that the clicked button stored, or Cancelar if the window closes another way.
''' </summary>
Public Class ConfirmacaoDialog

    Enum OpcoesBotao As Integer
        Anular = 1
        IncluirAnular = 2
    End Enum

    Enum Result As Integer
        Incluir = 1
        Anular = 2
        Cancelar = 3
    End Enum

    ''' <summary>
    ''' This field is shared by every instance, so Show resets it on each call to keep an earlier
    ''' answer from leaking into the next one.
    ''' </summary>
    Private Shared mResult As Result
    
    Public Overloads Function Show(ByVal text As String, ByVal caption As String, ByVal opcoes As OpcoesBotao) As Result
        mResult = Result.Cancelar
        lbltext.Text = text
        Me.Text = caption
        ' With OpcoesBotao.Anular only the annul and cancel buttons stay visible, so Show cannot
        ' return Incluir.
        Me.btnIncluirConsistente.Visible = (opcoes = OpcoesBotao.IncluirAnular)
        Me.ShowDialog()
        Return mResult
    End Function

    Private Sub btnIncluirConsistente_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirConsistente.Click
        mResult = Result.Incluir
        Me.Close()
    End Sub

    Private Sub btnIncluirAnulado_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnIncluirAnulado.Click
        mResult = Result.Anular
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        mResult = Result.Cancelar
        Me.Close()
    End Sub
End Class
