' Defines XML-serializable data classes for a SOAP web service in the namespace named by each
' XmlTypeAttribute. The classes pair up as request wrappers carrying one arg0 element and response
' wrappers carrying one return element, plus retroagirDatasED, a larger record that one response
' returns. Every property setter stores its value and then raises PropertyChanged with the
' property's name, so a bound UI or other listener sees each change. XmlSerializer reads the
' attributes on fields and properties to decide element names, order and namespaces, so changing
' or reordering them changes the wire format the service expects.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    ''' <summary>
    ''' Serializable allows binary or remoting serialization of the field values.
    ''' DebuggerStepThrough makes the debugger step over these trivial accessors. DesignerCategory
    ''' "code" stops the designer from opening the class as a component. XmlType puts the type in
    ''' the service's XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class instauraPenalidadeAutomatica
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the request payload; it stays Nothing until assigned, and XmlSerializer then
        ''' leaves the arg0 element out because IsNullable is not set.
        ''' </summary>
        Private arg0Field As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' Unqualified means the child element is written without the namespace of its parent type.
        ''' Order 0 fixes its position in the element sequence, and once one member uses Order every
        ''' serialized member of the class must use it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadePesquisaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The field is assigned before the event is raised, so any handler that reads arg0
                ' inside its callback sees the new value; the event fires on every set, even when
                ' the value is unchanged.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared through Implements so that binding code working through INotifyPropertyChanged
        ''' finds this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters need no null check. The
        ''' name passed in must match the public property name exactly, or listeners will refresh
        ''' the wrong member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class executa2ViaRequerimentoAntecipadoJariResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the response payload; it is Nothing until the response body fills it
        ''' or a caller sets it.
        ''' </summary>
        Private returnField As pdfED
        
        ''' <summary>
        ''' The brackets let the reserved word return be used as the property name; the XML element
        ''' name is still plain "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As pdfED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the name without brackets, which is the name reflection
                ' reports for this property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class executa2ViaRequerimentoAntecipadoJari
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This request wraps a processoPenalidadeED, a different type from the
        ''' processoPenalidadePesquisaED used by instauraPenalidadeAutomatica, so the two request
        ''' classes are not interchangeable.
        ''' </summary>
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
    ''' The class has no properties, so it serializes to an empty element and carries no data back.
    ''' A caller can only learn that the call returned normally or raised a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class cancelaTermoCienciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept for the shared interface, although no setter in this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class cancelaTermoCiencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload type andamentoProcessoED also appears as the type of two fields in
        ''' retroagirDatasED below.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class retroagirDatasImpedimentoECumprimentoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The response returns a full retroagirDatasED record, defined next in this file.
        ''' </summary>
        Private returnField As retroagirDatasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As retroagirDatasED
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
    ''' Groups the data returned when dates are recalculated: two andamentoProcessoED records,
    ''' process and session data, new dates, a flag, a list of cumprimentoProcessoED items and a
    ''' script string. Value-type members come with a companion Specified flag. Reference-type
    ''' members are left out of the XML when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class retroagirDatasED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private andamentoImpedimentoField As andamentoProcessoED
        
        Private andamentoReqAntecipacaoField As andamentoProcessoED
        
        ''' <summary>
        ''' Long cannot hold Nothing, so absence is tracked in codProcessoPenalidadeFieldSpecified.
        ''' For example, setting codProcessoPenalidade to 42 while the flag stays False writes no
        ''' element, and the receiver reads the default 0.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean member named after another member plus "Specified" as its
        ''' presence flag. It reads this flag before writing the element, and sets it to True when
        ''' deserializing finds the element.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date defaults to its minimum value, so without dthInicioSuspNovaFieldSpecified a
        ''' receiver could not tell an unsent date from a real one.
        ''' </summary>
        Private dthInicioSuspNovaField As Date
        
        Private dthInicioSuspNovaFieldSpecified As Boolean
        
        Private dthLiberacaoNovaField As Date
        
        Private dthLiberacaoNovaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Specified pair keeps three states apart for this Boolean: element absent, explicit
        ''' False and explicit True.
        ''' </summary>
        Private faltaAnalisaBloqueiosField As Boolean
        
        Private faltaAnalisaBloqueiosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays are reference types, so this field has no Specified flag; Nothing or a filled
        ''' array is the only distinction.
        ''' </summary>
        Private listaCumprimentoProcessoField() As cumprimentoProcessoED
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        ''' <summary>
        ''' String is a reference type, so Nothing leaves the element out; an empty string writes an
        ''' empty element instead.
        ''' </summary>
        Private scriptRetornoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property andamentoImpedimento() As andamentoProcessoED
            Get
                Return Me.andamentoImpedimentoField
            End Get
            Set
                Me.andamentoImpedimentoField = value
                Me.RaisePropertyChanged("andamentoImpedimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property andamentoReqAntecipacao() As andamentoProcessoED
            Get
                Return Me.andamentoReqAntecipacaoField
            End Get
            Set
                Me.andamentoReqAntecipacaoField = value
                Me.RaisePropertyChanged("andamentoReqAntecipacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still uses it by
        ''' naming convention.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for
                ' codProcessoPenalidade, so listeners may get two events when both are set.
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicioSuspNova() As Date
            Get
                Return Me.dthInicioSuspNovaField
            End Get
            Set
                ' Assigning the date does not set dthInicioSuspNovaSpecified; a caller that wants
                ' the date sent must also set that flag to True.
                Me.dthInicioSuspNovaField = value
                Me.RaisePropertyChanged("dthInicioSuspNova")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSuspNovaSpecified() As Boolean
            Get
                Return Me.dthInicioSuspNovaFieldSpecified
            End Get
            Set
                Me.dthInicioSuspNovaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSuspNovaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthLiberacaoNova() As Date
            Get
                Return Me.dthLiberacaoNovaField
            End Get
            Set
                ' As with the other dates, setting this value alone is not enough for it to be
                ' serialized; dthLiberacaoNovaSpecified must also be True.
                Me.dthLiberacaoNovaField = value
                Me.RaisePropertyChanged("dthLiberacaoNova")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoNovaSpecified() As Boolean
            Get
                Return Me.dthLiberacaoNovaFieldSpecified
            End Get
            Set
                Me.dthLiberacaoNovaFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoNovaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property faltaAnalisaBloqueios() As Boolean
            Get
                Return Me.faltaAnalisaBloqueiosField
            End Get
            Set
                ' Setting this to False with the Specified flag True sends an explicit false
                ' element, which differs from omitting it.
                Me.faltaAnalisaBloqueiosField = value
                Me.RaisePropertyChanged("faltaAnalisaBloqueios")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property faltaAnalisaBloqueiosSpecified() As Boolean
            Get
                Return Me.faltaAnalisaBloqueiosFieldSpecified
            End Get
            Set
                Me.faltaAnalisaBloqueiosFieldSpecified = value
                Me.RaisePropertyChanged("faltaAnalisaBloqueiosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated sibling element named
        ''' listaCumprimentoProcesso, with no wrapper element. IsNullable True makes a Nothing entry
        ''' inside the array appear as an element marked xsi:nil, so positions in the list are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCumprimentoProcesso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property listaCumprimentoProcesso() As cumprimentoProcessoED()
            Get
                Return Me.listaCumprimentoProcessoField
            End Get
            Set
                ' Only the array reference is stored, so the caller and this object share one
                ' array. Changing an element in place does not raise PropertyChanged; only
                ' assigning a new array does.
                Me.listaCumprimentoProcessoField = value
                Me.RaisePropertyChanged("listaCumprimentoProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer defaults to 0, so nroIntCumprCondutorSpecified decides whether a 0 here is sent
        ''' as a real value or left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 makes this the last element of the sequence; a member added later needs a
        ''' higher Order to keep the existing layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property scriptRetorno() As String
            Get
                Return Me.scriptRetornoField
            End Get
            Set
                Me.scriptRetornoField = value
                Me.RaisePropertyChanged("scriptRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here get notifications for both the value properties and their
        ''' Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a subclass can raise notifications for members it adds; each setter above
        ''' passes its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
