''' <summary>
''' Holds one HABCATEGORIA row as HabCategoriaBD fills it. Categoria carries the CategCTB column,
''' and Tipo, Situacao and Nivel carry the integer columns of the same names. Each property reads
''' and writes its own private field with no checks, so any value is accepted.
''' </summary>
Public Class HabCategoriaED

    Private msCategoria As String
    Private miTipo As Integer
    Private miSituacao As Integer
    Private miNivel As Integer

    Property Categoria() As String
        Get
            Return msCategoria
        End Get
        Set(ByVal Value As String)
            msCategoria = Value
        End Set
    End Property

    Property Tipo() As Integer
        Get
            Return miTipo
        End Get
        Set(ByVal Value As Integer)
            miTipo = Value
        End Set
    End Property

    Property Situacao() As Integer
        Get
            Return miSituacao
        End Get
        Set(ByVal Value As Integer)
            miSituacao = Value
        End Set
    End Property

    Property Nivel() As Integer
        Get
            Return miNivel
        End Get
        Set(ByVal Value As Integer)
            miNivel = Value
        End Set
    End Property

End Class
