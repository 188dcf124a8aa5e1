' Defines XML-serializable classes that each wrap one operation's request or reply. Request
' classes carry their input in arg0, and one also has an arg1 array. Reply classes carry the
' result in a property named return, and one reply carries nothing. XmlSerializer writes each
' class as an element in the namespace set by its XmlType attribute, with unqualified child
' elements in the sequence fixed by each Order value. Every setter stores its value and then
' raises PropertyChanged with the property's name, so listeners see every assignment, even one
' that writes the same value again.
Option Strict On
Option Explicit On

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Request wrapper with one child element, arg0. A null arg0 is left out of the written XML
    ''' rather than written as an empty element, because the element is not marked nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class executaEmissao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. The serializer fills objects through the public property, so
        ''' values set during deserialization also pass through the setter and raise
        ''' PropertyChanged.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        ''' <summary>
        ''' Order 0 puts arg0 first among the child elements. Once any member uses Order,
        ''' XmlSerializer requires every serialized member of the class to declare one, so a new
        ''' serialized property here needs an Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads arg0 back
                ' already sees the new value. No equality check is made, so assigning the same
                ' reference again still notifies.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers subscribe here. With none attached, RaiseEvent does nothing, so setters can be
        ''' called before any listener exists, including during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class reports through this method. The name passed must match the
        ''' property's declared name exactly, or a listener that matches on the name will miss the
        ''' change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper whose single child element is named return. The brackets around the property
    ''' name only escape the Visual Basic keyword, so both the XML element name and the notified
    ''' name are plain return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class incluiAndamentoEventosManuaisResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As andamentoProcessoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string is return without brackets, which matches the property's real name as
                ' seen through reflection and data binding.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with the same shape as executaEmissao, except that its arg0 holds an
    ''' andamentoProcessoED. That is the same type that incluiAndamentoEventosManuaisResponse
    ''' returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class incluiAndamentoEventosManuais
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 notifies, but changing fields inside the existing
                ' andamentoProcessoED does not go through this setter.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper whose return element holds a pdfED. Its name is executaSegundaViaImposicao
    ''' plus Response, the request class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class executaSegundaViaImposicaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As pdfED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the same processoPenalidadeED type in arg0 as executaEmissao and
    ''' cancelaEncerramento, so a value of that type can be assigned to any of these request
    ''' wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class executaSegundaViaImposicao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it serializes to an empty element and reading a reply yields no data
    ''' beyond the element itself. It still implements INotifyPropertyChanged, so code written
    ''' against that interface can handle it like the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class cancelaEncerramentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with the same arg0 shape as executaEmissao. Its name plus Response gives
    ''' cancelaEncerramentoResponse, which holds no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class cancelaEncerramento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose return value is a plain String. A null string leaves the return element out, and
    ''' an absent element leaves the property as Nothing after deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class verificaGravaPeriodoLiberacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request wrapper here with two inputs. The arg0 element is written first, followed
    ''' by the arg1 elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class verificaGravaPeriodoLiberacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        ''' <summary>
        ''' Array of impedimentosED. It may be Nothing, and this class enforces no element count.
        ''' </summary>
        Private arg1Field() As impedimentosED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array property writes each item as its own sibling arg1 element, with
        ''' no wrapping container. For example, a two-item array produces arg0 followed by two
        ''' consecutive arg1 elements, and reading that XML back rebuilds a two-item array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As impedimentosED()
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Only replacing the whole array notifies. Assigning into an item of the existing
                ' array bypasses this setter, so no event is raised for that change.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying an andamentoProcessoED in arg0, the same payload type used by
    ''' incluiAndamentoEventosManuais.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class listaValorCampoPorIntAndamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds seven Boolean elements and dadosSessao. Each Boolean has a companion Specified
    ''' property. XmlSerializer writes a Boolean only when its Specified flag is True, and when
    ''' reading it sets the flag to True for each Boolean element it finds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.example/")>  _
    Public Class acaoBotaoRequerimentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Boolean backing fields come in pairs: the value, and whether that value was
        ''' supplied. Both start False, so a new instance sends no Boolean elements until the
        ''' Specified flags are set.
        ''' </summary>
        Private cancelaSegundaViaCetranField As Boolean
        
        Private cancelaSegundaViaCetranFieldSpecified As Boolean
        
        Private cancelaSegundaViaDefesaField As Boolean
        
        Private cancelaSegundaViaDefesaFieldSpecified As Boolean
        
        Private cancelaSegundaViaJariField As Boolean
        
        Private cancelaSegundaViaJariFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because this field is a reference type, it needs no Specified flag. Leaving it as
        ''' Nothing leaves the dadosSessao element out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private executaEmissaoField As Boolean
        
        Private executaEmissaoFieldSpecified As Boolean
        
        Private executaSegundaViaCetranField As Boolean
        
        Private executaSegundaViaCetranFieldSpecified As Boolean
        
        Private executaSegundaViaDefesaField As Boolean
        
        Private executaSegundaViaDefesaFieldSpecified As Boolean
        
        Private executaSegundaViaJariField As Boolean
        
        Private executaSegundaViaJariFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 7 go to the value properties only. The Specified properties carry no
        ''' Order, because XmlIgnore keeps them out of the element sequence altogether.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cancelaSegundaViaCetran() As Boolean
            Get
                Return Me.cancelaSegundaViaCetranField
            End Get
            Set
                Me.cancelaSegundaViaCetranField = value
                Me.RaisePropertyChanged("cancelaSegundaViaCetran")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting cancelaSegundaViaCetran to True while this flag stays False writes no
        ''' cancelaSegundaViaCetran element, so the receiver sees the value as absent rather than
        ''' True. Set both to send True, or set only this flag to send an explicit False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaCetranSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaCetranFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the value property.
                ' A listener watching only the value is therefore not told when the element is
                ' switched on or off.
                Me.cancelaSegundaViaCetranFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaCetranSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cancelaSegundaViaDefesa() As Boolean
            Get
                Return Me.cancelaSegundaViaDefesaField
            End Get
            Set
                Me.cancelaSegundaViaDefesaField = value
                Me.RaisePropertyChanged("cancelaSegundaViaDefesa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaDefesaSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaDefesaFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaDefesaFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaDefesaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cancelaSegundaViaJari() As Boolean
            Get
                Return Me.cancelaSegundaViaJariField
            End Get
            Set
                Me.cancelaSegundaViaJariField = value
                Me.RaisePropertyChanged("cancelaSegundaViaJari")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelaSegundaViaJariSpecified() As Boolean
            Get
                Return Me.cancelaSegundaViaJariFieldSpecified
            End Get
            Set
                Me.cancelaSegundaViaJariFieldSpecified = value
                Me.RaisePropertyChanged("cancelaSegundaViaJariSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places dadosSessao after the three cancelaSegundaVia elements and before the
        ''' four executa elements in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' After deserialization, executaEmissao is True only when its element was present with a
        ''' true value. If the element was absent, both executaEmissao and executaEmissaoSpecified
        ''' stay False, so check the flag to tell absent from false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property executaEmissao() As Boolean
            Get
                Return Me.executaEmissaoField
            End Get
            Set
                Me.executaEmissaoField = value
                Me.RaisePropertyChanged("executaEmissao")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialization reads this flag, so it must be set by whoever fills the object. Setting
        ''' executaEmissao alone has no effect on the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaEmissaoSpecified() As Boolean
            Get
                Return Me.executaEmissaoFieldSpecified
            End Get
            Set
                Me.executaEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("executaEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property executaSegundaViaCetran() As Boolean
            Get
                Return Me.executaSegundaViaCetranField
            End Get
            Set
                Me.executaSegundaViaCetranField = value
                Me.RaisePropertyChanged("executaSegundaViaCetran")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaCetranSpecified() As Boolean
            Get
                Return Me.executaSegundaViaCetranFieldSpecified
            End Get
            Set
                Me.executaSegundaViaCetranFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaCetranSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property executaSegundaViaDefesa() As Boolean
            Get
                Return Me.executaSegundaViaDefesaField
            End Get
            Set
                Me.executaSegundaViaDefesaField = value
                Me.RaisePropertyChanged("executaSegundaViaDefesa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaDefesaSpecified() As Boolean
            Get
                Return Me.executaSegundaViaDefesaFieldSpecified
            End Get
            Set
                Me.executaSegundaViaDefesaFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaDefesaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes this the last child element. Any new serialized member needs its own
        ''' distinct Order value, and choosing 8 or higher places it after this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property executaSegundaViaJari() As Boolean
            Get
                Return Me.executaSegundaViaJariField
            End Get
            Set
                Me.executaSegundaViaJariField = value
                Me.RaisePropertyChanged("executaSegundaViaJari")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaSegundaViaJariSpecified() As Boolean
            Get
                Return Me.executaSegundaViaJariFieldSpecified
            End Get
            Set
                Me.executaSegundaViaJariFieldSpecified = value
                Me.RaisePropertyChanged("executaSegundaViaJariSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by all fifteen setters above. The Specified flags are reported under their own
        ''' property names, not under the names of the values they control.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
