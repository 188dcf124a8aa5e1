' Carries the reply of an operation call as a single XML element holding an operacaoED, and raises
' PropertyChanged whenever that result object is replaced.
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace GpnEventoWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class executaOperacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As operacaoED

        ''' <summary>
        ''' The bracketed name escapes the Visual Basic keyword, but the XML element is still named
        ''' "return". When the property is Nothing, no element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property [return]() As operacaoED
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As operacaoED)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The setter passes the literal "return", which is the property name without brackets.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
