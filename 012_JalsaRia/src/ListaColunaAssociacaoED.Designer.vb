Public Class ListaColunaAssociacaoED
    Inherits BaseListaObjED(Of ColunaAssociacaoED)

    Public Overrides Function NovoObj() As ColunaAssociacaoED
        Return New ColunaAssociacaoED
    End Function

    Public Overrides Function NovaLista() As BaseListaObjED(Of ColunaAssociacaoED)
        Return New ListaColunaAssociacaoED
    End Function

End Class
