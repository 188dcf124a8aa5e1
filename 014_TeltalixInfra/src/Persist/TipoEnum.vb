' List retrieval modes stored as bytes, plus persistence implementation kinds, where only database
' exists.
Namespace Persist


    Public Enum TipoLista As Byte
        TamanhoLimitado = 0
        PaginadaComContinua = 1
        PaginadaComTotal = 2
        ListaSimples = 3
    End Enum


    Public Enum PersistImplem As Integer
        BD = 1
    End Enum


End Namespace
