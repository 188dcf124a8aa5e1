' Declares the XML-serializable data types, message-contract wrappers and client proxy for one WCF
' web service. A caller fills data objects such as arquivoSistemaED, propriedadesLista and ordem
' and passes them to a convenience method on GpnArquivoSistemaRNImplClient. That method packs them
' into a request wrapper such as lista1, sends the wrapper through the base channel and hands back
' only the wrapper's return member. Each wrapper's WrapperName matches the name of one XmlType
' class, so both kinds of type describe the same element names for an operation. Apart from the
' channel that each client instance holds, the types share no state.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnArquivoSistemaWS
    
    ''' <summary>
    ''' Holds one arquivoSistemaED as element arg0. Every data class below uses the same pattern: a
    ''' private backing field, and a property whose setter stores the value and then raises
    ''' PropertyChanged. The XmlType attribute puts each class in the service's schema namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As arquivoSistemaED
        
        ''' <summary>
        ''' Unqualified form writes arg0 with no namespace prefix, and Order:=0 fixes its position.
        ''' Once any member of a class carries Order, XmlSerializer requires it on every serialized
        ''' element of that class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As arquivoSistemaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' The string must match the property name exactly, or bound listeners will not
                ' refresh that property.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so properties can be set before
        ''' anyone subscribes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a Boolean, crescente, with a String, propriedade. Instances travel as the entries of
    ''' propriedadesLista.ordenacao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean is a value type and has no companion Specified member, so an instance whose
        ''' crescente was never set still serializes that element as false rather than leaving it
        ''' out.
        ''' </summary>
        Private crescenteField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 keeps propriedade after crescente in the XML. IsNullable is not set, so a
        ''' Nothing value is left out of the output entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Combines an array of ordem with two Integer values, serialized in the order ordenacao,
    ''' primeiro, quantidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array field, so replacing single entries in place does not raise PropertyChanged; only
        ''' assigning the whole property does.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        ''' <summary>
        ''' No XmlArray attribute is present, so the array is flattened: three ordem entries become
        ''' three sibling ordenacao elements with no wrapper. IsNullable:=true writes a Nothing
        ''' entry as an element marked xsi:nil instead of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer fields default to 0 and have no Specified member, so primeiro and quantidade are
        ''' always written. A caller that never sets them sends 0 for each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs an arquivoSistemaED as arg0 with a propriedadesLista as arg1, in that element order.
    ''' This is the same pair that the lista operation sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As arquivoSistemaED
        
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As arquivoSistemaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Response shape that holds one arquivoSistemaED under an element named return. The brackets
    ''' escape the Visual Basic keyword so that it can serve as a property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class buscaArquivoMaisRecenteTP1Response
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As arquivoSistemaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As arquivoSistemaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event uses the plain name return, without brackets, which is also the XML
                ' element name.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request shape for buscaArquivoMaisRecenteTP1. Like consulta, it carries one arquivoSistemaED
    ''' as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class buscaArquivoMaisRecenteTP1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As arquivoSistemaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As arquivoSistemaED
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
    ''' Response shape for chamaFuncaoGeraArquivo, holding an arquivoSistemaED under return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class chamaFuncaoGeraArquivoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As arquivoSistemaED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As arquivoSistemaED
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
    ''' Unlike the other request shapes, its arg0 is a condutorSuspensoED, while the matching
    ''' response still returns an arquivoSistemaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/")>  _
    Public Class chamaFuncaoGeraArquivo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As condutorSuspensoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As condutorSuspensoED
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
    ''' Message contract for chamaFuncaoGeraArquivo. With IsWrapped and this WrapperName, arg0 goes
    ''' inside a chamaFuncaoGeraArquivo element in the message body, the same element name the
    ''' XmlType class above uses. Members here are public fields, so they raise no change events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="chamaFuncaoGeraArquivo", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class chamaFuncaoGeraArquivo1
        
        ''' <summary>
        ''' MessageBodyMember places the field inside the wrapper, and the XmlElement form keeps
        ''' arg0 unqualified to match the data classes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As condutorSuspensoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing. The client's convenience method uses this constructor and
        ''' assigns the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As condutorSuspensoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper read back from the reply. WCF fills its return field from the
    ''' chamaFuncaoGeraArquivoResponse body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="chamaFuncaoGeraArquivoResponse", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class chamaFuncaoGeraArquivoResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' After a member-access dot a keyword needs no brackets, so Me.return refers to the field
        ''' while [return] names the parameter.
        ''' </summary>
        Public Sub New(ByVal [return] As arquivoSistemaED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for buscaArquivoMaisRecenteTP1, carrying one arquivoSistemaED in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaArquivoMaisRecenteTP1Response", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaArquivoMaisRecenteTP1Response1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As arquivoSistemaED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for lista. Body orders 0 and 1 write arg0 before arg1 inside the lista
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista1
        
        ''' <summary>
        ''' The filter-like first argument, which the convenience overload fills from its first
        ''' parameter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As arquivoSistemaED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As arquivoSistemaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper element is listaResponse, the only response here whose payload is an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElement("return") flattens the array, so a result with two items arrives as two
        ''' sibling return elements with no enclosing list element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As arquivoSistemaED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consulta, carrying a single arquivoSistemaED as arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As arquivoSistemaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for consulta. Its WrapperName is consultaResponse, while the class name
    ''' carries the suffix 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://arquivosistema.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arquivosistema.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As arquivoSistemaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As arquivoSistemaED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy over the GpnArquivoSistemaRNImpl contract. Each operation appears twice: an
    ''' interface implementation that takes and returns wrapper objects and forwards them to the
    ''' base Channel, and a public method that takes plain arguments, builds the wrapper, calls
    ''' through the interface and returns only the return member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnArquivoSistemaRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl)
        Implements ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from configuration. The overloads differ only in
        ''' where the binding and address come from.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must name a client endpoint in configuration. The overloads
        ''' below that add remoteAddress use it in place of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and address directly, so this constructor needs no configuration entry
        ''' at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from IntelliSense. The Channel call is
        ''' synchronous: it returns the reply wrapper or throws, for example a FaultException when
        ''' the service returns a fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnArquivoSistemaWS_GpnArquivoSistemaRNImpl_chamaFuncaoGeraArquivo(ByVal request As chamaFuncaoGeraArquivo1) As chamaFuncaoGeraArquivoResponse1 Implements ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl.chamaFuncaoGeraArquivo
            Return MyBase.Channel.chamaFuncaoGeraArquivo(request)
        End Function
        
        ''' <summary>
        ''' The CType to the interface dispatches to the implementing member above, which owns the
        ''' Channel call. retVal is read only after that call returns, so a failed call never
        ''' reaches the return line.
        ''' </summary>
        Public Function chamaFuncaoGeraArquivo(ByVal arg0 As condutorSuspensoED) As arquivoSistemaED
            Dim inValue As ZALVORO.GpnArquivoSistemaWS.chamaFuncaoGeraArquivo1 = New ZALVORO.GpnArquivoSistemaWS.chamaFuncaoGeraArquivo1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnArquivoSistemaWS.chamaFuncaoGeraArquivoResponse1 = CType(Me,ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl).chamaFuncaoGeraArquivo(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Same forwarding pattern as the other operations, applied to buscaArquivoMaisRecenteTP1.
        ''' It sends a buscaArquivoMaisRecenteTP11 wrapper and receives
        ''' buscaArquivoMaisRecenteTP1Response1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnArquivoSistemaWS_GpnArquivoSistemaRNImpl_buscaArquivoMaisRecenteTP1(ByVal request As buscaArquivoMaisRecenteTP11) As buscaArquivoMaisRecenteTP1Response1 Implements ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl.buscaArquivoMaisRecenteTP1
            Return MyBase.Channel.buscaArquivoMaisRecenteTP1(request)
        End Function
        
        ''' <summary>
        ''' Wraps the single argument, sends it, and unwraps return, which may be Nothing if the
        ''' reply carried no return element.
        ''' </summary>
        Public Function buscaArquivoMaisRecenteTP1(ByVal arg0 As arquivoSistemaED) As arquivoSistemaED
            Dim inValue As ZALVORO.GpnArquivoSistemaWS.buscaArquivoMaisRecenteTP11 = New ZALVORO.GpnArquivoSistemaWS.buscaArquivoMaisRecenteTP11
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnArquivoSistemaWS.buscaArquivoMaisRecenteTP1Response1 = CType(Me,ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl).buscaArquivoMaisRecenteTP1(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Unlike the other operations, this implementing member keeps the operation's own name, so
        ''' lista is overloaded. A lista1 argument selects this member, and two plain arguments
        ''' select the convenience overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As lista1) As listaResponse Implements ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' For example, lista(a, b) builds a lista1 with arg0 = a and arg1 = b, sends it, and
        ''' returns listaResponse.return as an arquivoSistemaED array. A reply with two return
        ''' elements yields two array entries.
        ''' </summary>
        Public Function lista(ByVal arg0 As arquivoSistemaED, ByVal arg1 As propriedadesLista) As arquivoSistemaED()
            Dim inValue As ZALVORO.GpnArquivoSistemaWS.lista1 = New ZALVORO.GpnArquivoSistemaWS.lista1
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALVORO.GpnArquivoSistemaWS.listaResponse = CType(Me,ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl).lista(inValue)
            Return retVal.return
        End Function
        
        ''' <summary>
        ''' Forwards the consulta1 wrapper unchanged and returns the reply wrapper as WCF
        ''' deserialized it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnArquivoSistemaWS_GpnArquivoSistemaRNImpl_consulta(ByVal request As consulta1) As consultaResponse1 Implements ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Plain-argument form of consulta. It follows the same wrap, call and unwrap sequence as
        ''' chamaFuncaoGeraArquivo and returns one arquivoSistemaED.
        ''' </summary>
        Public Function consulta(ByVal arg0 As arquivoSistemaED) As arquivoSistemaED
            Dim inValue As ZALVORO.GpnArquivoSistemaWS.consulta1 = New ZALVORO.GpnArquivoSistemaWS.consulta1
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnArquivoSistemaWS.consultaResponse1 = CType(Me,ZALVORO.GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl).consulta(inValue)
            Return retVal.return
        End Function
    End Class
End Namespace
