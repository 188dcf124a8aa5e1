Imports JalsaRia

Public Class FrmTesteRecolhimento

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnRecolhimento_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecolhimento.Click
        Try
            ' Blank input does nothing. A non-numeric value makes CLng throw, and the error is
            ' shown in a message box.
            If prReq.Text.Trim <> String.Empty Then
                Dim frmRecolhimento As New frmRecolhimentoCNH
                frmRecolhimento.CarregaForm(CLng(prReq.Text.Trim))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
