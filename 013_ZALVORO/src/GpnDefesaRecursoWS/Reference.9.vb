' Defines XML-serializable request and response message classes for a SOAP service in the
' defesarecurso namespace, in the shape the System.Xml code generator emits for XmlSerializer.
' Each request class wraps a single defesaRecursoED in an element named arg0. Every response class
' except alteraDataLimiteRecurso2InstanciaResponse carries one back in an element named return.
' infracaoDefesaGpdED is a flat record whose optional integer elements are paired with Specified
' flags that decide whether they are written. Every class implements INotifyPropertyChanged, and
' every setter stores its value before raising the event, so handlers see the new state.
Option Strict On
Option Explicit On


Namespace GpnDefesaRecursoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class cancelaDefesa2Instancia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload of this request, Nothing until assigned; because the element attribute does not
        ''' set IsNullable, XmlSerializer writes no arg0 element at all while it is Nothing.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first child in the XML sequence, and Unqualified writes the
        ''' child element without the type's namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification fires after the field is updated and on every assignment,
                ' including when the same reference is assigned again, since there is no equality
                ' check.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing delegate named PropertyChangedEvent for this event, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the backing delegate into a local before testing it means a handler removed
            ' on another thread between the test and the call cannot turn the invocation into a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The delegate is Nothing when no handler is attached, and the notification is then
            ' skipped without error.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class alteraDataLimiteRecurso2InstanciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This response declares no data members, so it maps to an empty element, and no setter in
        ''' this declaration calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other classes, so the null check and the invocation
            ' act on one delegate instance.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class alteraDataLimiteRecurso2Instancia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload; XmlSerializer reads and writes it through the arg0 property, not this
        ''' field, so assigning the field directly skips the change notification.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        ''' <summary>
        ''' With Order set on an element, XmlSerializer expects every serialized member of the class
        ''' to carry an Order, and arg0 is the only one here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The name passed must match the property name exactly, or bound listeners will
                ' not recognise which property changed.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the event's backing field once so the subsequent call cannot observe a
            ' concurrent change to the handler list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class consultaDefesaPrincipalComProtocoloGPDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value returned by the service, filled in by XmlSerializer when the response element is
        ''' read; stays Nothing if the reply has no return element.
        ''' </summary>
        Private returnField As defesaRecursoED
        
        ''' <summary>
        ''' The brackets escape the keyword Return so it can be a property name; the element name
        ''' XmlSerializer uses is the property name, so the XML element is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As defesaRecursoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the unbracketed name "return", which is how the property's
                ' name appears to reflection and data binding.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class consultaDefesaPrincipalComProtocoloGPD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload sent as arg0; the same defesaRecursoED type is used both to send and to receive,
        ''' so one instance can be passed in and a different one read from the response.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raising after the store keeps the notification consistent with the getter, which
                ' simply returns the field.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class validaCondicoesParaAlterarCancelarJulgamentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filled by deserialization of the reply; a missing element leaves it Nothing rather than
        ''' raising an error, so callers must test for Nothing.
        ''' </summary>
        Private returnField As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As defesaRecursoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Deserialization assigns through this setter, so handlers attached before reading
                ' also fire while the object is being populated.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class validaCondicoesParaAlterarCancelarJulgamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload element for this request; only one member exists, so its Order of 0 covers the
        ''' whole sequence.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Fires for every assignment, so setting arg0 from code and filling it during
                ' deserialization both notify listeners.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class incluiDataLimiteRecurso1InstanciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply payload; holds Nothing until the response is deserialized or the property is set.
        ''' </summary>
        Private returnField As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As defesaRecursoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Notification name is the plain text "return", matching what reflection reports
                ' for the bracketed property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class incluiDataLimiteRecurso1Instancia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload sent under the arg0 element; the wrapper itself carries no other data.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the assignment, matching the order used by every setter in the
                ' namespace.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class infracaoDefesaGpdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed strings need no Specified flag: a Nothing value omits the element, while
        ''' an empty string is written as an empty element.
        ''' </summary>
        Private ampLegalField As String
        
        ''' <summary>
        ''' Integer defaults to 0, which cannot be told apart from a real 0, so presence in the XML
        ''' is tracked separately by codInfrFieldSpecified.
        ''' </summary>
        Private codInfrField As Integer
        
        ''' <summary>
        ''' Backing flag for codInfrSpecified; False by default, so codInfr is left out of the XML
        ''' until the flag is set.
        ''' </summary>
        Private codInfrFieldSpecified As Boolean
        
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        Private competenciaField As String
        
        ''' <summary>
        ''' Nested complex element; its content is serialized by the sessionED type's own
        ''' attributes, and Nothing omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Same value-plus-flag pairing as codInfr; nroUnico is written only when
        ''' nroUnicoFieldSpecified is True.
        ''' </summary>
        Private nroUnicoField As Integer
        
        Private nroUnicoFieldSpecified As Boolean
        
        Private nsuAinfrField As String
        
        Private placaField As String
        
        ''' <summary>
        ''' Another optional integer; its presence is governed by samdInfrFieldSpecified, not by
        ''' whether the value is nonzero.
        ''' </summary>
        Private samdInfrField As Integer
        
        Private samdInfrFieldSpecified As Boolean
        
        Private situacaoField As String
        
        ''' <summary>
        ''' Order:=0 through Order:=9 fix the element sequence as ampLegal, codInfr, codOat,
        ''' competencia, dadosSessao, nroUnico, nsuAinfr, placa, samdInfr, situacao, which incoming
        ''' XML must follow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ampLegal() As String
            Get
                Return Me.ampLegalField
            End Get
            Set
                Me.ampLegalField = value
                Me.RaisePropertyChanged("ampLegal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codInfr() As Integer
            Get
                Return Me.codInfrField
            End Get
            Set
                ' Setting codInfr does not set codInfrSpecified; a caller must set both, or the
                ' value stays out of the XML.
                Me.codInfrField = value
                Me.RaisePropertyChanged("codInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, and XmlSerializer recognises the
        ''' nameSpecified pattern: codInfr = 5 with codInfrSpecified False sends no codInfr element,
        ''' while reading a codInfr element sets the flag to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codInfrSpecified() As Boolean
            Get
                Return Me.codInfrFieldSpecified
            End Get
            Set
                Me.codInfrFieldSpecified = value
                Me.RaisePropertyChanged("codInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=2 places codOat after codInfr, and when codInfr is not specified codOat follows
        ''' ampLegal directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether codOat is written, and becomes True after deserialization when the
        ''' element was present, letting callers tell an absent value from an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text element at position 3 with no presence flag; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property competencia() As String
            Get
                Return Me.competenciaField
            End Get
            Set
                Me.competenciaField = value
                Me.RaisePropertyChanged("competencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a sessionED instance replaces the reference without copying its contents, and
        ''' the notification reports only that dadosSessao changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Position 5 in the sequence; a value of 0 is still written when nroUnicoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroUnico() As Integer
            Get
                Return Me.nroUnicoField
            End Get
            Set
                Me.nroUnicoField = value
                Me.RaisePropertyChanged("nroUnico")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML by XmlIgnore; it only governs whether nroUnico is emitted and
        ''' records whether it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroUnicoSpecified() As Boolean
            Get
                Return Me.nroUnicoFieldSpecified
            End Get
            Set
                Me.nroUnicoFieldSpecified = value
                Me.RaisePropertyChanged("nroUnicoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at position 6; like the other strings here it is written whenever it is
        ''' not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 7, between nsuAinfr and samdInfr in the required element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Position 8; written only when samdInfrSpecified is True, regardless of its value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdInfr() As Integer
            Get
                Return Me.samdInfrField
            End Get
            Set
                Me.samdInfrField = value
                Me.RaisePropertyChanged("samdInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization True means the reply contained samdInfr, False means samdInfr
        ''' holds the default 0 only because the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfrSpecified() As Boolean
            Get
                Return Me.samdInfrFieldSpecified
            End Get
            Set
                Me.samdInfrFieldSpecified = value
                Me.RaisePropertyChanged("samdInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element in the sequence at Order 9, with no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property situacao() As String
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Each Specified setter also raises its own notification, so listeners see separate events
        ''' for a value and its flag.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the handler list taken once so the test and the invocation use the
            ' same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.example/")>  _
    Partial Public Class listaInfracaoGPD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single payload this request carries, assigned before sending; the class has no other
        ''' data members.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies listeners with the literal property name after the new payload is
                ' stored.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached the copied delegate is Nothing and the method returns
            ' without raising anything.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
