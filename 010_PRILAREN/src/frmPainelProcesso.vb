''' <summary>
''' The dialog of a case action that the case search (frmPesquisaPenalidade) runs on one panel of
''' the module: the closure (ucEncerramentoProcesso), a manual case's record (the panels of
''' ICadastroProcessoManual), a judgment (ucJulgamento). OK runs the action given and closes the
''' dialog when it returns True; with no action the panel is only shown.
''' </summary>
Public Class frmPainelProcesso
    Inherits Form

    Private WithEvents prOk As New JalsaRia.prOkCancelarAjuda With {.Dock = DockStyle.Bottom, .Height = 30}
    Private moAcao As Func(Of Boolean)
    Private mbOK As Boolean

    ''' <summary>
    ''' Shows oPainel under the title sTitulo; True when oAcao ran and returned True.
    ''' </summary>
    Public Function CarregaForm(ByVal sTitulo As String, ByVal oPainel As Control, Optional ByVal oAcao As Func(Of Boolean) = Nothing) As Boolean
        Me.Text = sTitulo
        moAcao = oAcao
        Me.ClientSize = New Size(oPainel.Width + 12, oPainel.Height + prOk.Height + 12)
        oPainel.Dock = DockStyle.Fill
        ' The panel first, so that it fills what the buttons' strip leaves.
        Controls.Add(oPainel)
        Controls.Add(prOk)
        prOk.ReadOnly = oAcao Is Nothing
        goGeral.ShowForm(Me, True)
        Return mbOK
    End Function

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
        Try
            If moAcao() Then
                mbOK = True
                Me.Close()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
