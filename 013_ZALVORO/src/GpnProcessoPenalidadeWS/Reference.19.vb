' Defines data classes that XmlSerializer turns into XML elements and back, through their public
' properties. There is one record of codes, dates and nested objects, one small protocol record,
' and several wrapper classes that each hold a single arg0 or return element. Child elements are
' written in the sequence fixed by each Order value, with no namespace prefix. Each value-type
' member is paired with an XmlIgnore'd Boolean flag that tells the serializer whether the element
' is present, so callers must set both. Every setter stores the value and then raises
' PropertyChanged with the property's name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class cumprimentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds codIndiv. An Integer defaults to 0, which the XML alone cannot tell apart from a
        ''' real zero. That is why presence is tracked separately in codIndivFieldSpecified.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' False on a new instance, so no codIndiv element is sent until a caller sets
        ''' codIndivSpecified to True. XmlSerializer sets it to True when it reads the element from
        ''' incoming XML.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long keeps the full 64-bit range of this code. Like codIndiv, it is only written when
        ''' its flag below is True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Presence flag for codProcessoPenalidadeField. It follows the same rules as
        ''' codIndivFieldSpecified: False by default, and set to True by the serializer on read.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members carry no Specified flag. When such a field is Nothing the
        ''' serializer leaves its element out, and an absent element on read leaves the field
        ''' Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' A nested object serialized as its own child element. The same sessionED type also
        ''' appears inside protocoloGpdED below.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. That value would still be written if the matching
        ''' Specified flag were True, so raise the flag only after a real date has been assigned.
        ''' </summary>
        Private dthFinalSuspCnhField As Date
        
        Private dthFinalSuspCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with dthFinalSuspCnhField as a start and end pair. No code here checks that the
        ''' start comes before the end.
        ''' </summary>
        Private dthInicioSuspCnhField As Date
        
        Private dthInicioSuspCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its own Date with its own flag, independent of the two suspension dates above.
        ''' </summary>
        Private dthInterrompeField As Date
        
        Private dthInterrompeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The end of a second date pair whose start is novaDthInicioCumprimentoField. Each date of
        ''' the pair has its own flag, so either one can be sent alone.
        ''' </summary>
        Private novaDthFimCumprimentoField As Date
        
        Private novaDthFimCumprimentoFieldSpecified As Boolean
        
        Private novaDthInicioCumprimentoField As Date
        
        Private novaDthInicioCumprimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' An Integer with a presence flag. A missing element and an element holding 0 both read
        ''' back as 0 here, and only the flag tells them apart.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private nroIntCumprimentoProcField As Integer
        
        Private nroIntCumprimentoProcFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object with no flag; presence is decided by whether it is Nothing.
        ''' </summary>
        Private penaResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' A String needs no flag: Nothing means the element is omitted.
        ''' </summary>
        Private statusAtualField As String
        
        ''' <summary>
        ''' A Short holds only -32768 to 32767, so an incoming value outside that range fails when
        ''' the XML is read.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the output sequence. Once any member of a class
        ''' uses Order, XmlSerializer requires it on every serialized member of that class, so a new
        ''' property needs its own unique index, or serialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads codIndiv
                ' during the event sees the new value. The event fires on every assignment,
                ' including one that repeats the current value.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to codIndiv
        ''' through the name pattern member-plus-Specified and checks it both when writing and when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Assigning codIndiv never flips this flag. A caller that sets codIndiv to 42
                ' without setting this to True gets a message with no codIndiv element, and the 42
                ' is silently dropped.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Index 1, placed directly after codIndiv. Renumbering would change the element sequence
        ''' that the other side of the exchange expects.
        ''' </summary>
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
        ''' Has no Specified partner, so setting this to Nothing is how the element is left out.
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
        
        ''' <summary>
        ''' Serialized as a nested element whose inner layout comes from the sessionED class.
        ''' </summary>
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
        
        ''' <summary>
        ''' A Date without a DataType override is written in xs:dateTime form, with the time of day
        ''' included. Send it only together with dthFinalSuspCnhSpecified set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthFinalSuspCnh() As Date
            Get
                Return Me.dthFinalSuspCnhField
            End Get
            Set
                Me.dthFinalSuspCnhField = value
                Me.RaisePropertyChanged("dthFinalSuspCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for dthFinalSuspCnh to appear in the XML. After a read, False means the
        ''' element was absent and the Date holds MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalSuspCnhSpecified() As Boolean
            Get
                Return Me.dthFinalSuspCnhFieldSpecified
            End Get
            Set
                Me.dthFinalSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalSuspCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The start of the pair that ends at dthFinalSuspCnh. It keeps its own independent
        ''' presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicioSuspCnh() As Date
            Get
                Return Me.dthInicioSuspCnhField
            End Get
            Set
                Me.dthInicioSuspCnhField = value
                Me.RaisePropertyChanged("dthInicioSuspCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSuspCnhSpecified() As Boolean
            Get
                Return Me.dthInicioSuspCnhFieldSpecified
            End Get
            Set
                Me.dthInicioSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSuspCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written on its own. Nothing in this class derives it from, or checks it
        ''' against, the other dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInterrompe() As Date
            Get
                Return Me.dthInterrompeField
            End Get
            Set
                Me.dthInterrompeField = value
                Me.RaisePropertyChanged("dthInterrompe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInterrompeSpecified() As Boolean
            Get
                Return Me.dthInterrompeFieldSpecified
            End Get
            Set
                Me.dthInterrompeFieldSpecified = value
                Me.RaisePropertyChanged("dthInterrompeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The end of the pair that begins at novaDthInicioCumprimento. The order in the XML is
        ''' fixed by Order 7 and 8, not by the meaning of the dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property novaDthFimCumprimento() As Date
            Get
                Return Me.novaDthFimCumprimentoField
            End Get
            Set
                Me.novaDthFimCumprimentoField = value
                Me.RaisePropertyChanged("novaDthFimCumprimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthFimCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthFimCumprimentoFieldSpecified
            End Get
            Set
                Me.novaDthFimCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthFimCumprimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 places this element after its end-date partner in the sequence, even though it
        ''' is the start of the pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property novaDthInicioCumprimento() As Date
            Get
                Return Me.novaDthInicioCumprimentoField
            End Get
            Set
                Me.novaDthInicioCumprimentoField = value
                Me.RaisePropertyChanged("novaDthInicioCumprimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthInicioCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthInicioCumprimentoFieldSpecified
            End Get
            Set
                Me.novaDthInicioCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthInicioCumprimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer paired with nroIntCumprCondutorSpecified. The same omit-unless-flagged rule
        ''' applies here as for codIndiv.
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
        ''' Follows the same pattern as nroIntCumprCondutor but keeps its own separate flag and
        ''' Order slot.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntCumprimentoProc() As Integer
            Get
                Return Me.nroIntCumprimentoProcField
            End Get
            Set
                Me.nroIntCumprimentoProcField = value
                Me.RaisePropertyChanged("nroIntCumprimentoProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprimentoProcSpecified() As Boolean
            Get
                Return Me.nroIntCumprimentoProcFieldSpecified
            End Get
            Set
                Me.nroIntCumprimentoProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprimentoProcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A nested object with no flag. Nothing removes the element; assigning any instance, even
        ''' an empty one, makes it appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaResultante() As penaCnhED
            Get
                Return Me.penaResultanteField
            End Get
            Set
                Me.penaResultanteField = value
                Me.RaisePropertyChanged("penaResultante")
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named after its own type, which VB allows. In the As clause the name
        ''' still resolves to the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' A String element. Only Nothing removes it from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property statusAtual() As String
            Get
                Return Me.statusAtualField
            End Get
            Set
                Me.statusAtualField = value
                Me.RaisePropertyChanged("statusAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' The last element in the sequence, at Order 14. A value outside the Short range cannot be
        ''' assigned without a conversion error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates tpSituacao the same way the other flags gate their values. It is True after a read
        ''' only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event required by INotifyPropertyChanged. Handlers run synchronously on whatever
        ''' thread performs the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so every setter works without
        ''' subscribers. The name passed in must match the property's exact spelling, or binding
        ''' listeners ignore the notification.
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
    Partial Public Class retroagirDatasImpedimentoECumprimento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class's only data element, named arg0, holding a retroagirDatasED instance. It is
        ''' omitted when left as Nothing.
        ''' </summary>
        Private arg0Field As retroagirDatasED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As retroagirDatasED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Each wrapper class declares its own event and raiser rather than sharing a base
                ' class. Changes to notification behaviour therefore have to be repeated in every
                ' class.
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
    Partial Public Class consultaProtocoloGPDResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single return element, holding a protocoloGpdED. Left Nothing when the XML carries
        ''' no such element.
        ''' </summary>
        Private returnField As protocoloGpdED
        
        ''' <summary>
        ''' The brackets escape the Return keyword. The XML element is still named plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As protocoloGpdED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is given without brackets, so listeners see return,
                ' matching the element name.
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
    Partial Public Class protocoloGpdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A 64-bit code with a presence flag. It must be flagged to be sent, like the Long in
        ''' cumprimentoProcessoED.
        ''' </summary>
        Private codProcessoField As Long
        
        ''' <summary>
        ''' Set to True by the serializer when codProcesso is present in the incoming XML. Otherwise
        ''' it stays False and codProcesso reads as 0.
        ''' </summary>
        Private codProcessoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second element of the record, at Order 1, following codProcesso.
        ''' </summary>
        Private codProtocoloGpdField As Long
        
        ''' <summary>
        ''' Without this flag set, a nonzero codProtocoloGpd is still left out of the output.
        ''' </summary>
        Private codProtocoloGpdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same nested sessionED type used by cumprimentoProcessoED. It has no flag and is
        ''' omitted when Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcesso() As Long
            Get
                Return Me.codProcessoField
            End Get
            Set
                Me.codProcessoField = value
                Me.RaisePropertyChanged("codProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoSpecified() As Boolean
            Get
                Return Me.codProcessoFieldSpecified
            End Get
            Set
                Me.codProcessoFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProtocoloGpd() As Long
            Get
                Return Me.codProtocoloGpdField
            End Get
            Set
                Me.codProtocoloGpdField = value
                Me.RaisePropertyChanged("codProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProtocoloGpdSpecified() As Boolean
            Get
                Return Me.codProtocoloGpdFieldSpecified
            End Get
            Set
                Me.codProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("codProtocoloGpdSpecified")
            End Set
        End Property
        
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
    Partial Public Class consultaProtocoloGPD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The same type as consultaProtocoloGPDResponse.return, so a single protocoloGpdED shape
        ''' appears in both of these classes.
        ''' </summary>
        Private arg0Field As protocoloGpdED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As protocoloGpdED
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
    Partial Public Class geraEmailEncerramentoProcessoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain String return. Nothing on read means the element was absent.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class geraEmailEncerramentoProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a processoPenalidadeED as arg0. confirmaTermoCiencia below wraps the same type the
        ''' same way.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Partial Public Class confirmaTermoCienciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no data members, this class serializes to an empty element. The event is declared
        ''' only to satisfy the interface, and no member here calls RaisePropertyChanged.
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
    Partial Public Class confirmaTermoCiencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only element in the class. A caller has to assign it before serializing, or the
        ''' element is simply left out.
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
    
End Namespace
