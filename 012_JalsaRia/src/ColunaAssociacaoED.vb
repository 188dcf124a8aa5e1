' Holds column settings that come in pairs, one for each of two lists, with the "ListaEsquerda"
' member of each pair separate from its "ListaDireita" member: visibility, read-only state and a
' data property name. Each setter compares the incoming value with its backing field and, only
' when they differ, builds an ObjEDEventArgs with the property name, old value and new value. It
' then stores the value and passes the event data to EventoPropriedadeModificada from the base
' class. The single-valued Visible, ReadOnly_ and DataPropertyName members are hidden from
' designers and IntelliSense and hold nothing, so these settings live only in the paired
' properties.
Partial Public Class ColunaAssociacaoED
    Inherits BaseColunaED

    ''' <summary>
    ''' Both lists start visible and read-only, so a new instance has all four flags set to True
    ''' until a caller changes them.
    ''' </summary>
    Private mbVisibleListaEsquerda As Boolean = True
    Public Property VisibleListaEsquerda() As Boolean
        Get
            Return mbVisibleListaEsquerda
        End Get
        Set(ByVal value As Boolean)
            If Not (mbVisibleListaEsquerda = value) Then
                ' The event data is built before the field is overwritten so that it captures the
                ' previous value, for example False then True when showing a hidden list.
                Dim EventArg As New ObjEDEventArgs("VisibleListaEsquerda", mbVisibleListaEsquerda, value)
                ' The field is updated before the notification so that a handler reading the
                ' property sees the new value.
                mbVisibleListaEsquerda = value
                EventoPropriedadeModificada(EventArg)
            End If

            mbVisibleListaEsquerda = value
        End Set
    End Property

    Private mbVisibleListaDireita As Boolean = True
    Public Property VisibleListaDireita() As Boolean
        Get
            Return mbVisibleListaDireita
        End Get
        Set(ByVal value As Boolean)
            If Not (mbVisibleListaDireita = value) Then
                Dim EventArg As New ObjEDEventArgs("VisibleListaDireita", mbVisibleListaDireita, value)
                mbVisibleListaDireita = value
                EventoPropriedadeModificada(EventArg)
            End If

            mbVisibleListaDireita = value
        End Set
    End Property

    Private mbReadOnlyListaEsquerda As Boolean = True
    Public Property ReadOnlyListaEsquerda() As Boolean
        Get
            Return mbReadOnlyListaEsquerda
        End Get
        Set(ByVal value As Boolean)
            If Not (mbReadOnlyListaEsquerda = value) Then
                Dim EventArg As New ObjEDEventArgs("ReadOnlyListaEsquerda", mbReadOnlyListaEsquerda, value)
                mbReadOnlyListaEsquerda = value
                EventoPropriedadeModificada(EventArg)
            End If

            mbReadOnlyListaEsquerda = value
        End Set
    End Property

    Private mbReadOnlyListaDireita As Boolean = True
    Public Property ReadOnlyListaDireita() As Boolean
        Get
            Return mbReadOnlyListaDireita
        End Get
        Set(ByVal value As Boolean)
            If Not (mbReadOnlyListaDireita = value) Then
                Dim EventArg As New ObjEDEventArgs("ReadOnlyListaDireita", mbReadOnlyListaDireita, value)
                mbReadOnlyListaDireita = value
                EventoPropriedadeModificada(EventArg)
            End If

            mbReadOnlyListaDireita = value
        End Set
    End Property

    ''' <summary>
    ''' Both data property names start as an empty string.
    ''' </summary>
    Private msDataPropertyNameListaEsquerda As String = ""
    Public Property DataPropertyNameListaEsquerda() As String
        Get
            Return msDataPropertyNameListaEsquerda
        End Get
        Set(ByVal value As String)
            ' The VB = operator treats Nothing and an empty string as equal, so switching between
            ' them raises no notification.
            If Not (msDataPropertyNameListaEsquerda = value) Then
                Dim EventArg As New ObjEDEventArgs("DataPropertyNameListaEsquerda", msDataPropertyNameListaEsquerda, value)
                msDataPropertyNameListaEsquerda = value
                EventoPropriedadeModificada(EventArg)
            End If

            msDataPropertyNameListaEsquerda = value
        End Set
    End Property

    Private msDataPropertyNameListaDireita As String = ""
    Public Property DataPropertyNameListaDireita() As String
        Get
            Return msDataPropertyNameListaDireita
        End Get
        Set(ByVal value As String)
            If Not (msDataPropertyNameListaDireita = value) Then
                Dim EventArg As New ObjEDEventArgs("DataPropertyNameListaDireita", msDataPropertyNameListaDireita, value)
                msDataPropertyNameListaDireita = value
                EventoPropriedadeModificada(EventArg)
            End If

            msDataPropertyNameListaDireita = value
        End Set
    End Property

    ''' <summary>
    ''' Reads always return Nothing and writes are discarded, so a caller that holds this type gets
    ''' no result from Visible.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Property Visible() As Object
        Get
            Return Nothing
        End Get
        Set(ByVal value As Object)
        End Set
    End Property

    ''' <summary>
    ''' Like Visible, this returns Nothing and ignores assignments, so read-only state must be set
    ''' through ReadOnlyListaEsquerda or ReadOnlyListaDireita.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Property ReadOnly_() As Object
        Get
            Return Nothing
        End Get
        Set(ByVal value As Object)
        End Set
    End Property

    ''' <summary>
    ''' Reads yield Nothing and writes have no effect, so data binding names go through
    ''' DataPropertyNameListaEsquerda or DataPropertyNameListaDireita.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overloads Property DataPropertyName() As Object
        Get
            Return Nothing
        End Get
        Set(ByVal value As Object)
        End Set
    End Property

End Class
