' XML-serializable search argument for the profissional namespace, made of a company code, session
' data and a list of nullable short type codes. Every property setter stores the value and then
' raises PropertyChanged with the property's name, so bound views refresh.
Option Strict On
Option Explicit On


Namespace TelvaDor
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8827"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://profissional.det.teltalix.com/")>  _
    Public Class profissionalPesqED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields. XML serialization goes through the public properties, which set these
        ''' fields.
        ''' </summary>
        Private codEmpresaField As String
        
        Private dadosSessaoField As sessionED
        
        Private tpProfisListaField() As Global.System.Nullable(Of Short)
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEmpresa() As String
            Get
                Return Me.codEmpresaField
            End Get
            Set
                Me.codEmpresaField = value
                Me.RaisePropertyChanged("codEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement is used on an array, each item is written as its own repeated
        ''' tpProfisLista element with no enclosing list element. IsNullable lets a Nothing item
        ''' appear as a nil element instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tpProfisLista", [Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property tpProfisLista() As Global.System.Nullable(Of Short)()
            Get
                Return Me.tpProfisListaField
            End Get
            Set
                Me.tpProfisListaField = value
                Me.RaisePropertyChanged("tpProfisLista")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Runs on every set, even when the new value equals the old one. RaiseEvent does nothing
        ''' when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
