''' <summary>
''' Carries one address record in both directions. Callers fill cep, or logradouro, localidade, uf
''' and nro, as query input for LogradouroRemoteService, and the same type is what its JSON replies
''' are deserialized into. Every member is a plain stored value with no validation, so Nothing and
''' empty strings pass through unchanged.
''' </summary>
Public Class LogradouroED
    Private _uf As String
    Private _localidade As String
    Private _logradouro As String
    Private _tipoLogradouro As String
    Private _tituloLogradouro As String
    Private _preposicaoLogradouro As String
    Private _logradouroECT As String
    ''' <summary>
    ''' Kept as String, so text such as leading zeros survives exactly as given; it is the only
    ''' field consultaCep sends.
    ''' </summary>
    Private _cep As String
    ''' <summary>
    ''' Int32 defaults to 0, so a street search run without setting nro sends numero=0.
    ''' </summary>
    Private _nro As Int32
    ''' <summary>
    ''' No query in LogradouroRemoteService sends this or nroFimTrecho; they only carry reply data
    ''' there.
    ''' </summary>
    Private _nroIniTrecho As Int32
    Private _nroFimTrecho As Int32
    Private _idParidade As String
    Private _bairro As String
    Private _infoAdicional As String
    Private _logradouroExtenso As String

    ''' <summary>
    ''' Sent as the uf parameter by both street searches, together with logradouro and localidade.
    ''' </summary>
    Public Property uf() As String
        Get
            Return Me._uf
        End Get
        Set(ByVal Value As String)
            Me._uf = Value
        End Set
    End Property

    Public Property localidade() As String
        Get
            Return Me._localidade
        End Get
        Set(ByVal Value As String)
            Me._localidade = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent under the same name by consultaLogradouro and consultaFoneticaLogradouro, which differ
    ''' only in the action they request.
    ''' </summary>
    Public Property logradouro() As String
        Get
            Return Me._logradouro
        End Get
        Set(ByVal Value As String)
            Me._logradouro = Value
        End Set
    End Property

    Public Property tipoLogradouro() As String
        Get
            Return Me._tipoLogradouro
        End Get
        Set(ByVal Value As String)
            Me._tipoLogradouro = Value
        End Set
    End Property

    Public Property logradouroECT() As String
        Get
            Return Me._logradouroECT
        End Get
        Set(ByVal Value As String)
            Me._logradouroECT = Value
        End Set
    End Property

    ''' <summary>
    ''' Read when consultaCep builds its request, so a change made after that call has no effect on
    ''' it.
    ''' </summary>
    Public Property cep() As String
        Get
            Return Me._cep
        End Get
        Set(ByVal Value As String)
            Me._cep = Value
        End Set
    End Property

    ''' <summary>
    ''' Being Int32, it binds to the Integer overload of Remote.addParameter, which turns it into
    ''' decimal text.
    ''' </summary>
    Public Property nro() As Int32
        Get
            Return Me._nro
        End Get
        Set(ByVal Value As Int32)
            Me._nro = Value
        End Set
    End Property

    Public Property nroIniTrecho() As Int32
        Get
            Return Me._nroIniTrecho
        End Get
        Set(ByVal Value As Int32)
            Me._nroIniTrecho = Value
        End Set
    End Property

    Public Property nroFimTrecho() As Int32
        Get
            Return Me._nroFimTrecho
        End Get
        Set(ByVal Value As Int32)
            Me._nroFimTrecho = Value
        End Set
    End Property

    Public Property idParidade() As String
        Get
            Return Me._idParidade
        End Get
        Set(ByVal Value As String)
            Me._idParidade = Value
        End Set
    End Property

    Public Property bairro() As String
        Get
            Return Me._bairro
        End Get
        Set(ByVal Value As String)
            Me._bairro = Value
        End Set
    End Property

    Public Property infoAdicional() As String
        Get
            Return Me._infoAdicional
        End Get
        Set(ByVal Value As String)
            Me._infoAdicional = Value
        End Set
    End Property

    Public Property tituloLogradouro() As String
        Get
            Return Me._tituloLogradouro
        End Get
        Set(ByVal Value As String)
            Me._tituloLogradouro = Value
        End Set
    End Property

    Public Property preposicaoLogradouro() As String
        Get
            Return Me._preposicaoLogradouro
        End Get
        Set(ByVal Value As String)
            Me._preposicaoLogradouro = Value
        End Set
    End Property

    Public Property logradouroExtenso() As String
        Get
            Return Me._logradouroExtenso
        End Get
        Set(ByVal Value As String)
            Me._logradouroExtenso = Value
        End Set
    End Property

End Class
