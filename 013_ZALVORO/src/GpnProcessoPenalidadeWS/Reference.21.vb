' Defines the XML message types exchanged with a SOAP web service: request wrappers that carry
' arg0 or arg1 parameters, response wrappers that expose a single return element, and two data
' records. XmlSerializer reads and writes each class through its public properties. It emits child
' elements in the Order given, without namespace qualification, while the class type itself is
' bound to the service's XML namespace. Each value-typed element here has a companion ...Specified
' flag, which the serializer checks before writing and sets after reading, so callers must set
' both. Every setter stores the value and then raises PropertyChanged with that property's name;
' none validates or compares values.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics

Namespace GpnProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the return property. It stays Nothing until the serializer fills it
        ''' from a response or a caller assigns it, and XmlSerializer omits the element while it is
        ''' Nothing.
        ''' </summary>
        Private returnField As processoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As processoPenalidadeED
            Get
                Return Me.returnField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads return
                ' inside PropertyChanged already sees the new value. There is no equality check,
                ' so assigning the same object again still raises the event.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the name exactly as the setter passes it, for example "return" rather
        ''' than the bracketed VB identifier [return].
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Common notification path for every setter in this class. It is Protected so that another
        ''' part of the partial class can raise the same event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field VB creates for the PropertyChanged event.
            ' Copying it to a local means that a handler removed on another thread between the
            ' check and the call cannot turn the call into an invocation of Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped. That is
            ' always the case while the serializer fills a freshly created instance, since nothing
            ' has subscribed yet.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class consultaSimples
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sole request parameter. Order 0 makes it the first and only child element, named arg0.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the reference is replaced. Changes made later inside the
                ' processoPenalidadeED object itself do not pass through here and raise nothing on
                ' this class.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class acaoBotaoEmissaoPostalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value written for cancelar only when cancelarFieldSpecified is True. Otherwise the
        ''' Boolean default False stays here and no element is emitted.
        ''' </summary>
        Private cancelarField As Boolean
        
        ''' <summary>
        ''' Presence flag paired with cancelarField by the XmlSerializer Specified naming
        ''' convention. It is read before cancelar is written and set to True when a cancelar
        ''' element is read, so False after deserialization means the element was absent rather than
        ''' false.
        ''' </summary>
        Private cancelarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it needs no presence flag: Nothing means the dadosSessao element is
        ''' left out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Example: setting solicitaEmissao = True while solicitaEmissaoSpecified stays False sends
        ''' no solicitaEmissao element at all, so the receiver sees it as missing, not as True.
        ''' </summary>
        Private solicitaEmissaoField As Boolean
        
        Private solicitaEmissaoFieldSpecified As Boolean
        
        Private solicitaReemissaoField As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as cancelar and solicitaEmissao. Its element comes fourth
        ''' because of Order 3, after dadosSessao and solicitaEmissao.
        ''' </summary>
        Private solicitaReemissaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cancelar() As Boolean
            Get
                Return Me.cancelarField
            End Get
            Set
                ' Setting cancelar does not touch cancelarSpecified; the caller must set both for
                ' the value to reach the XML.
                Me.cancelarField = value
                Me.RaisePropertyChanged("cancelar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cancelarSpecified() As Boolean
            Get
                Return Me.cancelarFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML itself; it only decides whether the
                ' cancelar element appears.
                Me.cancelarFieldSpecified = value
                Me.RaisePropertyChanged("cancelarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property solicitaEmissao() As Boolean
            Get
                Return Me.solicitaEmissaoField
            End Get
            Set
                ' As with cancelar, storing True here is not enough by itself;
                ' solicitaEmissaoSpecified must also be True for the element to be written.
                Me.solicitaEmissaoField = value
                Me.RaisePropertyChanged("solicitaEmissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property solicitaEmissaoSpecified() As Boolean
            Get
                Return Me.solicitaEmissaoFieldSpecified
            End Get
            Set
                Me.solicitaEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("solicitaEmissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property solicitaReemissao() As Boolean
            Get
                Return Me.solicitaReemissaoField
            End Get
            Set
                ' Independent of solicitaEmissao: the setters here do not enforce any relation
                ' between the two request flags, so both may be True at once.
                Me.solicitaReemissaoField = value
                Me.RaisePropertyChanged("solicitaReemissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property solicitaReemissaoSpecified() As Boolean
            Get
                Return Me.solicitaReemissaoFieldSpecified
            End Get
            Set
                Me.solicitaReemissaoFieldSpecified = value
                Me.RaisePropertyChanged("solicitaReemissaoSpecified")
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class habilitaBotaoEmissaoPostalResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the acaoBotaoEmissaoPostalED read from the response body. Its Boolean members are
        ''' only meaningful where their Specified flags came back True.
        ''' </summary>
        Private returnField As acaoBotaoEmissaoPostalED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As acaoBotaoEmissaoPostalED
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class habilitaBotaoEmissaoPostal
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request parameter of the same type as consultaSimples.arg0, so the same
        ''' processoPenalidadeED instance can be assigned to either request.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class encerraProcessoPenalidadePorReavaliacaoBloqueioLiberadoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No properties are declared here, so an instance serializes to an empty element and a
        ''' received one carries nothing beyond its presence. The event members keep the class in
        ''' the same shape as the others.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class encerraProcessoPenalidadePorReavaliacaoBloqueioLiberado
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First request parameter, written before arg1 because of Order 0. Nothing omits it.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        ''' <summary>
        ''' Integer parameter that is sent only when arg1FieldSpecified is True. Without that flag
        ''' the default 0 is not transmitted, which keeps an explicit 0 distinguishable from not
        ''' sent.
        ''' </summary>
        Private arg1Field As Integer
        
        ''' <summary>
        ''' Set to True by the serializer when an arg1 element is read; it stays False otherwise.
        ''' </summary>
        Private arg1FieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Integer
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Example: arg1 = 3 with arg1Specified = False serializes arg0 alone, while
                ' arg1Specified = True adds an arg1 element holding 3.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                Return Me.arg1FieldSpecified
            End Get
            Set
                ' Raises its own PropertyChanged, separate from arg1, so observers watching arg1
                ' alone are not told when the value starts or stops being sent.
                Me.arg1FieldSpecified = value
                Me.RaisePropertyChanged("arg1Specified")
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class listaTipoDocumento
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Single request parameter. The class has the same shape as consultaSimples and
        ''' habilitaBotaoEmissaoPostal and differs from them only in its class name.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        '''<remarks/>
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class dadosImpedimentoLiberadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session data element, written first because of Order 0; Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds Date.MinValue until set. That default is sent only if
        ''' dthEventoInclusaoFieldSpecified is True, so leave the flag False when no date is known.
        ''' </summary>
        Private dthEventoInclusaoField As Date
        
        Private dthEventoInclusaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of the inclusion date: either date can be present without the other, each
        ''' governed by its own flag.
        ''' </summary>
        Private dthEventoLiberacaoField As Date
        
        Private dthEventoLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, so values must lie in -32768..32767. It is sent only when
        ''' libMotivoCumpFieldSpecified is True.
        ''' </summary>
        Private libMotivoCumpField As Short
        
        Private libMotivoCumpFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no presence flag: Nothing omits motivoInclusao, while an empty string still
        ''' writes an empty element.
        ''' </summary>
        Private motivoInclusaoField As String
        
        Private motivoLiberacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthEventoInclusao() As Date
            Get
                Return Me.dthEventoInclusaoField
            End Get
            Set
                ' Setting the date leaves dthEventoInclusaoSpecified unchanged; set that flag to
                ' True as well, or the value never leaves this object.
                Me.dthEventoInclusaoField = value
                Me.RaisePropertyChanged("dthEventoInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoInclusaoSpecified() As Boolean
            Get
                Return Me.dthEventoInclusaoFieldSpecified
            End Get
            Set
                Me.dthEventoInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoInclusaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthEventoLiberacao() As Date
            Get
                Return Me.dthEventoLiberacaoField
            End Get
            Set
                Me.dthEventoLiberacaoField = value
                Me.RaisePropertyChanged("dthEventoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoLiberacaoSpecified() As Boolean
            Get
                Return Me.dthEventoLiberacaoFieldSpecified
            End Get
            Set
                ' After deserialization, False here means the response had no dthEventoLiberacao
                ' element, and dthEventoLiberacao then still reads Date.MinValue.
                Me.dthEventoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property libMotivoCump() As Short
            Get
                Return Me.libMotivoCumpField
            End Get
            Set
                ' With Option Strict Off, a caller may assign an Integer here. A value outside the
                ' Short range then fails with OverflowException during the implicit conversion,
                ' before this setter runs.
                Me.libMotivoCumpField = value
                Me.RaisePropertyChanged("libMotivoCump")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoCumpSpecified() As Boolean
            Get
                Return Me.libMotivoCumpFieldSpecified
            End Get
            Set
                Me.libMotivoCumpFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoCumpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property motivoInclusao() As String
            Get
                Return Me.motivoInclusaoField
            End Get
            Set
                Me.motivoInclusaoField = value
                Me.RaisePropertyChanged("motivoInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property motivoLiberacao() As String
            Get
                Return Me.motivoLiberacaoField
            End Get
            Set
                ' Written last because of Order 5, after motivoInclusao, matching the element
                ' order the serializer expects when reading.
                Me.motivoLiberacaoField = value
                Me.RaisePropertyChanged("motivoLiberacao")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification pattern as the other classes. Each class keeps its own copy because no
        ''' base class is declared for any of them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter, so a slow
                ' handler delays the assignment's return, and any exception it throws propagates
                ' out of the setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
