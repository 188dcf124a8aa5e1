' Defines the XML shapes for a penalty-process service: a standalone closure-reason record, and a
' base record with audit fields whose two subclasses describe impediments and service functions.
' XmlSerializer reads and writes every public property in declared Order. Each setter stores its
' backing field and then calls RaisePropertyChanged, so bound listeners hear every assignment,
' including those the serializer makes while reading. Most value-typed members are paired with an
' XmlIgnore'd Specified flag. The serializer checks that flag before writing the member and sets
' it after reading one. Storing a value never touches its flag, so callers must set both.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnProcessoPenalidadeWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized shape of a closure reason. It derives directly from Object rather than
        ''' teltalixED, so it has none of the ctr audit fields, no lista, and its own PropertyChanged
        ''' event. Elements are written in Order 0 to 5. Once one member declares Order, every
        ''' serialized member must, or the serializer throws. Property names are the element names,
        ''' so renaming a property changes the XML the service receives.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Written as a dadosSessao element at Order 1. While Nothing the element is left out
        ''' entirely, because the attribute keeps IsNullable at its default of False and so no
        ''' xsi:nil is sent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Free text with no Specified flag. Nothing drops the element, but an empty string still
        ''' writes an empty descricao element, so the service receives two different things.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so any stored text goes out verbatim; the
        ''' serializer applies no true/false check on writing or reading.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer, range -2147483648 to 2147483647. The field starts at 0, and
        ''' nroIntMotEncerrPenlFieldSpecified alone decides whether that number is written.
        ''' </summary>
        Private nroIntMotEncerrPenlField As Integer
        
        ''' <summary>
        ''' Starts False. Setting nroIntMotEncerrPenl to 42 alone writes nothing; setting this flag
        ''' to True as well writes &lt;nroIntMotEncerrPenl&gt;42&lt;/nroIntMotEncerrPenl&gt;. On
        ''' reading, the serializer sets the flag True only when the element is present, so False
        ''' after a read means the element was absent, not that the value was 0.
        ''' </summary>
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to the XML Schema byte type, range -128 to 127. Under Option Strict an
        ''' Integer such as 200 needs CSByte, which throws OverflowException at the call site rather
        ''' than storing a wrapped value.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        ''' <summary>
        ''' Gates tpEncerramento the same way: the stored SByte, even a non-zero one, is written
        ''' only while this flag is True.
        ''' </summary>
        Private tpEncerramentoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' controlePropriedades back sees the new object, not the old one.
                Me.controlePropriedadesField = value
                ' Fires on every assignment, even when the same reference is assigned again. It
                ' also fires while XmlSerializer fills a fresh object during a read, because the
                ' serializer sets values through this setter.
                Me.RaisePropertyChanged("controlePropriedades")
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
                ' The literal must match the property name exactly. Listeners that filter on
                ' PropertyName depend on it, and renaming the property without updating this
                ' string leaves them waiting for a name that never fires.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' No trimming, null check or length check happens here, so a string with leading
                ' spaces is stored and later sent exactly as given.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' Values such as "S", "1" or "true" are stored alike; nothing maps them to one
                ' form before they are serialized.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                ' Returns 0 on a new instance and also after a read that lacked the element. Check
                ' nroIntMotEncerrPenlSpecified to tell either case apart from a real 0.
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                ' Leaves nroIntMotEncerrPenlSpecified unchanged, so code that assigns a value must
                ' also set the flag, or the value is never sent.
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                ' Setting the flag back to False keeps the stored number but stops it from being
                ' written. The same number is sent again once the flag returns to True.
                Me.nroIntMotEncerrPenlFieldSpecified = value
                ' Raised under the flag's own name, so a listener gets one notification for the
                ' flag and a separate one for the value it gates.
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                ' Any SByte is accepted and its sign is kept, so -1 is written as -1 whenever
                ' tpEncerramentoSpecified is True.
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' impedimentosED and servFuncED have no event of their own, whereas this class does
        ''' because it does not inherit teltalixED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and a subclass can fire the event. The name argument goes
        ''' into the event args unchanged, even when it is Nothing or empty.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
            ' PropertyChanged event. Copying it to a local first means a handler removed on
            ' another thread between the test and the call cannot cause a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing is raised, so an unbound
            ' setter costs only the field assignment.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in the order they subscribed.
                ' If one throws, the exception leaves through the setter after the field has
                ' already changed, and later handlers are not called.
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
    Public Class impedimentosED
        Inherits teltalixED
        
        ''' <summary>
        ''' Serialized shape of one impediment record. It inherits the audit fields, lista, and
        ''' PropertyChanged from teltalixED, so its setters raise the base class's event. Every
        ''' value-typed member here has a Specified flag and is sent only while that flag is True.
        ''' impDocGer and impMotivo are dropped only when Nothing.
        ''' </summary>
        Private chaveField As Long
        
        ''' <summary>
        ''' While this flag is False, chave is not written even when it holds a key such as
        ''' 9000000000. That value fits only because the field is a Long; it is above the Integer
        ''' limit of 2147483647.
        ''' </summary>
        Private chaveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, written as xs:long. On reading, element text outside the Long range makes
        ''' Deserialize throw instead of clipping the value.
        ''' </summary>
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Under Option Strict, storing an Integer such as 40000 needs
        ''' CShort, which throws OverflowException.
        ''' </summary>
        Private impCodOrgField As Short
        
        Private impCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Characters such as &amp; or &lt; are escaped by the XML writer, so callers store the raw
        ''' text, not pre-escaped markup.
        ''' </summary>
        Private impDocGerField As String
        
        Private impFimPenField As Integer
        
        Private impFimPenFieldSpecified As Boolean
        
        ''' <summary>
        ''' impIniPen and impFimPen are independent Integers with their own flags. Nothing here
        ''' compares them, so any pair is stored and sent as given, and either can be sent without
        ''' the other.
        ''' </summary>
        Private impIniPenField As Integer
        
        Private impIniPenFieldSpecified As Boolean
        
        Private impMotivoField As String
        
        Private impSamdField As Integer
        
        Private impSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' libMotivo is an Integer but libMotivoComp is a Short. Copying a value from the first
        ''' into the second needs CShort under Option Strict, and throws OverflowException above
        ''' 32767.
        ''' </summary>
        Private libMotivoField As Integer
        
        Private libMotivoFieldSpecified As Boolean
        
        Private libMotivoCompField As Short
        
        Private libMotivoCompFieldSpecified As Boolean
        
        Private libSamdField As Integer
        
        Private libSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class assigns or increments seqImped; the number is whatever the caller
        ''' or a deserialized reply puts here.
        ''' </summary>
        Private seqImpedField As Integer
        
        Private seqImpedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short with its own flag. A tipoImped of 0 is distinct from an absent one only through
        ''' tipoImpedSpecified.
        ''' </summary>
        Private tipoImpedField As Short
        
        Private tipoImpedFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chave() As Long
            Get
                Return Me.chaveField
            End Get
            Set
                Me.chaveField = value
                ' RaisePropertyChanged is inherited from teltalixED and fires the base class's
                ' event. Subscribers therefore attach to the same PropertyChanged whether they
                ' hold an impedimentosED or a teltalixED reference.
                Me.RaisePropertyChanged("chave")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property chaveSpecified() As Boolean
            Get
                Return Me.chaveFieldSpecified
            End Get
            Set
                ' Setting this to True while chave is still 0 sends <chave>0</chave>. After a
                ' read, that looks the same as a record whose key really is 0.
                Me.chaveFieldSpecified = value
                Me.RaisePropertyChanged("chaveSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndiv() As Long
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
        Public Property impCodOrg() As Short
            Get
                Return Me.impCodOrgField
            End Get
            Set
                Me.impCodOrgField = value
                Me.RaisePropertyChanged("impCodOrg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impCodOrgSpecified() As Boolean
            Get
                Return Me.impCodOrgFieldSpecified
            End Get
            Set
                Me.impCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("impCodOrgSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property impDocGer() As String
            Get
                Return Me.impDocGerField
            End Get
            Set
                ' Assigning Nothing here removes impDocGer from the next serialization; assigning
                ' an empty string keeps an empty element.
                Me.impDocGerField = value
                Me.RaisePropertyChanged("impDocGer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property impFimPen() As Integer
            Get
                Return Me.impFimPenField
            End Get
            Set
                Me.impFimPenField = value
                Me.RaisePropertyChanged("impFimPen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impFimPenSpecified() As Boolean
            Get
                Return Me.impFimPenFieldSpecified
            End Get
            Set
                Me.impFimPenFieldSpecified = value
                Me.RaisePropertyChanged("impFimPenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property impIniPen() As Integer
            Get
                Return Me.impIniPenField
            End Get
            Set
                ' Assigning the value does not set impIniPenSpecified, so a reply object reused as
                ' a request still sends the flag state left by the read.
                Me.impIniPenField = value
                Me.RaisePropertyChanged("impIniPen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impIniPenSpecified() As Boolean
            Get
                Return Me.impIniPenFieldSpecified
            End Get
            Set
                ' After a read, this flag is True only if impIniPen appeared in the XML, whatever
                ' number it carried.
                Me.impIniPenFieldSpecified = value
                Me.RaisePropertyChanged("impIniPenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impMotivo() As String
            Get
                Return Me.impMotivoField
            End Get
            Set
                Me.impMotivoField = value
                Me.RaisePropertyChanged("impMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property impSamd() As Integer
            Get
                Return Me.impSamdField
            End Get
            Set
                Me.impSamdField = value
                Me.RaisePropertyChanged("impSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impSamdSpecified() As Boolean
            Get
                Return Me.impSamdFieldSpecified
            End Get
            Set
                Me.impSamdFieldSpecified = value
                Me.RaisePropertyChanged("impSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property libMotivo() As Integer
            Get
                Return Me.libMotivoField
            End Get
            Set
                Me.libMotivoField = value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoSpecified() As Boolean
            Get
                Return Me.libMotivoFieldSpecified
            End Get
            Set
                Me.libMotivoFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property libMotivoComp() As Short
            Get
                Return Me.libMotivoCompField
            End Get
            Set
                ' Takes any Short, including negatives, with no check against libMotivo.
                Me.libMotivoCompField = value
                Me.RaisePropertyChanged("libMotivoComp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libMotivoCompSpecified() As Boolean
            Get
                Return Me.libMotivoCompFieldSpecified
            End Get
            Set
                Me.libMotivoCompFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoCompSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set
                Me.libSamdField = value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property libSamdSpecified() As Boolean
            Get
                Return Me.libSamdFieldSpecified
            End Get
            Set
                Me.libSamdFieldSpecified = value
                Me.RaisePropertyChanged("libSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set
                ' Each assignment raises PropertyChanged even when the same number is stored
                ' again, so listeners should not count events as changes.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoImped() As Short
            Get
                Return Me.tipoImpedField
            End Get
            Set
                Me.tipoImpedField = value
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoImpedSpecified() As Boolean
            Get
                Return Me.tipoImpedFieldSpecified
            End Get
            Set
                Me.tipoImpedFieldSpecified = value
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(servFuncED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(impedimentosED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base type for impedimentosED and servFuncED. The XmlInclude attributes on this class let
        ''' the serializer accept either subclass wherever teltalixED is declared, tagging it with
        ''' xsi:type. Serializing any other subclass that has no XmlInclude throws
        ''' InvalidOperationException. These base elements are written before the subclass's own,
        ''' and each class numbers its Order from 0 on its own.
        ''' </summary>
        Private ctrDthAltField As Date
        
        ''' <summary>
        ''' Each of the three ctrDth dates has its own flag. While the flag is False, the default
        ''' Date (year 1, January 1, midnight) is never sent for that member.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three ctrNroIp strings have no flags and are written whenever they are not Nothing.
        ''' The text is not parsed or checked here.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' ctrOpeAlt, ctrOpeInc, ctrUsuAtu and ctrUsuInc are Integers, each gated by its own
        ''' Specified flag. A new instance therefore sends none of them.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag, so this Boolean is written on every serialization, as false on a
        ''' new instance. On reading, a missing element leaves it False.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' Each non-Nothing item is written as a lista element carrying xsi:type for its runtime
        ''' type. An item of a type the serializer was not told about makes Serialize throw
        ''' InvalidOperationException.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' Long gated by nroRequisicaoSpecified. A request number above 2147483647 is stored
        ''' without loss.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' UInt16 with no Specified flag, so 0 is sent on a new instance. The range is 0 to 65535.
        ''' Under Option Strict, CUShort(70000) or CUShort(-1) throws OverflowException before
        ''' anything is stored.
        ''' </summary>
        Private operacaoField As UInt16
        
        ''' <summary>
        ''' The element, the property and its type share the name sessionED. While Nothing, the
        ''' element is omitted.
        ''' </summary>
        Private sessionEDField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                ' The Date is stored as given, including its Kind. ctrDthAltSpecified must be set
                ' for it to be written.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                ' Raised under "ctrDthAltSpecified", separately from the notification for the date
                ' itself.
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                ' Returns the array itself, so writing into one of its items changes this object
                ' without raising PropertyChanged. Only assigning a whole new array through the
                ' setter raises it.
                Return Me.listaField
            End Get
            Set
                ' The array is kept by reference. A caller that fills the same array after
                ' assigning it still changes what is later serialized.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                ' Stores the number only; nroRequisicaoSpecified still decides whether it is sent.
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UInt16
            Get
                Return Me.operacaoField
            End Get
            Set
                ' Every assignment, including 0, is written, because no flag stands in front of
                ' operacao.
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                ' Keeps the reference as given. Nothing here copies or checks the sessionED before
                ' it is serialized.
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared only here for this hierarchy. impedimentosED and servFuncED raise it through
        ''' the inherited RaisePropertyChanged, because Visual Basic lets only the declaring class
        ''' raise an event directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same body as the method in motivoEncerramentoPenalidadeED. A change to either does not
        ''' reach the other, because the two classes share no base.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate behind PropertyChanged holds every subscriber, whether it attached
            ' through this type or through a subclass.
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
    Public Class servFuncED
        Inherits teltalixED
        
        ''' <summary>
        ''' Serialized shape of a service and function descriptor. Like impedimentosED, it inherits
        ''' the audit fields, lista, and the event from teltalixED. Only codServ and versao have
        ''' Specified flags; every other member is omitted only while Nothing.
        ''' </summary>
        Private ambienteField As String
        
        ''' <summary>
        ''' codServ holds 0 on a new instance, but no codServ element appears until codServSpecified
        ''' is True. The serialized elements of this class follow all fifteen teltalixED elements.
        ''' </summary>
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' fc, job, nomeClasseRN, nomeFunc, programa, sistema, tpTrans and transacao are plain
        ''' Strings like ambiente. Each is sent verbatim when set and left out when Nothing.
        ''' </summary>
        Private fcField As String
        
        Private jobField As String
        
        ''' <summary>
        ''' Same wire form as lista in teltalixED: repeated listaLayout elements with no wrapper,
        ''' xsi:nil for Nothing items, and nothing at all for Nothing or an empty array.
        ''' </summary>
        Private listaLayoutField() As Object
        
        Private nomeClasseRNField As String
        
        Private nomeFuncField As String
        
        Private programaField As String
        
        Private sistemaField As String
        
        Private tpTransField As String
        
        Private transacaoField As String
        
        ''' <summary>
        ''' Short gated by versaoSpecified. A value such as 3 stays unsent until the flag is True.
        ''' </summary>
        Private versaoField As Short
        
        Private versaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ambiente() As String
            Get
                Return Me.ambienteField
            End Get
            Set
                ' No check is made on the text. An empty string is written as an empty ambiente
                ' element.
                Me.ambienteField = value
                Me.RaisePropertyChanged("ambiente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                ' Under Option Strict, callers converting from Integer need CShort, which throws
                ' OverflowException above 32767 or below -32768.
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                ' On reading, this is set True only when codServ was present in the XML.
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property fc() As String
            Get
                Return Me.fcField
            End Get
            Set
                Me.fcField = value
                Me.RaisePropertyChanged("fc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property job() As String
            Get
                Return Me.jobField
            End Get
            Set
                Me.jobField = value
                Me.RaisePropertyChanged("job")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaLayout", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property listaLayout() As Object()
            Get
                Return Me.listaLayoutField
            End Get
            Set
                ' The array is held by reference, as lista is in the base class. Changing an item
                ' later changes the output without any notification.
                Me.listaLayoutField = value
                Me.RaisePropertyChanged("listaLayout")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeClasseRN() As String
            Get
                Return Me.nomeClasseRNField
            End Get
            Set
                Me.nomeClasseRNField = value
                Me.RaisePropertyChanged("nomeClasseRN")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeFunc() As String
            Get
                Return Me.nomeFuncField
            End Get
            Set
                Me.nomeFuncField = value
                Me.RaisePropertyChanged("nomeFunc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property programa() As String
            Get
                Return Me.programaField
            End Get
            Set
                Me.programaField = value
                Me.RaisePropertyChanged("programa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property sistema() As String
            Get
                Return Me.sistemaField
            End Get
            Set
                Me.sistemaField = value
                Me.RaisePropertyChanged("sistema")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpTrans() As String
            Get
                Return Me.tpTransField
            End Get
            Set
                Me.tpTransField = value
                Me.RaisePropertyChanged("tpTrans")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property transacao() As String
            Get
                Return Me.transacaoField
            End Get
            Set
                Me.transacaoField = value
                Me.RaisePropertyChanged("transacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property versao() As Short
            Get
                Return Me.versaoField
            End Get
            Set
                ' Storing versao leaves versaoSpecified as it was, so both must be set for the
                ' value to be sent.
                Me.versaoField = value
                Me.RaisePropertyChanged("versao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                ' Raised as "versaoSpecified". Listeners bound to versao alone do not hear when
                ' the flag changes.
                Me.versaoFieldSpecified = value
                Me.RaisePropertyChanged("versaoSpecified")
            End Set
        End Property
    End Class
    
End Namespace
