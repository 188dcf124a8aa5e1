' Defines four XML-serializable data classes: an event record, a penalty-flow event that extends
' it, a progress field definition, and a field value that refers to that definition. Each property
' setter stores its value in a private field and then raises PropertyChanged with the property's
' name, so listeners hear about every assignment. XmlSerializer writes each class's elements in
' its declared Order, with base-class elements before derived ones. It omits a value-type element
' unless the matching Specified flag is True. Callers must set both the value and its flag before
' sending, and must check the flag after receiving, because an absent element leaves the value at
' its type's default.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnAutoInfrWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED
        
        ''' <summary>
        ''' Holds a Short, so only -32768 to 32767 fit. With Option Strict Off, assigning an Integer
        ''' such as 40000 compiles but fails at run time with an overflow. The value is written only
        ''' while codGddResultOperFieldSpecified is True.
        ''' </summary>
        Private codGddResultOperField As Short
        
        ''' <summary>
        ''' Presence flag for codGddResultOperField. XmlSerializer reads the public
        ''' codGddResultOperSpecified property to decide whether to emit the element, and sets it to
        ''' True when the element appears in input.
        ''' </summary>
        Private codGddResultOperFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized at Order 1, after codGddResultOper within this class's own elements. Those
        ''' elements in turn follow all of eventoED's elements in the output.
        ''' </summary>
        Private codigoEtapaRotaField As Integer
        
        Private codigoEtapaRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept apart from the inherited codEvento. Nothing in this class copies one into the
        ''' other, so a caller who needs both must fill both.
        ''' </summary>
        Private codigoEventoField As Integer
        
        Private codigoEventoFieldSpecified As Boolean
        
        Private codigoEventoRotaField As Integer
        
        Private codigoEventoRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members need no Specified flag. The string element is left out when the
        ''' field is Nothing, and the field stays Nothing when the element is absent from input.
        ''' </summary>
        Private descricaoEtapaField As String
        
        Private descricaoEtapaRotaField As String
        
        Private descricaoEventoRotaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                ' Storing a value here does not touch codGddResultOperSpecified. A caller
                ' assigning 0, the default, still has to set the flag to True or the element is
                ' not sent.
                Me.codGddResultOperField = value
                ' Raised after the store, so a handler that reads the property sees the new value.
                ' It fires on every assignment, even one that repeats the current value, and it
                ' goes through the protected method inherited from eventoED.
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                ' XmlSerializer calls this setter itself while reading input that contains the
                ' element, so the flag ends up True only for elements that were actually present.
                Me.codGddResultOperFieldSpecified = value
                ' Flag changes raise their own notification under the Specified name, separate
                ' from the notification for the value itself.
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                ' Same pattern as the other value-type members: the new number is sent only if
                ' codigoEtapaRotaSpecified is also True.
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                ' Example: setting codigoEvento to 15 while codigoEventoSpecified stays False
                ' sends no codigoEvento element. The receiving side then reads 0 with its flag
                ' False.
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                ' Clearing this flag back to False drops the element from the next serialization,
                ' even though codigoEventoField keeps its last value.
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                ' Order 3 places this element after codigoEvento and before the three description
                ' strings.
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                ' Empty text and Nothing behave differently: an empty string is written as an
                ' empty element, while Nothing writes no element at all.
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                ' No check ties this description to codigoEtapaRota; the two are stored and sent
                ' independently.
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                ' Last element in this class's Order sequence, so it is the final child written
                ' for a serialized eventoFluxoPenalidadeED.
                Me.descricaoEventoRotaField = value
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class eventoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries Order 0 in the base class, so it is the first child element of both an eventoED
        ''' and an eventoFluxoPenalidadeED when serialized.
        ''' </summary>
        Private codEtapaField As Integer
        
        Private codEtapaFieldSpecified As Boolean
        
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as a child element when not Nothing. Assignment keeps the caller's
        ''' instance, so later changes made through either reference are shared, and those inner
        ''' changes raise no PropertyChanged here.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Same reference semantics as controlePropriedadesField. Each of the four classes keeps
        ''' its own dadosSessao member, and none of them copies it from another.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date is a value type, so it needs a presence flag like the numeric members. Without the
        ''' flag set, the element is not written even if a date was assigned.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date
        
        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean
        
        Private descricaoField As String
        
        ''' <summary>
        ''' The date and time go through XmlSerializer's standard dateTime text form. Its Kind
        ''' decides whether an offset or zone marker appears in the output.
        ''' </summary>
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Child element holding a nested object, omitted when Nothing. Its property name matches
        ''' its type name, which VB allows.
        ''' </summary>
        Private etapaEDField As etapaED
        
        ''' <summary>
        ''' Stored as free text. Nothing here limits which values are accepted.
        ''' </summary>
        Private indAtivoField As String
        
        Private indExecAutomaticaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                ' Assigning codEtapa does not update etapaED, and assigning etapaED does not
                ' update codEtapa; the two are serialized independently.
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Inherited unchanged by eventoFluxoPenalidadeED, whose own descricao fields are
                ' separate members with their own elements.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set
                ' Replacing the nested object raises one notification for etapaED. Changes made
                ' inside the old or new object raise none on this instance.
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                ' Like indAtivo, any string is accepted and sent as is, or left out when Nothing.
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared only here, so eventoFluxoPenalidadeED shares this event. Its handlers receive
        ''' both base and derived property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived-class setters can raise notifications through it. The sender
        ''' is always Me, which lets a handler attached to several instances tell them apart.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the setters work on objects
            ' that no one observes, including those XmlSerializer is filling from input.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each instance carries its own dadosSessao, independent of any dadosSessao held by a
        ''' valorCampoED that points to this object.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' Integer identifier sent only while nroIntCampoAndamentoFieldSpecified is True. When
        ''' absent from input it reads back as 0.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte covers -128 to 127. With Option Strict Off, assigning an Integer such as 200
        ''' compiles but throws an overflow at run time, while 100 fits.
        ''' </summary>
        Private tpFormatoField As SByte
        
        Private tpFormatoFieldSpecified As Boolean
        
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' Assigning Nothing removes the nome element from the next serialization rather
                ' than writing an empty one.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                ' As with the other flagged members, the new format value is sent only once
                ' tpFormatoSpecified has also been set to True.
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This class declares its own event and raiser because it inherits from Object, not from
        ''' eventoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter in this class with the literal property name. Renaming a property
        ''' without updating its string would make handlers see the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers this is a no-op, so constructing and filling an instance costs
            ' only the field stores.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class valorCampoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested definition object written as the first child element. It is independent of
        ''' nroIntCampoAndamentoField: setting one never changes the other.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer that needs nroIntAndamentoSpecified set to True to be serialized.
        ''' </summary>
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Number sent alongside the campoAndamentoED object. Callers that fill only one of them
        ''' send only that one; the other stays 0 or Nothing on the receiving side.
        ''' </summary>
        Private nroIntCampoAndamentoField As Integer
        
        Private nroIntCampoAndamentoFieldSpecified As Boolean
        
        Private nroIntValorCampoField As Integer
        
        Private nroIntValorCampoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds one of three value slots of different types. Nothing in the class requires exactly
        ''' one slot to be filled, so a reader must check valorDthSpecified, valorNumSpecified and
        ''' whether valorTxt is Nothing.
        ''' </summary>
        Private valorDthField As Date
        
        Private valorDthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long covers the full 64-bit signed range, so large numeric values fit here that would
        ''' overflow the Integer identifiers above.
        ''' </summary>
        Private valorNumField As Long
        
        Private valorNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' The text slot has no flag: it counts as present whenever it is not Nothing, including
        ''' when it holds an empty string.
        ''' </summary>
        Private valorTxtField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                Return Me.campoAndamentoEDField
            End Get
            Set
                ' Storing a new definition object raises a notification for campoAndamentoED only.
                ' nroIntCampoAndamento keeps its old number and raises nothing.
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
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
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set
                ' Example: assigning a date here while valorDthSpecified stays False sends no
                ' valorDth element, so the receiver reads the type's default value with its flag
                ' False.
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set
                ' Assigning 0 still needs valorNumSpecified set to True if the receiver should see
                ' a numeric value rather than an absent one.
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set
                ' Final element in Order 7, written last for each serialized valorCampoED when not
                ' Nothing.
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here receive the name of whichever of the eleven properties was
        ''' assigned, as the literal string passed by its setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so any subclass of valorCampoED could raise notifications through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name. Handlers read the new value back
            ' through the property itself.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
