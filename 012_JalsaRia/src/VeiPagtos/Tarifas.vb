' Keeps a payment summary in memory: a list of tariffs plus IPVA, insurance, infraction and
' licensing values. CPagtos stores CTarifas objects in a growable array whose slot 0 is never
' filled, so the real items sit at indexes 1 to Count. The constructor and Clear allocate that
' single empty slot, and each call to AddTarifa or AddTarifaComDescricao grows the array by one.
' ExisteTarifa and the default Tarifa property search or index that array. Most of the other
' properties simply store a value with no checks.
Namespace VeiPagtos

    Public Class CPagtos

        ''' <summary>
        ''' Index 0 stays Nothing and the first tariff added goes to index 1, which is why every
        ''' loop here runs from 1 to UBound.
        ''' </summary>
        Private aArrayItems() As CTarifas
        Private aArrayItemsAux() As CTarifas

        Private iAnoIPVAAtual As Short
        Private sMsgAtuIPVA As String
        Private sTotalAtuIPVA As String
        Private sTotalAntIPVA As String
        Private sSeguroValor As String
        Private sSeguroValorAnt As String
        Private sInfracaoValor As String
        Private dblLicencValor As Double
        Private iQtdSusp As Short
        Private iQtdVenc As Short
        Private iQtdAVenc As Short

        Public Property AnoIPVAAtual() As Short
            Get
                AnoIPVAAtual = iAnoIPVAAtual
            End Get
            Set(ByVal Value As Short)
                iAnoIPVAAtual = Value
            End Set
        End Property

        Public Property MsgAtuIPVA() As String
            Get
                MsgAtuIPVA = sMsgAtuIPVA
            End Get
            Set(ByVal Value As String)
                sMsgAtuIPVA = Value
            End Set
        End Property

        Public Property TotalAtuIPVA() As String
            Get
                TotalAtuIPVA = sTotalAtuIPVA
            End Get
            Set(ByVal Value As String)
                sTotalAtuIPVA = Value
            End Set
        End Property

        Public Property TotalAntIPVA() As String
            Get
                TotalAntIPVA = sTotalAntIPVA
            End Get
            Set(ByVal Value As String)
                sTotalAntIPVA = Value
            End Set
        End Property

        Public Property SeguroValor() As String
            Get
                SeguroValor = sSeguroValor
            End Get
            Set(ByVal Value As String)
                sSeguroValor = Value
            End Set
        End Property

        Public Property SeguroValorAnt() As String
            Get
                SeguroValorAnt = sSeguroValorAnt
            End Get
            Set(ByVal Value As String)
                sSeguroValorAnt = Value
            End Set
        End Property

        Public Property InfracaoValor() As String
            Get
                InfracaoValor = sInfracaoValor
            End Get
            Set(ByVal Value As String)
                sInfracaoValor = Value
            End Set
        End Property

        Public Property LicencValor() As Double
            Get
                LicencValor = dblLicencValor * 10
            End Get
            Set(ByVal Value As Double)
                dblLicencValor = Value * 10
            End Set
        End Property

        Public Property QtdSusp() As Short
            Get
                QtdSusp = iQtdSusp
            End Get
            Set(ByVal Value As Short)
                iQtdSusp = Value
            End Set
        End Property

        Public Property QtdVenc() As Short
            Get
                QtdVenc = iQtdVenc
            End Get
            Set(ByVal Value As Short)
                iQtdVenc = Value
            End Set
        End Property

        Public Property QtdAVenc() As Short
            Get
                QtdAVenc = iQtdAVenc
            End Get
            Set(ByVal Value As Short)
                iQtdAVenc = Value
            End Set
        End Property

        ''' <summary>
        ''' UBound equals the number of tariffs added because slot 0 is unused. For example, it is 0
        ''' after Clear and 2 after two adds.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Count = UBound(aArrayItems)
            End Get
        End Property

        Public Function AddTarifaComDescricao(ByVal iCodigo As Short, ByVal sDescricao As String, ByVal dblValor As Double) As CTarifas

            ' ReDim Preserve copies the existing references into an array one element larger, and
            ' the new CTarifas goes into the last slot. With three items the array grows from 0..3
            ' to 0..4 and the new item lands at index 4. Duplicate codes are accepted, since
            ' nothing calls ExisteTarifa first.
            ReDim Preserve aArrayItems(1 + UBound(aArrayItems))
            aArrayItems(UBound(aArrayItems)) = New CTarifas
            With aArrayItems(UBound(aArrayItems))

                .Codigo = iCodigo
                .Valor = dblValor
                .Descricao = sDescricao

            End With
            ' Returns the stored object itself, so changes the caller makes through it show up in
            ' the list.
            AddTarifaComDescricao = aArrayItems(UBound(aArrayItems))

        End Function

        ''' <summary>
        ''' Works like AddTarifaComDescricao but never assigns Descricao, so it stays Nothing.
        ''' </summary>
        Public Function AddTarifa(ByVal iCodigo As Short, ByVal dblValor As Double) As CTarifas

            ReDim Preserve aArrayItems(1 + UBound(aArrayItems))
            aArrayItems(UBound(aArrayItems)) = New CTarifas
            With aArrayItems(UBound(aArrayItems))
                .Codigo = iCodigo
                .Valor = dblValor
            End With
            AddTarifa = aArrayItems(UBound(aArrayItems))

        End Function

        ''' <summary>
        ''' Searches linearly by Codigo from index 1 and stops at the first match. If nothing
        ''' matches, or the list is empty, the function returns its default value, False.
        ''' </summary>
        Public Function ExisteTarifa(ByRef sChave As Object) As Boolean

            Dim i As Integer

            For i = 1 To UBound(aArrayItems)

                If aArrayItems(i).Codigo = sChave Then

                    ExisteTarifa = True
                    Exit For

                End If

            Next

        End Function

        Public Sub New()
            MyBase.New()
            ' Clear must run before any add or any read of Count, because UBound on an array that
            ' was never allocated throws.
            Class_Initialize_Renamed()
        End Sub

        Private Sub Class_Initialize_Renamed()
            Clear()
        End Sub

        ''' <summary>
        ''' The arrays are cleared and erased only when the garbage collector finalizes the object,
        ''' not at a predictable time.
        ''' </summary>
        Protected Overrides Sub Finalize()
            Class_Terminate_Renamed()
            MyBase.Finalize()
        End Sub

        Private Sub Class_Terminate_Renamed()
            Clear()
            Erase aArrayItems
            Erase aArrayItemsAux
        End Sub

        ''' <summary>
        ''' Drops every tariff by reallocating a single empty slot. Scalar values such as the IPVA
        ''' and insurance fields keep their current values.
        ''' </summary>
        Public Sub Clear()

            ReDim aArrayItems(0)
            ReDim aArrayItemsAux(0)

        End Sub

        Default Public ReadOnly Property Tarifa(ByVal sChave As Object) As CTarifas
            Get
                ' IsNumeric accepts numbers and numeric strings, so a key such as 3 or "3" is
                ' treated as a position, not a tariff code. Position 0 returns Nothing, and a
                ' position above Count throws IndexOutOfRangeException.
                If IsNumeric(sChave) Then
                    Tarifa = aArrayItems(sChave)
                Else
                    Dim i As Integer
                    ' Other keys are compared with each Codigo in order. The first match wins, and
                    ' the property returns Nothing when none matches.
                    For i = 1 To UBound(aArrayItems)
                        If aArrayItems(i).Codigo = sChave Then
                            Tarifa = aArrayItems(i)
                            Exit For
                        End If
                    Next
                End If
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds one tariff: its code, its amount and an optional description. Instances are created
    ''' and filled by the CPagtos add methods.
    ''' </summary>
    Public Class CTarifas
        Private iCodigo As Short
        Private dblValor As Double
        Private sDescricao As String

        Public Property Codigo() As Short
            Get
                Codigo = iCodigo
            End Get
            Set(ByVal Value As Short)
                iCodigo = Value
            End Set
        End Property

        Public Property Valor() As Double
            Get
                Valor = dblValor
            End Get
            Set(ByVal Value As Double)
                dblValor = Value
            End Set
        End Property

        Public Property Descricao() As String
            Get
                Descricao = sDescricao
            End Get
            Set(ByVal Value As String)
                sDescricao = Value
            End Set
        End Property

    End Class
End Namespace
