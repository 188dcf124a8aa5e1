' Pairs a reflected property with a sort direction, making one entry of a sort order such as
' ListaConfig.PropOrdem.
Imports System.Reflection
Namespace Persist
Public Class PersistOrdem
    Private _propriedade As PropertyInfo
    ''' <summary>
    ''' The field starts as Ascendente, so an entry made with the one-argument constructor sorts
    ''' ascending.
    ''' </summary>
    Private _ordenacao As Teltalix.Infra.Util.Ordenacao = Teltalix.Infra.Util.Ordenacao.Ascendente
    Public Sub New(ByVal propr As PropertyInfo, ByVal ordem As Util.Ordenacao)
        Me.Propriedade = propr
        Me.Ordenacao = ordem
    End Sub
    Public Sub New(ByVal propr As PropertyInfo)
        Me.Propriedade = propr
    End Sub
    Public Property Propriedade() As PropertyInfo
        Get
            Return _propriedade
        End Get
        Set(ByVal value As PropertyInfo)
            _propriedade = value
        End Set
    End Property
    Public Property Ordenacao() As Teltalix.Infra.Util.Ordenacao
        Get
            Return _ordenacao
        End Get
        Set(ByVal value As Teltalix.Infra.Util.Ordenacao)
            _ordenacao = value
        End Set
    End Property
End Class
End Namespace
