''' <summary>
''' Columns of a prLista. CabecalhoMultiLinha is kept as a Short, 0 or -1 (CShort of a Boolean), and
''' Profundidade is the depth of the multi-line header that prLista last built.
''' </summary>
Public Class ListaColunaED
    Inherits BaseListaObjED(Of ColunaED)

    Private miCabecalhoMultiLinha As Short = 0
    Public Property CabecalhoMultiLinha() As Short
        Get
            Return miCabecalhoMultiLinha
        End Get
        Set(ByVal value As Short)
            miCabecalhoMultiLinha = value
        End Set
    End Property

    Private miProfundidade As Integer = 0
    Public Property Profundidade() As Integer
        Get
            Return miProfundidade
        End Get
        Set(ByVal value As Integer)
            miProfundidade = value
        End Set
    End Property

    Public Overrides Function NovoObj() As ColunaED
        Return New ColunaED
    End Function

    Public Overrides Function NovaLista() As BaseListaObjED(Of ColunaED)
        Dim oLista As New ListaColunaED
        oLista.SetaBaseIndiceZERO(mbBaseIndiceZERO)
        Return oLista
    End Function

End Class
