' Defines the XML shapes for the requests and replies of a SOAP service about driver penalties, so
' that XmlSerializer can map each class to an element in one shared XML namespace.
' calculaDatasCumprimentoProcesso carries an impedimentoGidHabED as arg0, and
' calculaDatasCumprimentoProcessoResponse carries a cumprimentoCalculadoED back as return.
' corrigePenaInconsistente carries a processoPenalidadeED, and its response carries a Boolean.
' propriedadesLista groups an array of ordem entries with two integers. Every property setter
' stores its value and then raises PropertyChanged with the property's name. Optional value-type
' elements also have a paired Specified flag that XmlSerializer reads and writes.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS
    
    ''' <summary>
    ''' XmlType puts this type in the service namespace, while Form Unqualified on each member
    ''' writes child elements without a namespace. The server must see exactly that mix, so changing
    ''' either setting changes the wire format. Because of DebuggerStepThrough, the debugger steps
    ''' over these members instead of into them. DesignerCategory("code") makes the IDE open the
    ''' class as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class calculaDatasCumprimentoProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field backs the property [return]. The brackets are needed because Return is a
        ''' reserved word in Visual Basic, and XmlSerializer takes the element name "return" from
        ''' the property name. No Specified flag exists for this reference type, so the field stays
        ''' Nothing when a reply has no return element.
        ''' </summary>
        Private returnField As cumprimentoCalculadoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As cumprimentoCalculadoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The value is stored before the event is raised. A handler that reads the
                ' property inside PropertyChanged therefore already sees the new value. Reversing
                ' the two lines would hand listeners the old value.
                Me.returnField = value
                ' The literal must match the property name exactly. Data bindings look the
                ' property up by this string, so renaming the property without also changing the
                ' literal would leave listeners silently out of date. The event fires on every
                ' set, even when the new value equals the old one.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared through the interface so that binding frameworks can find it. When
        ''' no handler is attached, RaiseEvent in Visual Basic does nothing, so setters work the
        ''' same with or without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The sub is Protected, so a derived class can raise notifications for its own members
        ''' using the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates new event arguments carrying only the name, so handlers must
            ' read the new value back from the object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class impedimentoGidHabED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-type element in this class is stored as a pair: the value, plus a Boolean
        ''' named with a Specified suffix. A value type cannot be Nothing, so the pair is the only
        ''' way to tell an absent element from one that holds zero.
        ''' </summary>
        Private codEventoField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes codEvento only when this flag is True, and sets the flag to True
        ''' when it reads the element. For example, codEvento = 5 with the flag False sends no
        ''' codEvento element at all. With the flag True, codEvento is written first because it has
        ''' Order 0.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' The process code is a Long, so it holds 64-bit values, unlike the Integer codes around
        ''' it. Assigning it to an Integer would overflow for values above Integer.MaxValue.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The enum field is written as text: the member name, or its XmlEnum name when one is set,
        ''' rather than its numeric value. A value with no matching name cannot be serialized.
        ''' </summary>
        Private codigoResultEnumField As codigoResultEnum
        
        Private codigoResultEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field is a Short, so it only holds values from -32768 to 32767. A larger number
        ''' from a caller fails when it is converted, before it is ever sent.
        ''' </summary>
        Private complementoMotivoLiberacaoField As Short
        
        Private complementoMotivoLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This reference-type element has no Specified partner. It is left out of the XML when it
        ''' is Nothing and is read back as Nothing when the element is absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The pena fields are plain Integers, not Dates, so no date conversion happens here.
        ''' Whatever encoding the service uses passes through unchanged.
        ''' </summary>
        Private dataFimPenaField As Integer
        
        Private dataFimPenaFieldSpecified As Boolean
        
        Private dataInicioPenaField As Integer
        
        Private dataInicioPenaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date element is written as an xs:dateTime with its time part. When
        ''' dataRecolhimentoSpecified is False, the element is omitted entirely rather than sent as
        ''' DateTime.MinValue.
        ''' </summary>
        Private dataRecolhimentoField As Date
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String fields have no Specified flags. Nothing leaves the element out, while an
        ''' empty string writes an empty element, so the two reach the service differently.
        ''' </summary>
        Private doctoImpedimentoField As String
        
        Private doctoLiberacaoField As String
        
        Private dthEventoOrigemField As Date
        
        Private dthEventoOrigemFieldSpecified As Boolean
        
        Private motivoImpedimentoField As String
        
        Private motivoLiberacaoField As String
        
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        Private origemCumprimentoField As origemCumprimentoCondutorEnum
        
        Private origemCumprimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested processoPenalidadeED is serialized inline as a child element at Order 16, with
        ''' its own members inside it.
        ''' </summary>
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private samdInfracaoField As Integer
        
        Private samdInfracaoFieldSpecified As Boolean
        
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoOrigem (a Short) and tipoOrigemEnum are separate fields with separate Specified
        ''' flags. Nothing in this class keeps the two consistent, so a caller that sets one must
        ''' decide about the other.
        ''' </summary>
        Private tipoOrigemField As Short
        
        Private tipoOrigemFieldSpecified As Boolean
        
        Private tipoOrigemEnumField As tipoOrigemEnum
        
        Private tipoOrigemEnumFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                ' The getter returns the stored value with no check of codEventoSpecified. After
                ' reading a reply that lacked the element, it returns 0.
                Return Me.codEventoField
            End Get
            Set
                ' Assigning a value does not turn on codEventoSpecified. A caller must also set
                ' that flag to True, or the value is silently dropped when the object is
                ' serialized.
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still uses it by
                ' naming convention to decide whether codEvento is emitted.
                Return Me.codEventoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for
                ' codEvento, so a listener watching only codEvento does not learn when the element
                ' is switched off.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoResultEnum() As codigoResultEnum
            Get
                Return Me.codigoResultEnumField
            End Get
            Set
                Me.codigoResultEnumField = value
                Me.RaisePropertyChanged("codigoResultEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoResultEnumSpecified() As Boolean
            Get
                Return Me.codigoResultEnumFieldSpecified
            End Get
            Set
                Me.codigoResultEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoResultEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property complementoMotivoLiberacao() As Short
            Get
                Return Me.complementoMotivoLiberacaoField
            End Get
            Set
                Me.complementoMotivoLiberacaoField = value
                Me.RaisePropertyChanged("complementoMotivoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property complementoMotivoLiberacaoSpecified() As Boolean
            Get
                Return Me.complementoMotivoLiberacaoFieldSpecified
            End Get
            Set
                Me.complementoMotivoLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("complementoMotivoLiberacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' dadosSessao sits at Order 5 between complementoMotivoLiberacao and dataFimPena.
                ' XmlSerializer emits and expects elements in Order sequence, so reordering these
                ' numbers changes the XML the server receives.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataFimPena() As Integer
            Get
                Return Me.dataFimPenaField
            End Get
            Set
                Me.dataFimPenaField = value
                Me.RaisePropertyChanged("dataFimPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFimPenaSpecified() As Boolean
            Get
                Return Me.dataFimPenaFieldSpecified
            End Get
            Set
                Me.dataFimPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataFimPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataInicioPena() As Integer
            Get
                Return Me.dataInicioPenaField
            End Get
            Set
                Me.dataInicioPenaField = value
                Me.RaisePropertyChanged("dataInicioPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioPenaSpecified() As Boolean
            Get
                Return Me.dataInicioPenaFieldSpecified
            End Get
            Set
                Me.dataInicioPenaFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dataRecolhimento() As Date
            Get
                ' Setting this Date alone sends nothing. dataRecolhimentoSpecified must be set to
                ' True as well.
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property doctoImpedimento() As String
            Get
                Return Me.doctoImpedimentoField
            End Get
            Set
                Me.doctoImpedimentoField = value
                Me.RaisePropertyChanged("doctoImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property doctoLiberacao() As String
            Get
                Return Me.doctoLiberacaoField
            End Get
            Set
                Me.doctoLiberacaoField = value
                Me.RaisePropertyChanged("doctoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthEventoOrigem() As Date
            Get
                ' dthEventoOrigem follows the same pattern as dataRecolhimento: a Date with its
                ' own Specified flag, at Order 11.
                Return Me.dthEventoOrigemField
            End Get
            Set
                Me.dthEventoOrigemField = value
                Me.RaisePropertyChanged("dthEventoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoOrigemSpecified() As Boolean
            Get
                Return Me.dthEventoOrigemFieldSpecified
            End Get
            Set
                Me.dthEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property motivoImpedimento() As String
            Get
                Return Me.motivoImpedimentoField
            End Get
            Set
                Me.motivoImpedimentoField = value
                Me.RaisePropertyChanged("motivoImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property motivoLiberacao() As String
            Get
                Return Me.motivoLiberacaoField
            End Get
            Set
                Me.motivoLiberacaoField = value
                Me.RaisePropertyChanged("motivoLiberacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property origemCumprimento() As origemCumprimentoCondutorEnum
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property origemCumprimentoSpecified() As Boolean
            Get
                Return Me.origemCumprimentoFieldSpecified
            End Get
            Set
                Me.origemCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("origemCumprimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                ' The getter returns the nested object itself. Changes made to that object's
                ' members raise its own PropertyChanged, not this one.
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property samdInfracao() As Integer
            Get
                Return Me.samdInfracaoField
            End Get
            Set
                Me.samdInfracaoField = value
                Me.RaisePropertyChanged("samdInfracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfracaoSpecified() As Boolean
            Get
                Return Me.samdInfracaoFieldSpecified
            End Get
            Set
                Me.samdInfracaoFieldSpecified = value
                Me.RaisePropertyChanged("samdInfracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tipoOrigem() As Short
            Get
                ' The Short stored here is unrelated to the tipoOrigemEnum value stored beside it.
                ' Reading one tells nothing about the other.
                Return Me.tipoOrigemField
            End Get
            Set
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemSpecified() As Boolean
            Get
                Return Me.tipoOrigemFieldSpecified
            End Get
            Set
                Me.tipoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tipoOrigemEnum() As tipoOrigemEnum
            Get
                Return Me.tipoOrigemEnumField
            End Get
            Set
                Me.tipoOrigemEnumField = value
                Me.RaisePropertyChanged("tipoOrigemEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoOrigemEnumSpecified() As Boolean
            Get
                Return Me.tipoOrigemEnumFieldSpecified
            End Get
            Set
                Me.tipoOrigemEnumFieldSpecified = value
                Me.RaisePropertyChanged("tipoOrigemEnumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in every other class, so a listener must subscribe
        ''' to each object it watches, including nested ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class calculaDatasCumprimentoProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The whole request body of this operation is one impedimentoGidHabED, written as an arg0
        ''' element. When arg0 is Nothing, the request body is empty.
        ''' </summary>
        Private arg0Field As impedimentoGidHabED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As impedimentoGidHabED
            Get
                ' The getter returns the same instance that was set, so edits to it after
                ' assignment are still serialized.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class corrigePenaInconsistenteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Boolean result has a Specified companion. After a reply is read, returnSpecified
        ''' tells whether the server actually sent the value.
        ''' </summary>
        Private returnField As Boolean
        
        Private returnFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                ' When a reply lacks the return element, this flag stays False and return reads
                ' False. Callers must check this flag to tell "no answer" from a real False.
                Return Me.returnFieldSpecified
            End Get
            Set
                Me.returnFieldSpecified = value
                Me.RaisePropertyChanged("returnSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class corrigePenaInconsistente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The argument is a processoPenalidadeED. The same type appears nested inside
        ''' impedimentoGidHabED, so one instance can be used in either request.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' crescente has no Specified flag, so it is always written. An unset instance therefore
        ''' sends False.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' propriedade is a String. When it is Nothing, the element is omitted, leaving the entry
        ''' with only crescente.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' ordenacao is an array of ordem written as repeated sibling ordenacao elements with no
        ''' wrapper element. For example, two entries produce two ordenacao elements before
        ''' primeiro.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' primeiro and quantidade are plain Integers with no Specified flags, so both are always
        ''' written, including 0 when unset.
        ''' </summary>
        Private primeiroField As Integer
        
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' The getter hands out the stored array itself. Replacing or editing its entries
                ' in place changes what is serialized but raises no PropertyChanged, because only
                ' the setter raises it.
                Return Me.ordenacaoField
            End Get
            Set
                ' Assigning a new array raises the notification once for the whole collection, not
                ' once per entry.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                ' quantidade is written at Order 2, after every ordenacao element and after
                ' primeiro.
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The notification here carries only the property name. A listener that gets
            ' "ordenacao" must read the array again to see what changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
