Public Class frmListaEquivalencia
    Public Sub New()

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada a InitializeComponent().
        Me.prLista.ItemMenu("btnEditar").Visible = False
        ' Caption only; the key stays "btnExcluir".
        Me.prLista.ItemMenu("btnExcluir").Titulo = "Desativar"
    End Sub

    Private Sub prLista_MenuClick(ByRef texto As String) Handles prLista.MenuClick
        Try
            Dim objFrm As New frmEquivalencia
            ' Only "btnNovo" is handled; every other menu key, including "btnExcluir", does
            ' nothing here.
            Select Case texto
                Case "btnNovo"
                    Call objFrm.CarregaForm("I")
            End Select
        Catch ex As Exception
            Call JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
