''' <summary>
''' Column of a prLista. Besides the BaseColunaED settings it places the column in the multi-line
''' header: ColunaPai names the column it sits under, and Nivel, ColunaInicial and ColunaFinal are
''' the level and grid span that prLista works out when it builds that header.
''' </summary>
Public Class ColunaED
    Inherits BaseColunaED

    Private msColunaPai As String = ""
    Public Property ColunaPai As String
        Get
            Return msColunaPai
        End Get
        Set(value As String)
            If msColunaPai <> value Then
                Dim sValorAtual As String = msColunaPai
                msColunaPai = value
                Call EventoPropriedadeModificada(New ObjEDEventArgs("ColunaPai", sValorAtual, value))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Level in the header tree, 0 at the top. prLista recomputes it whenever the header is built.
    ''' </summary>
    Private miNivel As Integer = 0
    Public Property Nivel As Integer
        Get
            Return miNivel
        End Get
        Set(value As Integer)
            miNivel = value
        End Set
    End Property

    ''' <summary>
    ''' First and last grid column under this one; -1 while the span is not computed.
    ''' </summary>
    Private miColunaInicial As Integer = -1
    Public Property ColunaInicial As Integer
        Get
            Return miColunaInicial
        End Get
        Set(value As Integer)
            miColunaInicial = value
        End Set
    End Property

    Private miColunaFinal As Integer = -1
    Public Property ColunaFinal As Integer
        Get
            Return miColunaFinal
        End Get
        Set(value As Integer)
            miColunaFinal = value
        End Set
    End Property

End Class
