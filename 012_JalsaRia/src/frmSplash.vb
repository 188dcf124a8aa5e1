' Fills the splash from the MDI host's image, title, description and version, then shows it;
' SetaMensagem afterward swaps the status text while loading continues.
Option Strict On
Public NotInheritable Class frmSplash

    Public Overloads Sub Show(ByVal objMDI As frmMDIpadrao)
        Me.MainLayoutPanel.BackgroundImage = objMDI.PictureSplash.Image

        Me.lblTitulo_0.Text = objMDI.objPRP.Title

        Me.lblTituloDescricao.Text = objMDI.objPRP.Modulo.FileDescription
        Me.lblVersao.Text = "Versão " + objMDI.VersaoPRP

        Me.lblCopyright.Text = "Copyright© " & Year(Today).ToString & " TELTALIX. Todos os direitos reservados."
        Me.lblMensagem.Text = "Carregando aplicação..."
        Me.Show()
        ' Forces an immediate repaint so the splash appears before the caller resumes its work.
        Me.Refresh()
    End Sub

    Public Sub SetaMensagem(ByVal sMensagem As String)
        Me.lblMensagem.Text = sMensagem
        ' Repaints just the label so the new message shows at once.
        Me.lblMensagem.Refresh()
    End Sub

End Class
