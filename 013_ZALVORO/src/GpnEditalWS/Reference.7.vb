' Defines the XML message types exchanged with a SOAP-style service, each mapped by XmlSerializer
' attributes to elements in one shared XML namespace. Classes whose members are named arg0 and
' arg1 carry outgoing call arguments, while classes with a single return member carry what comes
' back, and several of them nest editalED and eventoED values. eventoED is the base for
' eventoFluxoPenalidadeED, and the serializer writes the base's elements ahead of the derived
' ones. Every setter stores its value and then raises PropertyChanged, and each value-type member
' pairs with an ignored Specified flag that decides whether its element is written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnEditalWS
    
    ''' <summary>
    ''' Extends eventoED with four numeric and three text elements. Because eventoED lists this type
    ''' in XmlInclude, an instance placed where eventoED is expected, as in geraEdital.arg0, is
    ''' written with an xsi:type attribute naming this type, and a reader seeing that attribute
    ''' builds this class instead of the base. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED
        
        ''' <summary>
        ''' Backing value for codGddResultOper. As a Short it holds only -32768 to 32767, so a
        ''' larger number in incoming XML makes deserialization fail rather than being truncated.
        ''' </summary>
        Private codGddResultOperField As Short
        
        ''' <summary>
        ''' Stays False on a new instance, so the codGddResultOper element is omitted even after the
        ''' value field is assigned, until this flag is also set.
        ''' </summary>
        Private codGddResultOperFieldSpecified As Boolean
        
        Private codigoEtapaRotaField As Integer
        
        Private codigoEtapaRotaFieldSpecified As Boolean
        
        Private codigoEventoField As Integer
        
        Private codigoEventoFieldSpecified As Boolean
        
        Private codigoEventoRotaField As Integer
        
        Private codigoEventoRotaFieldSpecified As Boolean
        
        Private descricaoEtapaField As String
        
        Private descricaoEtapaRotaField As String
        
        Private descricaoEventoRotaField As String
        
        ''' <summary>
        ''' Order numbers restart at 0 here because XmlSerializer keeps them per declaring class,
        ''' and it emits these seven elements after the inherited eventoED elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                Me.codGddResultOperField = value
                ' Calls the Protected RaisePropertyChanged inherited from eventoED, so listeners
                ' on the base event also hear changes to these members. The event fires on every
                ' assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer instead reads it when writing,
        ''' emitting codGddResultOper only if it is True, and sets it True when the element is
        ''' present on reading. Example: codGddResultOper = 7 with this flag left False sends no
        ''' element, so the 7 never leaves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-plus-flag pattern as codGddResultOper: set codigoEtapaRotaSpecified to True
        ''' alongside the value or the element is dropped on send. After reading, a 0 here cannot be
        ''' told apart from a sent 0 without checking the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaRotaSpecified() As Boolean
            Get
                Return Me.codigoEtapaRotaFieldSpecified
            End Get
            Set
                Me.codigoEtapaRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaRotaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codigoEvento is a separate element from the inherited codEvento. The two are stored and
        ''' sent independently, and nothing in these classes keeps them in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Element 3 of the derived block. Like the other Integer members, it is sent only when
        ''' codigoEventoRotaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoRotaSpecified() As Boolean
            Get
                Return Me.codigoEventoRotaFieldSpecified
            End Get
            Set
                Me.codigoEventoRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoRotaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing value is left out of the XML, while an
        ''' empty string is written as an empty element, so the two arrive differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the derived block, at Order 6. A member added to this class must also
        ''' carry an Order, because XmlSerializer rejects a class where only some serialized members
        ''' specify one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                Me.descricaoEventoRotaField = value
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base event type that implements INotifyPropertyChanged once for itself and
    ''' eventoFluxoPenalidadeED. Its XmlInclude lets XmlSerializer accept and emit that subclass
    ''' wherever an eventoED-typed element appears.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value behind codEtapa. It is paired with codEtapaFieldSpecified, which alone decides
        ''' whether the number is sent.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one, dadosSessaoField and etapaEDField need no flag.
        ''' Nothing is simply omitted, and a non-Nothing object is written as a nested element using
        ''' its own type's mapping.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date members follow the flag pattern too. A Date left at its default is still a real
        ''' value to the serializer, so only dataGeracaoRelatorioTransientSpecified controls whether
        ''' it is sent.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date
        
        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean
        
        Private descricaoField As String
        
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        Private etapaEDField As etapaED
        
        Private indAtivoField As String
        
        Private indExecAutomaticaField As String
        
        ''' <summary>
        ''' Orders 0 to 9 fix the element sequence for this class, and that sequence is alphabetical
        ''' by member name. Keep new numbers consistent with the position an element must take.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored controlePropriedadesOrg reference itself. Changes a caller
        ''' makes through that object do not raise PropertyChanged here; only reassigning the
        ''' property does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this True whenever dataGeracaoRelatorioTransient is filled for sending.
        ''' XmlSerializer sets it True itself when it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' dthEvento is written as an xs:dateTime value. Whether it carries a time-zone offset
        ''' depends on the Date's Kind, which this setter keeps exactly as the caller supplied it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type etapaED. XmlSerializer names the element
        ''' after the property, so the element is etapaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property
        
        ''' <summary>
        ''' indAtivo and indExecAutomatica are plain strings. No format or allowed values are
        ''' checked here, so whatever text is set is sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property
        
        ''' <summary>
        ''' If any handlers are attached, they run synchronously on the thread doing the assignment.
        ''' That includes XmlSerializer filling an object during reading, because it goes through
        ''' these setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that eventoFluxoPenalidadeED can call it. The name passed is the .NET
        ''' member name, which for these types matches the XML element name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent with no handlers does nothing. Setters therefore work on freshly built or
            ' deserialized objects before any listener subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Call-argument wrapper. arg0 carries one event, which may be an eventoFluxoPenalidadeED, and
    ''' arg1 carries any number of editalED values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class geraEdital
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As eventoED
        
        ''' <summary>
        ''' Array of editalED. Nothing and an empty array both produce no arg1 elements in the XML.
        ''' </summary>
        Private arg1Field() As editalED
        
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
        
        ''' <summary>
        ''' Naming the element on an array property makes XmlSerializer write each item as its own
        ''' sibling arg1 element, with no enclosing wrapper. Example: three items produce three
        ''' consecutive arg1 elements after arg0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As editalED()
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Stores the caller's array reference. Replacing an item inside it later changes
                ' what is sent but raises no event; only reassigning arg1 does.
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
    ''' Holds a single editalED under a return element, serialized with that type's full mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class consultaDetalhesEditalOtimizadoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As editalED
        
        ''' <summary>
        ''' Brackets let the VB keyword Return serve as a member name. XmlSerializer uses the name
        ''' without brackets, so the element is return, which matches the string passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As editalED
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
    ''' Single-argument wrapper whose only element, arg0, carries an editalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class consultaDetalhesEditalOtimizado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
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
    ''' Two-argument wrapper pairing an editalED in arg0 with a propriedadesLista in arg1, written
    ''' in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As editalED
        
        ''' <summary>
        ''' Leaving this Nothing drops the arg1 element entirely, since reference members carry no
        ''' Specified flag.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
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
    ''' Here return is text instead of an object. Nothing omits the element, while an empty string
    ''' is sent as an empty return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class montaCorpoResponse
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
    ''' Same single-editalED arg0 shape as consultaDetalhesEditalInterno and
    ''' consultaDetalhesEditalOtimizado. The classes differ only by type name, which XmlType turns
    ''' into the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class montaCorpo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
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
    ''' Reply wrapper with the same shape as consultaDetalhesEditalOtimizadoResponse. Each class
    ''' name becomes a distinct XML type name in the namespace, so the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class consultaDetalhesEditalInternoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As editalED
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
    ''' Argument wrapper with one editalED in arg0. A Nothing argument yields a wrapper with no
    ''' child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Public Class consultaDetalhesEditalInterno
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the other wrappers, the setter keeps the caller's editalED reference. Edits to
        ''' that object after assignment therefore show up when the wrapper is serialized.
        ''' </summary>
        Private arg0Field As editalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As editalED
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
    
End Namespace
