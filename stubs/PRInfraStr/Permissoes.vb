' Stand-in for PRInfraStr.Servidor.Permissoes.Livre (the PRInfraStr framework is not in this
' tree): a permission that every user has. The other permissions of that namespace are
' JalsaRia's (CPermTrans, CConjPerm, CPermissao), and Livre takes part in them as a CPermissao.
Namespace Servidor.Permissoes

    ''' <summary>
    ''' A menu or button that needs no transaction: always authorized.
    ''' </summary>
    Public Class Livre
        Inherits JalsaRia.CPermissao

        Public Overrides Function ToString() As String
            Return "Livre->Autorizado"
        End Function

        Public Overrides Function Autorizado() As Boolean
            Return True
        End Function

    End Class

End Namespace
