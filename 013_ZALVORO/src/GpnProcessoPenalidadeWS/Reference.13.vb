' Defines XML message shapes for a SOAP-style service, so that XmlSerializer can read and write
' them. Some classes carry arguments as arg0 and arg1 elements, and others carry a single return
' element, and each class is mapped into the service's XML namespace. A caller sets properties,
' the serializer writes the child elements in their Order values, and replies are read back the
' same way into objects. Every class keeps its state in private backing fields and raises
' PropertyChanged from each setter, so bound listeners see updates. Optional Boolean elements are
' paired with Specified flags that decide whether they are written at all.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' XmlType places this type in the service's namespace. Unqualified Form on each child element
    ''' means arg0 and arg1 are written without a namespace. Changing either setting alters the XML
    ''' the service receives. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class setaValoresReavaliacaoNoControleInfracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null by default. A null arg0 is left out of the XML rather than written as an empty
        ''' element, because the element is not marked nullable.
        ''' </summary>
        Private arg0Field As eventoED
        
        ''' <summary>
        ''' Array payload. XmlElementAttribute on the property flattens it, so each item becomes its
        ''' own sibling arg1 element with no wrapping element. For example, two items serialize as
        ''' arg0 followed by two arg1 elements. A null or empty array writes no arg1 at all.
        ''' </summary>
        Private arg1Field() As processoPenalidadeInfracaoReavaliacaoED
        
        ''' <summary>
        ''' Order 0 puts arg0 before arg1. Once any element in a class uses Order, XmlSerializer
        ''' requires it on every serialized element, so a new property here must also get an Order
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As eventoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The setter stores the reference as given and raises PropertyChanged on every
                ' assignment, even when the new value equals the old one, because nothing compares
                ' them first.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("arg1", Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg1() As processoPenalidadeInfracaoReavaliacaoED()
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Assigning a new array raises the event. Changing an item inside the existing
                ' array does not, since only this setter raises it.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here run synchronously inside each setter. That includes
        ''' deserialization, when the serializer assigns properties as it reads elements.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers. The name passed in must match the property name exactly for listeners that
        ''' filter by name to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a single argument, arg0, under the same order and namespace rules as the
    ''' two-argument class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class listaAndamentosEventoManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null by default and then omitted from the XML.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' Carries one result element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class encerraProcessoPenalidadeManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword so the property, and therefore the XML
        ''' element, can be named return. The string passed to RaisePropertyChanged uses the bare
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As encerramentoProcessoPenalidadeED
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
    ''' Its arg0 has the same type as the return element of encerraProcessoPenalidadeManualResponse
    ''' and the arg0 of confirmaEncerramento, so an object of that type fits all three without
    ''' conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class encerraProcessoPenalidadeManual
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As encerramentoProcessoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As encerramentoProcessoPenalidadeED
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
    ''' Holds a session object plus three optional Booleans, each with a companion Specified
    ''' property. XmlSerializer writes a Boolean only when its flag is True. When reading, it sets
    ''' the flag True if the element is present, which tells False apart from absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class acaoBotaoEmissaoTermoCienciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Defaults to False. Without its Specified flag set, the value never reaches the XML.
        ''' </summary>
        Private executaCancelamentoField As Boolean
        
        ''' <summary>
        ''' Companion flag that must be set True alongside executaCancelamento for that element to
        ''' be serialized.
        ''' </summary>
        Private executaCancelamentoFieldSpecified As Boolean
        
        Private executaEmissaoField As Boolean
        
        Private executaEmissaoFieldSpecified As Boolean
        
        Private executaReemissaoField As Boolean
        
        Private executaReemissaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property executaCancelamento() As Boolean
            Get
                Return Me.executaCancelamentoField
            End Get
            Set
                ' Setting the value does not touch the Specified flag, so callers set both. For
                ' example, executaCancelamento = True with executaCancelamentoSpecified left False
                ' produces XML with no executaCancelamento element.
                Me.executaCancelamentoField = value
                Me.RaisePropertyChanged("executaCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its
        ''' name pattern, so renaming it breaks the optional-element handling.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaCancelamentoSpecified() As Boolean
            Get
                Return Me.executaCancelamentoFieldSpecified
            End Get
            Set
                Me.executaCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("executaCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places it after executaCancelamento. When an element is omitted, the ones still
        ''' written keep their relative order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Same pairing as above, for executaEmissao.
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
        
        ''' <summary>
        ''' Order 3 makes this the last element. With all three flags True, the XML lists
        ''' dadosSessao, executaCancelamento, executaEmissao and executaReemissao in that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property executaReemissao() As Boolean
            Get
                Return Me.executaReemissaoField
            End Get
            Set
                Me.executaReemissaoField = value
                Me.RaisePropertyChanged("executaReemissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property executaReemissaoSpecified() As Boolean
            Get
                Return Me.executaReemissaoFieldSpecified
            End Get
            Set
                ' Raises its own notification separately from executaReemissao, so a listener sees
                ' two events when a caller sets both.
                Me.executaReemissaoFieldSpecified = value
                Me.RaisePropertyChanged("executaReemissaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the object above as its return element. After a reply is read, each Specified flag
    ''' shows whether the service sent that Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class habilitaBotaoEmissaoTermoCienciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null until set or read. When null, the XML carries no return element.
        ''' </summary>
        Private returnField As acaoBotaoEmissaoTermoCienciaED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As acaoBotaoEmissaoTermoCienciaED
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
    ''' Sends a processoPenalidadeED as its single arg0 element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class habilitaBotaoEmissaoTermoCiencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
    ''' Returns the same processoPenalidadePesquisaED type that pesquisaProcessoPorCondutor takes as
    ''' arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoPorCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As processoPenalidadePesquisaED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As processoPenalidadePesquisaED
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
    ''' Two arguments, always written as arg0 then arg1 because of their Order values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class pesquisaProcessoPorCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' A single object rather than an array, so at most one arg1 element is written. This
        ''' differs from the array-typed arg1 in setaValoresReavaliacaoNoControleInfracao.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As processoPenalidadePesquisaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so it serializes to an empty element and reading one yields an object
    ''' with no values. Nothing in this class calls RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaEncerramentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept to satisfy INotifyPropertyChanged even though the class has no properties to
        ''' report.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Its arg0 has the same type as in encerraProcessoPenalidadeManual and follows the same
    ''' element rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class confirmaEncerramento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null by default and then omitted from the XML.
        ''' </summary>
        Private arg0Field As encerramentoProcessoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As encerramentoProcessoPenalidadeED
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
    ''' Like confirmaEncerramentoResponse, an empty element with no properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class cancelaNotificacaoPessoalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no setters in this class, nothing here raises this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
