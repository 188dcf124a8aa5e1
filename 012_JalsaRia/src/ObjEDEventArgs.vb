' Classe para passagem de parâmetros nas modificações de propriedades.
<Serializable()> _
Public Class ObjEDEventArgs
    Inherits EventArgs

    ''' <summary>
    ''' Old and new values are typed Object, so Boolean values arrive boxed and Icone passes Nothing
    ''' for a missing side; handlers cast them according to Propriedade.
    ''' </summary>
    Sub New(ByVal sPropriedade As String, ByVal oValorAntigo As Object, ByVal oValorNovo As Object)
        MyBase.New()

        ' Any failure while storing is rethrown as a plain Exception that carries the original as
        ' inner exception.
        Try
            Propriedade = sPropriedade
            moValorAntigo = oValorAntigo
            moValorNovo = oValorNovo
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try
    End Sub

    Private msPropriedade As String
    Public Property Propriedade() As String
        Get
            Return msPropriedade
        End Get

        Set(ByVal Value As String)
            msPropriedade = Value
        End Set
    End Property

    Private moValorAntigo As Object
    Public Property ValorAntigo() As Object
        Get
            Return moValorAntigo
        End Get

        Set(ByVal Value As Object)
            moValorAntigo = Value
        End Set
    End Property

    Private moValorNovo As Object
    Public Property ValorNovo() As Object
        Get
            Return moValorNovo
        End Get

        Set(ByVal Value As Object)
            moValorNovo = Value
        End Set
    End Property

End Class
