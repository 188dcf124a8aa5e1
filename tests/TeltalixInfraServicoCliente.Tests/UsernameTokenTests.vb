''' <summary>
''' Checks that ServicoConfig's token user is sigla#matricula, and that the password gets a leading
''' $ only when the fourth argument is False.
''' </summary>
Public Class UsernameTokenTests
    <Fact>
    Public Sub OTokenJuntaSiglaEMatriculaESoMarcaASenhaForaDeSessao()
        Dim comSessao As New ServicoConfig("ABC", "123", "x")
        Assert.Equal("ABC#123", comSessao.UsernameToken.Username())
        Assert.Equal("x", comSessao.UsernameToken.Password())
        Assert.Equal("$x", New ServicoConfig("ABC", "123", "x", False).UsernameToken.Password())
    End Sub
End Class
