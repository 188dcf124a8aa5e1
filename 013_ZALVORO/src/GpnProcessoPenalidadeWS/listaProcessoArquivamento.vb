' Serializable data class holding two XML-mapped arguments, written in order as unqualified
' elements arg0 and arg1 under the processopenalidade namespace. Each property keeps its value in
' a private backing field and raises PropertyChanged with its own name after every assignment. The
' event is raised even when the new value equals the old one.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeWS
    
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679")>  _
    Partial Public Class listaProcessoArquivamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoArquivamentoED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoArquivamentoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The field is written before the event fires, so a handler that reads arg0 sees
                ' the new value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setting a
            ' property with no listeners raises no error.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
