' Designer for prLista. As a ParentControlDesigner it lets the control host child controls at
' design time, and it exposes the smart-tag actions.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design

Public Class prListaDesigner
    Inherits System.Windows.Forms.Design.ParentControlDesigner

    Private _actionListCollection As DesignerActionListCollection
    Public Overrides ReadOnly Property ActionLists() As DesignerActionListCollection
        Get
            ' Built once and cached, wrapping the designed control in a single prListaActionList.
            If _actionListCollection Is Nothing Then
                _actionListCollection = New DesignerActionListCollection()
                _actionListCollection.Add( _
                    New prListaActionList(Me.Control))
            End If
            Return _actionListCollection
        End Get
    End Property
End Class
