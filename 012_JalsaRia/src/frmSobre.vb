''' <summary>
''' Ajuda > Sobre: the application's title, description, version and copyright, taken from the main
''' window as the splash shows them.
''' </summary>
Public Class frmSobre

    Public Sub New(ByVal objMDI As frmMDIpadrao)
        InitializeComponent()
        Try
            Me.Text = "Sobre " & objMDI.objPRP.Title
            Me.lblTitulo.Text = objMDI.objPRP.Title
            Me.lblDescricao.Text = objMDI.objPRP.Modulo.FileDescription
            Me.lblVersao.Text = "Versão " + objMDI.VersaoPRP
            Me.lblCopyright.Text = objMDI.objPRP.Modulo.LegalCopyright
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
