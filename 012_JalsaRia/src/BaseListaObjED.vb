''' <summary>
''' A generic list of BaseObjED items that keeps each item's PropriedadeModificada event wired to
''' the list while it is held, and relays those changes as ObjetoModificado. Add, Insert, Remove,
''' Clear and the Item setters also raise the list's own notification events. Callers may use
''' zero-based or one-based positions, chosen by mbBaseIndiceZERO. Positions are translated through
''' BaseObjED.AjustaIndex before reaching the underlying List. Lookups by name scan items in order
''' and compare Name. Derived lists supply NovoObj and NovaLista, which Clone and FindAll use to
''' build lists of the same concrete type.
''' </summary>
Public MustInherit Class BaseListaObjED(Of T As BaseObjED)
    Inherits List(Of T)

    Public Delegate Sub Clear_EventHandler()
    Public Delegate Sub Add_EventHandler(ByVal oObjED As T)
    Public Delegate Sub Insert_EventHandler(ByVal iIndex As Int32, ByVal oObjED As T)
    Public Delegate Sub Remove_EventHandler(ByVal iIndex As Int32, ByVal sName As String)
    ''' <summary>
    ''' ByRef lets a handler set the flag to True; Clear reads it after raising Cleaning and skips
    ''' the whole clear when it is set.
    ''' </summary>
    Public Delegate Sub CleaningEventHandler(ByRef bCancelaEvento As Boolean)
    Public Delegate Sub ObjetoModificadoEventHandler(sender As Object, e As ObjEDEventArgs)

    Public Event Add_ As Add_EventHandler
    Public Event Clear_ As Clear_EventHandler
    Public Event Cleaning As CleaningEventHandler
    Public Event Remove_ As Remove_EventHandler
    Public Event Insert_ As Insert_EventHandler
    Public Event ObjetoModificado As ObjetoModificadoEventHandler

    ''' <summary>
    ''' True means positions given to and reported by this list are zero-based; every index-taking
    ''' member passes this flag to BaseObjED.AjustaIndex.
    ''' </summary>
    Protected mbBaseIndiceZERO As Boolean = True

    Sub New()

    End Sub

    ''' <summary>
    ''' Friend, so only code in the same assembly can switch the base; NovaLista implementations
    ''' copy it so derived lists index the same way.
    ''' </summary>
    Friend Sub SetaBaseIndiceZERO(ByVal bBaseIndiceZERO As Boolean)
        mbBaseIndiceZERO = bBaseIndiceZERO
    End Sub

    ''' <summary>
    ''' Factory for an empty item of the concrete type; Clone creates one per source item before
    ''' copying into it.
    ''' </summary>
    Public MustOverride Function NovoObj() As T
    ''' <summary>
    ''' Factory for an empty list of the concrete type; Clone and FindAll fill it through Add.
    ''' </summary>
    Public MustOverride Function NovaLista() As BaseListaObjED(Of T)

    ''' <summary>
    ''' Unhooks every held item; Clear calls it before emptying the list, because afterwards the
    ''' items can no longer be enumerated.
    ''' </summary>
    Private Sub RemoverHandler()

        Try

            Dim CurrentObj As BaseObjED
            For Each CurrentObj In Me
                RemoverHandler(CurrentObj)
            Next

        Catch ex As Exception
            ' Every member wraps failures in a plain Exception with the same message and the
            ' original as InnerException, so callers see Exception rather than the specific type.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub RemoverHandler(ByVal oObjED As BaseObjED)

        Try

            RemoveHandler oObjED.PropriedadeModificada, AddressOf subPropriedadeModificada

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Single relay target for all items, so one ObjetoModificado subscription on the list covers
    ''' every item's changes.
    ''' </summary>
    Protected Sub subPropriedadeModificada(sender As Object, e As ObjEDEventArgs)
        RaiseEvent ObjetoModificado(sender, e)
    End Sub

    ''' <summary>
    ''' Append, then subscribe, then notify, so Add_ handlers already see the item in the list. An
    ''' object added twice is subscribed twice, and each of its changes then raises ObjetoModificado
    ''' twice.
    ''' </summary>
    Public Overloads Sub Add(ByVal oObjED As T)

        Try

            MyBase.Add(oObjED)
            AddHandler oObjED.PropriedadeModificada, AddressOf subPropriedadeModificada
            RaiseEvent Add_(oObjED)


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Public Overloads Sub Clear()

        Try

            Dim bCancelaEvento As Boolean = False
            ' Handlers run before anything is removed, so they can still inspect the full list.
            RaiseEvent Cleaning(bCancelaEvento)

            If bCancelaEvento = False Then
                RemoverHandler()

                ' Handlers are removed first so cleared items stop feeding ObjetoModificado.
                MyBase.Clear()

                RaiseEvent Clear_()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Private, so outside callers reach only the name-based Contains.
    ''' </summary>
    Private Overloads Function Contains(ByVal oObjED As T) As Boolean

        Try

            MyBase.Contains(oObjED)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Linear scan with String.Equals, which is case-sensitive and ordinal. An item whose Name is
    ''' Nothing raises NullReferenceException, which arrives wrapped.
    ''' </summary>
    Public Overloads Function Contains(ByVal sName As String) As Boolean

        Try
            Dim oObjED As BaseObjED
            For Each oObjED In Me
                If oObjED.Name.Equals(sName) Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Function

    Public Overloads ReadOnly Property Count() As Int32
        Get
            Try
                Return MyBase.Count
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The reported index is the position of the first item with this Name, taken before removal
    ''' and converted to the caller's base. Removal itself uses the object reference.
    ''' </summary>
    Public Overloads Sub Remove(ByVal oObjED As T)

        Try
            Dim sName As String = oObjED.Name
            Dim iIndex As Integer = IndexOf(oObjED.Name)
            RemoverHandler(TryCast(oObjED, BaseObjED))

            MyBase.Remove(oObjED)

            ' False converts the zero-based position found by IndexOf into the caller's base,
            ' matching what the index-based Remove reports.
            RaiseEvent Remove_(BaseObjED.AjustaIndex(mbBaseIndiceZERO, False, iIndex), sName)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' iIndex is in the caller's base. Remove_ receives that same unconverted value, so all Remove
    ''' overloads report positions in the caller's base.
    ''' </summary>
    Public Overloads Sub Remove(ByVal iIndex As Integer)

        Try
            ' True converts the caller's position to the zero-based index the underlying List
            ' needs.
            Dim iIndiceBaseZERO As Int32 = BaseObjED.AjustaIndex(mbBaseIndiceZERO, True, iIndex)
            Dim obj As T = MyBase.Item(iIndiceBaseZERO)
            Dim sName As String = obj.Name
            RemoverHandler(MyBase.Item(iIndiceBaseZERO))
            MyBase.RemoveAt(iIndiceBaseZERO)

            RaiseEvent Remove_(iIndex, sName)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    Public Overloads Sub Remove(ByVal sName As String)

        Try
            ' First match only; with no match the index is -1, and MyBase.Item(-1) throws
            ' ArgumentOutOfRangeException before anything is removed.
            Dim iIndice As Int32 = IndexOf(sName)

            RemoverHandler(MyBase.Item(iIndice))
            ' IndexOf is evaluated again, and it yields the same value because nothing has changed
            ' since it was first taken.
            MyBase.RemoveAt(IndexOf(sName))

            RaiseEvent Remove_(BaseObjED.AjustaIndex(mbBaseIndiceZERO, False, iIndice), sName)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns List's zero-based position whatever mbBaseIndiceZERO says, unlike the index-taking
    ''' members.
    ''' </summary>
    Public Overloads Function IndexOf(ByVal oObjED As T) As Int32

        Try
            Return MyBase.IndexOf(oObjED)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Zero-based first match, or -1 when absent. For names A, B, A, IndexOf("A") gives 0, the same
    ''' scan Remove(String) and Item(String) rely on.
    ''' </summary>
    Public Overloads Function IndexOf(ByVal sName As String) As Int32

        Try

            For iIndex As Int32 = 0 To MyBase.Count - 1
                Dim oObjED As T = MyBase.Item(iIndex)
                If oObjED.Name.Equals(sName) Then
                    Return iIndex
                End If
            Next

            Return -1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' The item goes in at the converted zero-based position, while Insert_ receives the caller's
    ''' original index.
    ''' </summary>
    Public Overloads Sub Insert(ByVal iIndex As Int32, ByVal oObjED As T)

        Try

            MyBase.Insert(BaseObjED.AjustaIndex(mbBaseIndiceZERO, True, iIndex), oObjED)
            AddHandler oObjED.PropriedadeModificada, AddressOf subPropriedadeModificada
            RaiseEvent Insert_(iIndex, oObjED)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Resolves the first item with this Name. An absent name gives index -1, so both get and set
    ''' throw, wrapped.
    ''' </summary>
    Public Shadows Default Property Item(ByVal sName As String) As T
        Get
            Try
                Return MyBase.Item(IndexOf(sName))
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As T)
            Try
                Dim iIndice As Int32 = IndexOf(sName)
                ' The old item is unhooked before being overwritten so it stops relaying. No list
                ' event is raised for a replacement.
                RemoverHandler(MyBase.Item(iIndice))
                MyBase.Item(iIndice) = value
                AddHandler value.PropriedadeModificada, AddressOf subPropriedadeModificada
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same replace-and-rehook logic as the name-keyed Item, with the position first converted from
    ''' the caller's base.
    ''' </summary>
    Public Shadows Default Property Item(ByVal iIndex As Integer) As T
        Get
            Try

                Return MyBase.Item(BaseObjED.AjustaIndex(mbBaseIndiceZERO, True, iIndex))
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As T)
            Try

                Dim iIndiceBaseZERO As Int32 = BaseObjED.AjustaIndex(mbBaseIndiceZERO, True, iIndex)
                RemoverHandler(MyBase.Item(iIndiceBaseZERO))
                MyBase.Item(iIndiceBaseZERO) = value
                AddHandler value.PropriedadeModificada, AddressOf subPropriedadeModificada
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Unhooks all items, then defers to the base; declared Public, so it can also be called
    ''' directly.
    ''' </summary>
    Public Sub Finalize()

        RemoverHandler()

        MyBase.Finalize()
    End Sub

    Public Function Clone() As BaseListaObjED(Of T)

        Try

            ' NovaLista carries over mbBaseIndiceZERO, so the copy indexes like the original.
            Dim oNovaLista As BaseListaObjED(Of T) = NovaLista()

            For Each oOri As T In Me
                Dim oDest As T = NovoObj()
                ' The destination goes through an Object variable and is read back, so the routine
                ' may replace the instance it receives.
                Dim oDest2 As Object = oDest
                Call CFunGen.ClonarObjeto(oDest2, oOri)
                oDest = oDest2
                ' Adding through Add hooks each copy to the new list and raises that list's Add_.
                oNovaLista.Add(oDest)
            Next
            Return oNovaLista
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Each element goes through Add, giving one Add_ per element. A single ObjetoModificado with
    ''' sender Nothing and name "AddRange" follows, even for an empty array.
    ''' </summary>
    Public Sub AddRange(ByVal oArray As T())

        Try

            For Each oObjED As T In oArray
                Add(oObjED)
            Next

            RaiseEvent ObjetoModificado(Nothing, New ObjEDEventArgs("AddRange", Nothing, Nothing))

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Uses the VB = operator rather than Equals, so Nothing and an empty Name compare equal.
    ''' Returns Nothing when no item matches.
    ''' </summary>
    Public Function FindFirst(sName As String) As T

        Try

            For i As Integer = 0 To MyBase.Count - 1
                Dim oObjEd As T = MyBase.Item(i)
                If oObjEd.Name = sName Then
                    Return MyBase.Item(i)
                End If
            Next
            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' The result holds the same instances, not copies. Adding them subscribes them to the new list
    ''' as well, so their changes also reach its ObjetoModificado.
    ''' </summary>
    Public Function FindAll(ByVal sName As String) As BaseListaObjED(Of T)

        Try

            Dim oLista = NovaLista()
            For i As Integer = 0 To MyBase.Count - 1
                Dim oObjEd As T = MyBase.Item(i)
                If oObjEd.Name = sName Then
                    oLista.Add(MyBase.Item(i))
                End If
            Next
            Return oLista
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Scans from the end; for names A, B, A, FindLast("A") returns the item at zero-based position
    ''' 2, while FindFirst returns position 0.
    ''' </summary>
    Public Function FindLast(sName As String) As T

        Try

            For i As Integer = MyBase.Count - 1 To 0 Step -1
                Dim oObjEd As T = MyBase.Item(i)
                If oObjEd.Name = sName Then
                    Return MyBase.Item(i)
                End If
            Next
            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

#Region "Método Próprios do Contrutor da Generic Type"
    ''' <summary>
    ''' Each member in this region is an empty parameterless overload, hidden from the property grid
    ''' and from IntelliSense listings.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub AsReadOnly()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub BinarySearch()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub ConvertAll()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub CopyTo()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub Equals()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub Exists()


    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub Find()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub FindIndex()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub FindLastIndex()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub ForEach()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub GetEnumerator()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub GetHashCode()


    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub GetRange()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub InsertRange()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub LastIndexOf()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub MemberwiseClone()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub RemoveAll()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub RemoveAt()

    End Sub


    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub RemoveRange()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub Reverse()


    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub Sort()


    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub ToString()


    End Sub

    <System.ComponentModel.Browsable(False), _
   System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub TrimExcess()

    End Sub

    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Sub TrueForAll()

    End Sub

    ''' <summary>
    ''' Re-declared as Object; the getter returns the List capacity boxed, and the setter ignores
    ''' the value it receives.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
    System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Shadows Property Capacity() As Object
        Get
            Return MyBase.Capacity
        End Get
        Set(value As Object)

        End Set
    End Property

#End Region

End Class
