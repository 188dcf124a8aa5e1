' Property-grid editor that passes a Clone of the value to frmEdita_prList and returns that clone
' when Altera returns True, otherwise a second Clone.
Option Explicit On
Imports System.Windows.Forms, System.Drawing.Design.UITypeEditor
Imports System.ComponentModel
Imports System.Drawing.Design

Friend Class Editor_prList
    Inherits UITypeEditor

    Public Overloads Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Try
            ' Clone is called twice so one result can go to the form while the other is kept for
            ' the False case.
            Dim lista_original As Object = value.Clone
            Dim lista As Object = value.Clone
            Dim formularioEditaPRList As frmEdita_prList
            formularioEditaPRList = New frmEdita_prList
            If formularioEditaPRList.Altera(lista) Then
                Return lista
            Else
                Return lista_original
            End If
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function
    Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Try
            ' Modal makes the grid call EditValue from a button.
            Return UITypeEditorEditStyle.Modal
        Catch ex As Exception
            CFunGen.TrataErro(ex)
        End Try
    End Function
End Class
