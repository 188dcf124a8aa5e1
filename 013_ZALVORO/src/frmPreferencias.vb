''' <summary>
''' The GPN preferences (Arquivo → Preferências): the folder where the letters are saved. OK
''' writes them to the main window's preferences file and returns DialogResult.OK.
''' </summary>
Public Class frmPreferencias

    Private Sub frmPreferencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            prPastaOficio.Text = Configuracoes.PastaOficio
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnProcurar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProcurar.Click
        Using oDialogo As New FolderBrowserDialog
            oDialogo.SelectedPath = prPastaOficio.Text
            If oDialogo.ShowDialog(Me) = DialogResult.OK Then prPastaOficio.Text = oDialogo.SelectedPath
        End Using
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            Dim sPasta As String = prPastaOficio.Text.Trim
            If Not IO.Directory.Exists(sPasta) Then
                goGeral.FunGen.Aviso("A pasta informada não existe.", prPastaOficio)
                Exit Sub
            End If
            ' The callers append the file name, so the folder keeps a final separator.
            If Not sPasta.EndsWith(IO.Path.DirectorySeparatorChar) Then sPasta &= IO.Path.DirectorySeparatorChar
            Configuracoes.PastaOficio = sPasta
            goGeral.MDI.objPref.SalvaPreferencias()
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            JalsaRia.CFunGen.TrataErro(ex)
        End Try
    End Sub

End Class
