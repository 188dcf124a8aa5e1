''' <summary>
''' A document stored by the service, shown from a case's details: the button opens it with the
''' system's viewer.
''' </summary>
Public Class ucVisualizarPDF
    Inherits UserControl

    Private ReadOnly miNroIntDocArmazenado As Integer
    Private WithEvents btnVisualizar As New Button With {.Text = "Visualizar Documento", .Width = 160, .Location = New Point(6, 6)}

    Public Sub New(ByVal iNroIntDocArmazenado As Integer)
        miNroIntDocArmazenado = iNroIntDocArmazenado
        btnVisualizar.Enabled = iNroIntDocArmazenado > 0
        Controls.Add(btnVisualizar)
    End Sub

    Private Sub btnVisualizar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVisualizar.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            AbrirDocumentoArmazenado(miNroIntDocArmazenado)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
