Namespace Persist.BD.Vb6Compat
''' <summary>
''' Classe para implementar os algoritmos de Valores Padrões do VB6
''' </summary>
Public Class ValorPadrao
    ''' <summary>
    ''' Retorna o valor padrão do VB6 para Não-Informado
    ''' </summary>
    Public Shared Function NaoInfo(Of T)() As T
        ' Only these eight types have sentinels; any other T throws ArgumentException. Each type's
        ' sentinels step by one across NaoInfo, Nulo and NaoNulo, e.g. Integer -2147483648,
        ' -2147483647, -2147483646.
        If GetType(T) Is GetType(Integer) Then
            Return Convert.ChangeType(Integer.MinValue, GetType(T))
        ElseIf GetType(T) Is GetType(String) Then
            Return Convert.ChangeType("¬", GetType(T))
        ElseIf GetType(T) Is GetType(DateTime) Then
            ' Date sentinels lie in year 100: NaoInfo 1 Jan, Nulo 2 Jan, NaoNulo 4 Jan. 3 Jan is
            ' taken by DataHoje.
            Return Convert.ChangeType(New DateTime(100, 1, 1), GetType(T))
        ElseIf GetType(T) Is GetType(Byte) Then
            ' Byte counts down from the top instead (NaoInfo 255, Nulo 254, NaoNulo 253), while
            ' Short counts up from the bottom (-32768, -32767, -32766).
            Return Convert.ChangeType(CType(Byte.MaxValue, Byte), GetType(T))
        ElseIf GetType(T) Is GetType(Double) Then
            Return Convert.ChangeType(-2147483648, GetType(T))
        ElseIf GetType(T) Is GetType(Short) Then
            Return Convert.ChangeType(CShort(Short.MinValue), GetType(T))
        ElseIf GetType(T) Is GetType(Single) Then
            ' The Single sentinel is negative, like the Double one. A Single cannot tell
            ' -2147483648, -2147483647 and -2147483646 apart, so NaoInfo, Nulo and NaoNulo of
            ' Single are the same value.
            Return Convert.ChangeType(-2147483648, GetType(T))
        ElseIf GetType(T) Is GetType(Decimal) Then
            ' Decimal sentinels also step by one: -922337203685477, -922337203685476,
            ' -922337203685475.
            Return Convert.ChangeType(-922337203685477, GetType(T))
        Else
            Throw New ArgumentException("Tipo '" & GetType(T).Name & "' inválido para execução deste método.", "T")
        End If
    End Function
    ''' <summary>
    ''' Retorna o valor do VB6 para Não-Informado de um Big Integer
    ''' </summary>
    Public Shared Function BigIntNaoInfo() As String
        ' Returned as text, not as Long. The three BigInt values are Long.MinValue and the next
        ' two numbers above it.
        Return "-9223372036854775808"
    End Function
    ''' <summary>
    ''' Retorna o valor padrão do VB6 para Nulo
    ''' </summary>
    Public Shared Function Nulo(Of T)() As T

        If GetType(T) Is GetType(Integer) Then
            Return Convert.ChangeType(-2147483647, GetType(T))
        ElseIf GetType(T) Is GetType(String) Then
            Return Convert.ChangeType("NULL", GetType(T))
        ElseIf GetType(T) Is GetType(DateTime) Then
            Return Convert.ChangeType(New DateTime(100, 1, 2), GetType(T))
        ElseIf GetType(T) Is GetType(Byte) Then
            Return Convert.ChangeType(CType(254, Byte), GetType(T))
        ElseIf GetType(T) Is GetType(Double) Then
            Return Convert.ChangeType(-2147483647, GetType(T))
        ElseIf GetType(T) Is GetType(Short) Then
            Return Convert.ChangeType(CShort(-32767), GetType(T))
        ElseIf GetType(T) Is GetType(Single) Then
            Return Convert.ChangeType(-2147483647, GetType(T))
        ElseIf GetType(T) Is GetType(Decimal) Then
            Return Convert.ChangeType(-922337203685476, GetType(T))
        Else
            Throw New ArgumentException("Tipo '" & GetType(T).Name & "' inválido para execução deste método.", "T")
        End If
    End Function

    ''' <summary>
    ''' Retorna o valor padrão do VB6 para Nulo de um Big Integer
    ''' </summary>
    Public Shared Function BigIntNulo() As String
        Return "-9223372036854775807"
    End Function

    ''' <summary>
    ''' Retorna o valor padrão do VB6 para Não-Nulo
    ''' </summary>
    Public Shared Function NaoNulo(Of T)() As T

        If GetType(T) Is GetType(Integer) Then
            Return Convert.ChangeType(-2147483646, GetType(T))
        ElseIf GetType(T) Is GetType(String) Then
            Return Convert.ChangeType("NOT NULL", GetType(T))
        ElseIf GetType(T) Is GetType(DateTime) Then
            Return Convert.ChangeType(New DateTime(100, 1, 4), GetType(T))
        ElseIf GetType(T) Is GetType(Byte) Then
            Return Convert.ChangeType(CType(253, Byte), GetType(T))
        ElseIf GetType(T) Is GetType(Double) Then
            Return Convert.ChangeType(-2147483646, GetType(T))
        ElseIf GetType(T) Is GetType(Short) Then
            Return Convert.ChangeType(CShort(-32766), GetType(T))
        ElseIf GetType(T) Is GetType(Single) Then
            Return Convert.ChangeType(-2147483646, GetType(T))
        ElseIf GetType(T) Is GetType(Decimal) Then
            Return Convert.ChangeType(-922337203685475, GetType(T))
        Else
            Throw New ArgumentException("Tipo '" & GetType(T).Name & "' inválido para execução deste método.", "T")
        End If
    End Function

    ''' <summary>
    ''' Retorna o valor padrão do VB6 para Não-Nulo de um Big Integer
    ''' </summary>
    Public Shared Function BigIntNaoNulo() As String
        Return "-9223372036854775806"
    End Function
    ''' <summary>
    ''' Retorna o valor do VB6 para Data Hoje
    ''' </summary>
    Public Shared Function DataHoje() As DateTime
        ' A marker for today, not the current date. It sits between the Nulo and NaoNulo dates, so
        ' all four year-100 dates must stay distinct.
        Return New DateTime(100, 1, 3)
    End Function

    ''' <summary>
    ''' Retorna o valor do VB6 para Nulo de um Campo Data utilizado na Chave de Acesso
    ''' </summary>
    Public Shared Function DataNulaPK() As DateTime
        ' This is separate from the year-100 Nulo date. Key date fields use this value instead.
        Return New DateTime(2078, 12, 31)
    End Function
End Class
End Namespace
