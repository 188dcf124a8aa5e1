' Holds the settings for listing records: the list kind, a row count, a page number and a sort
' order built from PersistOrdem entries. Both constructors set PropOrdem to a new empty list, so
' callers can add sort entries straight away.
Imports System.Collections.Generic
Namespace Persist
''' <summary>
''' Configurações par aceso a lista.
''' </summary>
Public Class ListaConfig
    Private m_tipoLista As TipoLista
    Private m_qtdLinhas As Integer
    Private m_nroPagina As Integer

    Private m_propOrdem As IList(Of PersistOrdem)

    Public Property TipoLista() As TipoLista
        Get
            Return m_tipoLista
        End Get
        Set(ByVal value As TipoLista)
            m_tipoLista = value
        End Set
    End Property
    Public Property QtdLinhas() As Integer
        Get
            Return m_qtdLinhas
        End Get
        Set(ByVal value As Integer)
            m_qtdLinhas = value
        End Set
    End Property
    Public Property NroPagina() As Integer
        Get
            Return m_nroPagina
        End Get
        Set(ByVal value As Integer)
            m_nroPagina = value
        End Set
    End Property
    Public Property PropOrdem() As IList(Of PersistOrdem)
        Get
            Return m_propOrdem
        End Get
        Set(ByVal value As IList(Of PersistOrdem))
            m_propOrdem = value
        End Set
    End Property
    ''' <summary>
    ''' Delegates with ListaSimples, 200 and 1, the same values the other constructor uses as its
    ''' optional defaults.
    ''' </summary>
    Public Sub New()
        Me.New(TipoLista.ListaSimples, 200, 1)
    End Sub
    Public Sub New(ByVal TpLista As TipoLista, Optional ByVal iQtdLinhas As Integer = 200, Optional ByVal iNroPagina As Integer = 1)
        Me.m_tipoLista = TpLista
        Me.m_qtdLinhas = iQtdLinhas
        ' Each instance gets its own list. Only the PropOrdem setter can make it Nothing.
        Me.m_propOrdem = New List(Of PersistOrdem)
        Me.m_nroPagina = iNroPagina
    End Sub
End Class
End Namespace
