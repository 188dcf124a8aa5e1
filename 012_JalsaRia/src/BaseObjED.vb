' Base for design-time menu objects. It holds a Name that may change only in design mode or while
' it is still empty. It reports each accepted property change through a PropriedadeModificada
' event that has a single subscriber. Derived setters call EventoPropriedadeModificada after
' updating their field, so a handler already reads the new state. AjustaIndex converts an index
' between zero-based and one-based counting.
Option Strict On
Option Explicit On
' Classe base para os componentes utilizados em tempo de design.
<Serializable()> _
Public MustInherit Class BaseObjED
    ' No biblioteca Visual Basic 6 tem o Lib_TipoObjMenu que com esta 
    ' classe deverá ser eliminado.
    Public Delegate Sub ObjEDEventHandler(ByVal sender As Object, ByVal e As ObjEDEventArgs)

    ''' <summary>
    ''' Not serialized, so a deserialized object starts with no subscriber attached.
    ''' </summary>
    <NonSerialized()> Private moObjEDEventHandler As ObjEDEventHandler

    Public Custom Event PropriedadeModificada As ObjEDEventHandler
        AddHandler(ByVal value As ObjEDEventHandler)
            ' Only one handler is kept: a second AddHandler replaces the first, and RemoveHandler
            ' clears it whatever handler is passed.
            moObjEDEventHandler = value
        End AddHandler

        RemoveHandler(ByVal value As ObjEDEventHandler)
            moObjEDEventHandler = Nothing
        End RemoveHandler

        RaiseEvent(ByVal sender As Object, ByVal e As ObjEDEventArgs)
            If moObjEDEventHandler IsNot Nothing Then
                moObjEDEventHandler.Invoke(sender, e)
            End If
        End RaiseEvent
    End Event

    Protected Sub EventoPropriedadeModificada(ByVal oObjEDEventArgs As ObjEDEventArgs)
        Try
            RaiseEvent PropriedadeModificada(Me, oObjEDEventArgs)
        Catch e As Exception
            ' Handler failures are rethrown as a plain Exception with the same message and the
            ' original as inner exception, so callers catching a specific exception type will not
            ' match here.
            Throw New Exception(e.Message, e)
        End Try
    End Sub

    Private msName As String = ""
    Public Property Name() As String
        Get
            Return msName
        End Get

        Set(ByVal Value As String)
            ' An unchanged value returns early, with no event and no exception, even at run time.
            If msName <> Value Then
                ' É válido alterar o campo Nome em tempo de desenvolvimento.
                If CFunGen.DesignMode() Or msName = "" Then
                    Dim sValorAntigo As String

                    sValorAntigo = msName
                    msName = Value

                    EventoPropriedadeModificada(New ObjEDEventArgs("Name", sValorAntigo, Value))
                Else
                    Throw New Exception("Propriedade Name não pode ser alterada em tempo de execução")
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' Example: index 3 stays 3 when indiceBaseZERO is set, becomes 2 when it came in by parameter
    ''' (one-based to zero-based), and otherwise becomes 4 (zero-based back to one-based).
    ''' </summary>
    Friend Shared Function AjustaIndex(ByVal indiceBaseZERO As Boolean, ByVal recebeuIndexPorParametro As Boolean, ByVal index As Integer) As Integer


        If indiceBaseZERO Then
            Return index
        ElseIf recebeuIndexPorParametro Then
            ' Ajusta para base ZERO
            Return index - 1
        Else
            ' Ajusta para base UM
            Return index + 1
        End If

    End Function


End Class
