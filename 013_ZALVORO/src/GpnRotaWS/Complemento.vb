Option Strict Off
Option Explicit On

' Generated types this service's client needs and the other pieces of the folder lack, written
' from the operations' signatures (client methods, known types and callers), in the style of the
' sibling files.
Namespace GpnRotaWS
    
    ''' <summary>
    ''' Carries the appeal text fields and number. Its only value-type member, nroIntAlegacao, needs
    ''' nroIntAlegacaoSpecified set to True before it is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Public Class alegacaoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' String fields have no Specified flag. Nothing omits the element, while an empty string
        ''' sends an empty element, so the two reach the service differently.
        ''' </summary>
        Private alegacaoField As String

        ''' <summary>
        ''' Reference-typed like the strings. Left as Nothing, the element is left out of the
        ''' message rather than sent empty, because the serializer skips null members that are not
        ''' marked nullable.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' The session data travels as a nested element in position 2 of the sequence. Nothing here
        ''' builds or checks it, so whatever the caller assigns is sent as is.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Indicator flags are plain strings, so this class accepts any text. Any restriction to
        ''' particular codes has to come from the caller or the service.
        ''' </summary>
        Private indAtivoField As String

        Private indJulgamentoReveliaField As String

        ''' <summary>
        ''' An Integer cannot be Nothing and starts at 0, so 0 alone cannot tell "no number" from
        ''' the number zero. That is why the separate Specified flag exists.
        ''' </summary>
        Private nroIntAlegacaoField As Integer

        ''' <summary>
        ''' The serializer pairs this flag with nroIntAlegacao by the naming pattern member name
        ''' plus "Specified". It starts False, so setting nroIntAlegacao to 42 on a new object still
        ''' sends nothing until the flag is set to True.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean

        Private parecerField As String

        Private resumoField As String

        ''' <summary>
        ''' The Order values 0 through 7 fix the element sequence the service expects. Once one
        ''' member carries Order, every serialized member must, so a new property needs the next
        ''' number. The Specified property is exempt because it is XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                ' The getter hands back the stored string as is, with no trimming or defaulting.
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                ' The event fires after the field is stored, so handlers that read the property
                ' see the new value. There is no equality check, so assigning the same value fires
                ' it again.
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' The event name is a string literal that must match the property name. If the
                ' property is renamed and the literal is not, name-based listeners stop updating.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The stored session object is returned by reference, so changes made through it
                ' also change what this object later serializes.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property

        ''' <summary>
        ''' Assigning this property never touches nroIntAlegacaoSpecified. The two must be set
        ''' separately, or the number is silently dropped from the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                ' Only nroIntAlegacao is reported here. A listener that also tracks whether the
                ' number will be sent has to watch the Specified property's own event.
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property

        ''' <summary>
        ''' Same rule as the other Specified flags: False omits nroIntAlegacao, whatever number it
        ''' holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                ' When a reply is read, the serializer sets this flag to True if nroIntAlegacao
                ' was present. A False after deserialization therefore means the element was
                ' absent, even though the number reads 0.
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                ' Like the other string setters, this one stores the value and then raises the
                ' event under its own property name.
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property

        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters work
        ''' with or without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter routes through here, and each call allocates a fresh
        ''' PropertyChangedEventArgs carrying only the name passed in.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the consultaSimples reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single rotaED that consultaSimples returns. It is Nothing when the reply
        ''' carried no return element.
        ''' </summary>
        Private returnField As rotaED

        ''' <summary>
        ''' The brackets let the property use the reserved word return, so the XML element is named
        ''' return to match the reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As rotaED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the literal "return" without brackets, which is the name a
                ' binding sees.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the exclui request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The rotaED passed to exclui sits in an arg0 element, the same shape
        ''' existeResultadoParaEvento uses.
        ''' </summary>
        Private arg0Field As rotaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As rotaED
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
    ''' Known type of the exclui reply: it carries nothing back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' With no data members, an instance serializes to an element with no children, matching a
        ''' reply that returns nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Known type of the existeResultadoParaEvento request: arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class existeResultadoParaEvento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The request wraps one rotaED as arg0, and the reply answers with a single Boolean.
        ''' </summary>
        Private arg0Field As rotaED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property arg0() As rotaED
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
    ''' Known type of the existeResultadoParaEvento reply: the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/")>  _
    Public Class existeResultadoParaEventoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Boolean has no Specified flag here, so False is always written on send. On receive, a
        ''' missing return element also leaves False, so "absent" and "false" read the same.
        ''' </summary>
        Private returnField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, [Order]:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' As in the other reply type, the reported name is "return", without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Reply of inclui. The result arrives in a return element inside incluiResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://rota.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        ''' <summary>
        ''' This is a public field rather than a property, so it raises no change notification. Its
        ''' namespace on the MessageBodyMember must match the wrapper namespace for the return
        ''' element to be found in incluiResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://rota.gpn.det.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As rotaED
        
        ''' <summary>
        ''' Creates an empty reply whose [return] stays Nothing until something assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As rotaED)
            MyBase.New
            ' The Me qualifier separates the field from the parameter of the same name. Without
            ' it, the parameter would be assigned to itself and the field would stay Nothing.
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
