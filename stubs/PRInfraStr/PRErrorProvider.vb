' Stand-in for PRInfraStr.Controls.Wizards.PRErrorProvider (the PRInfraStr framework is not in
' this tree): an ErrorProvider that counts the controls it marks, so a form can tell whether its
' criteria passed (Count = 0).
Imports System.ComponentModel

Namespace Controls.Wizards

    Public Class PRErrorProvider
        Inherits ErrorProvider

        Private moControles As New List(Of Control)

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>
        ''' An empty message takes the mark off the control, as ErrorProvider does.
        ''' </summary>
        Public Shadows Sub SetError(ByVal oControle As Control, ByVal sMensagem As String)
            MyBase.SetError(oControle, sMensagem)
            moControles.Remove(oControle)
            If Not String.IsNullOrEmpty(sMensagem) Then moControles.Add(oControle)
        End Sub

        Public Shadows Sub Clear()
            MyBase.Clear()
            moControles.Clear()
        End Sub

        ''' <summary>
        ''' How many controls are marked with an error now.
        ''' </summary>
        Public Function Count() As Integer
            Return moControles.Count
        End Function

        ''' <summary>
        ''' Designer settings of the framework's automatic validation, which the forms leave off.
        ''' </summary>
        Public Property CodigoErro As Object
        Public Property IntervaloValidacaoAutomatica As Integer
        Public Property ValidacaoAutomatica As Boolean

    End Class

End Namespace
