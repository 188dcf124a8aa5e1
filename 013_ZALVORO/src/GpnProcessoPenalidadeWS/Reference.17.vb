' Defines the XML message types for the GpnProcessoPenalidadeWS service. There is one data type,
' procReavBloqueioLibED, whose value-typed members each travel with a companion Specified flag.
' The rest are request wrappers that carry one arg0 element and response wrappers that carry one
' return element, except one response that carries nothing. XmlSerializer reads and writes every
' class, writing child elements in the sequence set by their Order values and taking the type
' namespace from XmlTypeAttribute. Every property setter stores its value and then raises
' PropertyChanged with the property's name, so listeners see each assignment. A value-typed member
' of procReavBloqueioLibED reaches the XML only when its Specified flag is True.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Serializable also allows binary and remoting serialization of these instances, and
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them. The
    ''' XmlType namespace applies to every class here, and unqualified child elements are written
    ''' without that namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class procReavBloqueioLibED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Long cannot be Nothing, so its default of 0 cannot mean "absent"; the paired Specified
        ''' field below carries that information instead.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' XmlSerializer reads a Boolean member named &lt;member&gt;Specified as the presence flag
        ''' for &lt;member&gt;. While this flag is False, codIndiv is left out on write, whatever
        ''' its value; after a read, the flag shows whether the element was in the incoming XML.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type needs no Specified flag: when the field is Nothing, XmlSerializer
        ''' simply omits the dadosSessao element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like the other value-typed fields, this one is written only when
        ''' motivoLiberacaoFieldSpecified is True, so a reason code of 0 can still be sent by
        ''' setting that flag.
        ''' </summary>
        Private motivoLiberacaoField As Integer
        
        Private motivoLiberacaoFieldSpecified As Boolean
        
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        ''' <summary>
        ''' tpRegistroField and registroField are independent members with separate presence flags;
        ''' setting one does not mark the other as specified.
        ''' </summary>
        Private tpRegistroField As Integer
        
        Private tpRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 5 fix the element sequence codIndiv, codProcessoPenalidade,
        ''' dadosSessao, motivoLiberacao, registro, tpRegistro. Once any member uses Order,
        ''' XmlSerializer requires every serialized member of the type to use it too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                ' Assigning a value does not set codIndivSpecified. For example, setting codIndiv
                ' to 42 while leaving the flag False still produces XML with no codIndiv element.
                Me.codIndivField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because no comparison is made first.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML while XmlSerializer still uses it, by its
        ''' name, to decide whether codIndiv is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Setting this flag to True is the step that makes the current codIndiv value,
                ' including 0, appear in the request.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places the session element between the two process codes and motivoLiberacao, so
        ''' the XML element order does not follow declaration order alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' The Integer is written as an xs:int element; its presence is governed by
        ''' motivoLiberacaoSpecified rather than by its value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property motivoLiberacao() As Integer
            Get
                Return Me.motivoLiberacaoField
            End Get
            Set
                Me.motivoLiberacaoField = value
                Me.RaisePropertyChanged("motivoLiberacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoLiberacaoSpecified() As Boolean
            Get
                Return Me.motivoLiberacaoFieldSpecified
            End Get
            Set
                ' The flag raises its own change notification, separate from the value property,
                ' so a listener can tell a presence change from a value change.
                Me.motivoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("motivoLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' registro is a Long, like codIndiv and codProcessoPenalidade, while motivoLiberacao and
        ''' tpRegistro are Integer; changing a type here changes the XML schema type expected on the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As the last element, at Order 5, tpRegistro is written after registro when both flags
        ''' are set, and omitted on its own when only its flag is False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpRegistro() As Integer
            Get
                Return Me.tpRegistroField
            End Get
            Set
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRegistroSpecified() As Boolean
            Get
                Return Me.tpRegistroFieldSpecified
            End Get
            Set
                Me.tpRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tpRegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' If nothing has subscribed, RaiseEvent does nothing, so setters work the same on objects
        ''' that are never bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private, so a derived class can raise notifications for properties
        ''' it adds. The name passed in must match the property name exactly, or bound listeners
        ''' will not match the notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is the sender and a new PropertyChangedEventArgs is created on every call;
            ' handlers run synchronously on the setter's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with one eventoED argument. No response class for it is declared in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class listaProcessosReavaliacaoBloqueioLiberado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No Specified flag exists because eventoED is a reference type; Nothing makes
        ''' XmlSerializer leave out the arg0 element.
        ''' </summary>
        Private arg0Field As eventoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoED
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
    ''' Request wrapper whose arg0 has the same andamentoProcessoED type that
    ''' consultaAndamentoEventoManualResponse returns, so a caller can build the request from an
    ''' earlier result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class consultaAndamentoEventoManual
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
    ''' Response wrapper that the serializer fills on read; a missing return element leaves the
    ''' property Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class consultaAndamentoEventoManualResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As andamentoProcessoED
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return so it can be used as the property name; the
        ''' XML element is still named "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As andamentoProcessoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the plain string "return" without brackets, matching
                ' how the property appears to reflection-based binding.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper with a processoPenalidadeED argument. The same argument type is also used by
    ''' executaEmissaoRequerimentoAntecipado and habilitaBotaoRequerimentoAntecipado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class listaHistoricoProcesso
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
    ''' Response with no data members, so it serializes to an empty element. Receiving it signals
    ''' only that the call completed, and the PropertyChanged plumbing below is never triggered by
    ''' anything in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class instauraPenalidadeAutomaticaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept so the class implements INotifyPropertyChanged in the same way as every other type
        ''' here, although no property raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose pesquisaProcessoED argument has the same type as the response's return
    ''' value, as in the consultaAndamentoEventoManual pair.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class validaCancelamentoTermoCiencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As pesquisaProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As pesquisaProcessoED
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
    ''' Read-side counterpart of validaCancelamentoTermoCiencia; the returned pesquisaProcessoED is
    ''' a separate deserialized instance, not the object that was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class validaCancelamentoTermoCienciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As pesquisaProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pesquisaProcessoED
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
    ''' Request wrapper: the processoPenalidadeED in arg0 is sent, and the matching response below
    ''' carries a pdfED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class executaEmissaoRequerimentoAntecipado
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
    ''' Response wrapper whose single return element holds the pdfED result of
    ''' executaEmissaoRequerimentoAntecipado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class executaEmissaoRequerimentoAntecipadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing here means the response contained no return element; callers should check for
        ''' that before reading the pdfED.
        ''' </summary>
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
    ''' Request wrapper sharing its processoPenalidadeED argument type with
    ''' executaEmissaoRequerimentoAntecipado, so one populated instance can be placed in both
    ''' requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class habilitaBotaoRequerimentoAntecipado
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
    ''' Response wrapper carrying an acaoBotaoRequerimentoED result for
    ''' habilitaBotaoRequerimentoAntecipado.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class habilitaBotaoRequerimentoAntecipadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field holds the deserialized result; because it is a reference type, its absence in
        ''' the XML leaves it Nothing rather than a default object.
        ''' </summary>
        Private returnField As acaoBotaoRequerimentoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As acaoBotaoRequerimentoED
            Get
                Return Me.returnField
            End Get
            Set
                ' Stores the reference as given, then notifies; later changes made through that
                ' same reference do not raise this class's event.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
