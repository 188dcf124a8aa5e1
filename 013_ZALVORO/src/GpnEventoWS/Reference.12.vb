' Defines the XML message shapes for one remote operation that runs an automatic event. The
' request wrapper holds a single eventoAutomaticoED argument, and the response wrapper holds one
' string result. XmlSerializer turns these objects into XML and back, reading the attributes on
' each class and property to choose element names, namespace form, element order and nullability.
' Every property setter stores its value in a private backing field and then raises
' PropertyChanged through that class's own RaisePropertyChanged, so observers see each assignment.
' Value-type members are paired with a Specified flag that decides whether the element is written,
' so callers must set both for a value to be sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEventoWS
    
    ''' <summary>
    ''' Response body of the operation; its only child element maps to the return property. XmlType
    ''' places the type in the service's XML namespace, so a response element is matched to this
    ''' class only when it uses that namespace. Serializable also allows runtime serialization of
    ''' instances outside the XML path.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class executaEventoAutomaticoResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the result text. It stays Nothing when the response has no return element, because
        ''' the serializer assigns it only when it reads one.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' The name is bracketed because Return is a Visual Basic keyword; the XML element is still
        ''' named return. Unqualified form writes and expects the child element without the type's
        ''' namespace. A response that qualifies it differently is skipped as an unknown element,
        ''' leaving the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event fires on every assignment, even when the same value is stored again,
                ' because no comparison is made first.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements ties this event to the interface member. Visual Basic backs it with a hidden
        ''' PropertyChangedEvent field that holds the combined handler delegate, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot turn the call into one on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the hidden field is Nothing, and the method returns without
            ' doing anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception thrown by one of
                ' them propagates out of the setter after the backing field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Base type with no data members, so an instance serializes as an empty element. XmlInclude
    ''' registers stringBuilder as a known derived type. This lets the serializer write and read an
    ''' xsi:type marker when a member declared as this base holds a stringBuilder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(stringBuilder)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public MustInherit Class abstractStringBuilder
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each class in this namespace declares its own event and raiser. stringBuilder is the
        ''' only class that gets them by inheritance, from this base.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the event. Nothing in this base calls it, because
        ''' the base has no properties to change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Concrete subclass that adds nothing, so it also carries no XML content. Its role here is as
    ''' the declared type of eventoAutomaticoED.msgRetorno, where it is written as an empty element
    ''' when set and left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class stringBuilder
        Inherits abstractStringBuilder
    End Class
    
    ''' <summary>
    ''' Argument record for the operation, carrying numeric codes, dates, flags, lists of codes, log
    ''' strings and nested records. It refers to its own type through the two
    ''' listaEventosAutomaticos arrays, so one instance can carry a tree of records, each serialized
    ''' by the same rules. The Order values 0 to 34 on its members fix the exact sequence of child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class eventoAutomaticoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for codEventoDestino. It defaults to 0, which cannot be told apart from an
        ''' explicit 0 without checking the paired flag below.
        ''' </summary>
        Private codEventoDestinoField As Integer
        
        ''' <summary>
        ''' Paired flag. The serializer writes codEventoDestino only when this is True and sets it
        ''' to True when it reads that element, so after deserialization False means the element was
        ''' absent.
        ''' </summary>
        Private codEventoDestinoFieldSpecified As Boolean
        
        Private codEventoOrigemField As Integer
        
        Private codEventoOrigemFieldSpecified As Boolean
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long rather than Integer, so it maps to xs:long and can hold values above 2147483647.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed, so it needs no Specified flag. Nothing leaves the element out, and a
        ''' non-null value is written as a nested element whose content follows the sessionED type.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. Only the paired Specified flag tells whether a
        ''' real date was set or received.
        ''' </summary>
        Private dataDevolucaoCnhField As Date
        
        Private dataDevolucaoCnhFieldSpecified As Boolean
        
        Private dataImposicaoField As Date
        
        Private dataImposicaoFieldSpecified As Boolean
        
        Private dataRecolhimentoField As Date
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        Private dthEventoField As Date
        
        Private dthEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with its own Specified flag, which allows three states in the XML: absent,
        ''' false and true.
        ''' </summary>
        Private enviaEmailLogsField As Boolean
        
        Private enviaEmailLogsFieldSpecified As Boolean
        
        Private formaNotificacaoField As Integer
        
        Private formaNotificacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Arrays of Nullable values let individual entries be nil. The attribute on the
        ''' listaCodEventoDestino property shows how these arrays are written.
        ''' </summary>
        Private listaCodEventoDestinoField() As System.Nullable(Of Integer)
        
        Private listaCodEventoOrigemField() As System.Nullable(Of Integer)
        
        Private listaCodIndivField() As System.Nullable(Of Integer)
        
        Private listaCodIndivGeralField() As System.Nullable(Of Integer)
        
        Private listaCodProcessoField() As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Nested records of the same type, built recursively during deserialization. If an
        ''' instance can reach itself through these arrays, XmlSerializer detects the circular
        ''' reference and throws instead of writing.
        ''' </summary>
        Private listaEventosAutomaticosField() As eventoAutomaticoED
        
        Private listaEventosAutomaticosTotalField() As eventoAutomaticoED
        
        ''' <summary>
        ''' Strings need no Specified flag. Nothing leaves the element out, while an empty string
        ''' writes an empty element.
        ''' </summary>
        Private logExecucaoERROField As String
        
        Private logExecucaoOKField As String
        
        ''' <summary>
        ''' Short maps to xs:short, so a received value must fit in -32768 to 32767 or
        ''' deserialization throws.
        ''' </summary>
        Private motivoCancInfracaoGddField As Short
        
        Private motivoCancInfracaoGddFieldSpecified As Boolean
        
        Private motivoEfeitoSuspGddField As Short
        
        Private motivoEfeitoSuspGddFieldSpecified As Boolean
        
        Private motivoEncerramentoField As Integer
        
        Private motivoEncerramentoFieldSpecified As Boolean
        
        Private motivoLiberEfeitoSuspGddField As Short
        
        Private motivoLiberEfeitoSuspGddFieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as stringBuilder, which has no members. Whatever instance is set here therefore
        ''' contributes only an empty msgRetorno element.
        ''' </summary>
        Private msgRetornoField As stringBuilder
        
        Private nroIntAndamentoField As Integer
        
        Private nroIntAndamentoFieldSpecified As Boolean
        
        Private nroIntAndamentoReinicioField As Integer
        
        Private nroIntAndamentoReinicioFieldSpecified As Boolean
        
        Private origemCumprimentoField As Integer
        
        Private origemCumprimentoFieldSpecified As Boolean
        
        Private reavaliarProcessosVinculadosField As Boolean
        
        Private reavaliarProcessosVinculadosFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string with no pairing flag; it is omitted when Nothing.
        ''' </summary>
        Private renachField As String
        
        Private rotinaDiariaField As Boolean
        
        Private rotinaDiariaFieldSpecified As Boolean
        
        Private seqRecolheField As Integer
        
        Private seqRecolheFieldSpecified As Boolean
        
        Private situacaoCnhField As Short
        
        Private situacaoCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to xs:byte, with a range of -128 to 127. A received value such as 200 makes
        ''' deserialization throw.
        ''' </summary>
        Private tipoDoctoField As SByte
        
        Private tipoDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers run from 0 to 34 across every serialized member of this class. Once any
        ''' member carries an Order, XmlSerializer requires all serialized members to carry one. A
        ''' new property therefore needs its own number, and renumbering changes the element
        ''' sequence the other side receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEventoDestino() As Integer
            Get
                Return Me.codEventoDestinoField
            End Get
            Set
                ' Assigning here does not touch codEventoDestinoSpecified, so a caller that sets
                ' only the value sends nothing. For example, codEventoDestino = 15 with the flag
                ' False writes no element; setting the flag True writes codEventoDestino with the
                ' text 15.
                Me.codEventoDestinoField = value
                Me.RaisePropertyChanged("codEventoDestino")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer recognises it by the
        ''' pattern of the member name followed by Specified, so renaming either half breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoDestinoSpecified() As Boolean
            Get
                Return Me.codEventoDestinoFieldSpecified
            End Get
            Set
                Me.codEventoDestinoFieldSpecified = value
                ' The flag raises its own notification under its own name, so a caller that sets
                ' both the value and the flag produces two separate events.
                Me.RaisePropertyChanged("codEventoDestinoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codEventoOrigem() As Integer
            Get
                Return Me.codEventoOrigemField
            End Get
            Set
                Me.codEventoOrigemField = value
                Me.RaisePropertyChanged("codEventoOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoOrigemSpecified() As Boolean
            Get
                Return Me.codEventoOrigemFieldSpecified
            End Get
            Set
                Me.codEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("codEventoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codIndiv follows the same value-and-flag rule: after deserialization, check
        ''' codIndivSpecified before trusting a 0 here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                ' A value such as 3000000000 fits here but would overflow the Integer-typed code
                ' fields next to it.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                ' Clearing this flag is enough to drop the element from the next request; the
                ' stored value remains and is sent again once the flag is set back to True.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 places dadosSessao between codTpProcPenl and dataDevolucaoCnh in the XML
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Written in xs:dateTime form. The Kind of the stored Date decides whether a UTC marker, a
        ''' local offset or no zone is emitted, and a received zone is likewise reflected in the
        ''' Kind after reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataDevolucaoCnh() As Date
            Get
                Return Me.dataDevolucaoCnhField
            End Get
            Set
                Me.dataDevolucaoCnhField = value
                Me.RaisePropertyChanged("dataDevolucaoCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataDevolucaoCnhSpecified() As Boolean
            Get
                Return Me.dataDevolucaoCnhFieldSpecified
            End Get
            Set
                Me.dataDevolucaoCnhFieldSpecified = value
                ' When clearing a date, reset this flag as well, or the stale date in the backing
                ' field is still sent.
                Me.RaisePropertyChanged("dataDevolucaoCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataImposicao() As Date
            Get
                Return Me.dataImposicaoField
            End Get
            Set
                Me.dataImposicaoField = value
                Me.RaisePropertyChanged("dataImposicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataImposicaoSpecified() As Boolean
            Get
                Return Me.dataImposicaoFieldSpecified
            End Get
            Set
                Me.dataImposicaoFieldSpecified = value
                Me.RaisePropertyChanged("dataImposicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dataRecolhimento keeps the same date rule: a Date.MinValue read back with the flag False
        ''' means no element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dataRecolhimento() As Date
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' dthEvento is both a date and a time in the same xs:dateTime form; the time part is
        ''' serialized, not truncated.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' For example, enviaEmailLogs = False with enviaEmailLogsSpecified True writes an element
        ''' containing false; with the flag False nothing is written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property enviaEmailLogs() As Boolean
            Get
                Return Me.enviaEmailLogsField
            End Get
            Set
                Me.enviaEmailLogsField = value
                Me.RaisePropertyChanged("enviaEmailLogs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enviaEmailLogsSpecified() As Boolean
            Get
                Return Me.enviaEmailLogsFieldSpecified
            End Get
            Set
                Me.enviaEmailLogsFieldSpecified = value
                Me.RaisePropertyChanged("enviaEmailLogsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer code paired with formaNotificacaoSpecified, under the same presence rule as the
        ''' other value-type members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property formaNotificacao() As Integer
            Get
                Return Me.formaNotificacaoField
            End Get
            Set
                Me.formaNotificacaoField = value
                Me.RaisePropertyChanged("formaNotificacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property formaNotificacaoSpecified() As Boolean
            Get
                Return Me.formaNotificacaoFieldSpecified
            End Get
            Set
                Me.formaNotificacaoFieldSpecified = value
                Me.RaisePropertyChanged("formaNotificacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement rather than XmlArray makes each entry a repeated listaCodEventoDestino
        ''' sibling with no wrapper element. IsNullable writes a Nothing entry as an element marked
        ''' xsi:nil. For example, {4, Nothing, 9} gives three elements with the middle one nil, and
        ''' reading them back yields the same three entries. A Nothing array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCodEventoDestino", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=12)>  _
        Public Property listaCodEventoDestino() As System.Nullable(Of Integer)()
            Get
                Return Me.listaCodEventoDestinoField
            End Get
            Set
                ' The array is stored by reference. Later changes the caller makes to its entries
                ' appear in this object but raise no notification; only replacing the whole array
                ' does.
                Me.listaCodEventoDestinoField = value
                Me.RaisePropertyChanged("listaCodEventoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaCodEventoOrigem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property listaCodEventoOrigem() As System.Nullable(Of Integer)()
            Get
                Return Me.listaCodEventoOrigemField
            End Get
            Set
                Me.listaCodEventoOrigemField = value
                Me.RaisePropertyChanged("listaCodEventoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' listaCodIndiv and listaCodIndivGeral are separate lists serialized in that order.
        ''' Entries are not compared or deduplicated, so repeated codes are sent as they are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCodIndiv", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=14)>  _
        Public Property listaCodIndiv() As System.Nullable(Of Integer)()
            Get
                Return Me.listaCodIndivField
            End Get
            Set
                Me.listaCodIndivField = value
                Me.RaisePropertyChanged("listaCodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaCodIndivGeral", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=15)>  _
        Public Property listaCodIndivGeral() As System.Nullable(Of Integer)()
            Get
                Return Me.listaCodIndivGeralField
            End Get
            Set
                Me.listaCodIndivGeralField = value
                Me.RaisePropertyChanged("listaCodIndivGeral")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries are Long, matching the type of codProcessoPenalidade rather than the Integer
        ''' lists before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaCodProcesso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=16)>  _
        Public Property listaCodProcesso() As System.Nullable(Of Long)()
            Get
                Return Me.listaCodProcessoField
            End Get
            Set
                Me.listaCodProcessoField = value
                Me.RaisePropertyChanged("listaCodProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' Each listaEventosAutomaticos element contains a complete nested record with all of its
        ''' own members and lists. A Nothing slot becomes a nil element because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEventosAutomaticos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=17)>  _
        Public Property listaEventosAutomaticos() As eventoAutomaticoED()
            Get
                Return Me.listaEventosAutomaticosField
            End Get
            Set
                Me.listaEventosAutomaticosField = value
                Me.RaisePropertyChanged("listaEventosAutomaticos")
            End Set
        End Property
        
        ''' <summary>
        ''' Second list of nested records. Its higher Order places it after listaEventosAutomaticos
        ''' and before the log strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEventosAutomaticosTotal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=18)>  _
        Public Property listaEventosAutomaticosTotal() As eventoAutomaticoED()
            Get
                Return Me.listaEventosAutomaticosTotalField
            End Get
            Set
                Me.listaEventosAutomaticosTotalField = value
                Me.RaisePropertyChanged("listaEventosAutomaticosTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 19 and 20 place the error log before the success log. Both are plain strings that
        ''' are omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property logExecucaoERRO() As String
            Get
                Return Me.logExecucaoERROField
            End Get
            Set
                Me.logExecucaoERROField = value
                Me.RaisePropertyChanged("logExecucaoERRO")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property logExecucaoOK() As String
            Get
                Return Me.logExecucaoOKField
            End Get
            Set
                Me.logExecucaoOKField = value
                Me.RaisePropertyChanged("logExecucaoOK")
            End Set
        End Property
        
        ''' <summary>
        ''' Short code paired with motivoCancInfracaoGddSpecified; the same range limit as the other
        ''' Short fields applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property motivoCancInfracaoGdd() As Short
            Get
                Return Me.motivoCancInfracaoGddField
            End Get
            Set
                Me.motivoCancInfracaoGddField = value
                Me.RaisePropertyChanged("motivoCancInfracaoGdd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoCancInfracaoGddSpecified() As Boolean
            Get
                Return Me.motivoCancInfracaoGddFieldSpecified
            End Get
            Set
                Me.motivoCancInfracaoGddFieldSpecified = value
                Me.RaisePropertyChanged("motivoCancInfracaoGddSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property motivoEfeitoSuspGdd() As Short
            Get
                Return Me.motivoEfeitoSuspGddField
            End Get
            Set
                Me.motivoEfeitoSuspGddField = value
                Me.RaisePropertyChanged("motivoEfeitoSuspGdd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoEfeitoSuspGddSpecified() As Boolean
            Get
                Return Me.motivoEfeitoSuspGddFieldSpecified
            End Get
            Set
                Me.motivoEfeitoSuspGddFieldSpecified = value
                Me.RaisePropertyChanged("motivoEfeitoSuspGddSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the neighbouring motivo codes, motivoEncerramento is an Integer, so it accepts
        ''' values outside the Short range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property motivoEncerramento() As Integer
            Get
                Return Me.motivoEncerramentoField
            End Get
            Set
                Me.motivoEncerramentoField = value
                Me.RaisePropertyChanged("motivoEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoEncerramentoSpecified() As Boolean
            Get
                Return Me.motivoEncerramentoFieldSpecified
            End Get
            Set
                Me.motivoEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("motivoEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property motivoLiberEfeitoSuspGdd() As Short
            Get
                Return Me.motivoLiberEfeitoSuspGddField
            End Get
            Set
                Me.motivoLiberEfeitoSuspGddField = value
                Me.RaisePropertyChanged("motivoLiberEfeitoSuspGdd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoLiberEfeitoSuspGddSpecified() As Boolean
            Get
                Return Me.motivoLiberEfeitoSuspGddFieldSpecified
            End Get
            Set
                Me.motivoLiberEfeitoSuspGddFieldSpecified = value
                Me.RaisePropertyChanged("motivoLiberEfeitoSuspGddSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing removes the element. Any stringBuilder instance writes an identical
        ''' empty element, because the type carries no data.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property msgRetorno() As stringBuilder
            Get
                Return Me.msgRetornoField
            End Get
            Set
                Me.msgRetornoField = value
                Me.RaisePropertyChanged("msgRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntAndamento and nroIntAndamentoReinicio are independent pairs; setting one flag does
        ''' not affect the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntAndamentoReinicio() As Integer
            Get
                Return Me.nroIntAndamentoReinicioField
            End Get
            Set
                Me.nroIntAndamentoReinicioField = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoReinicioSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoReinicioFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoReinicioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoReinicioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property origemCumprimento() As Integer
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Boolean with three possible states in the XML, like enviaEmailLogs, depending on
        ''' reavaliarProcessosVinculadosSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property reavaliarProcessosVinculados() As Boolean
            Get
                Return Me.reavaliarProcessosVinculadosField
            End Get
            Set
                Me.reavaliarProcessosVinculadosField = value
                Me.RaisePropertyChanged("reavaliarProcessosVinculados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property reavaliarProcessosVinculadosSpecified() As Boolean
            Get
                Return Me.reavaliarProcessosVinculadosFieldSpecified
            End Get
            Set
                Me.reavaliarProcessosVinculadosFieldSpecified = value
                Me.RaisePropertyChanged("reavaliarProcessosVinculadosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as text exactly as stored. No trimming, padding or length check happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property renach() As String
            Get
                Return Me.renachField
            End Get
            Set
                Me.renachField = value
                Me.RaisePropertyChanged("renach")
            End Set
        End Property
        
        ''' <summary>
        ''' rotinaDiaria is read on the receiving side only when rotinaDiariaSpecified was True on
        ''' the sending side, since otherwise no element exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property rotinaDiaria() As Boolean
            Get
                Return Me.rotinaDiariaField
            End Get
            Set
                Me.rotinaDiariaField = value
                Me.RaisePropertyChanged("rotinaDiaria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rotinaDiariaSpecified() As Boolean
            Get
                Return Me.rotinaDiariaFieldSpecified
            End Get
            Set
                Me.rotinaDiariaFieldSpecified = value
                Me.RaisePropertyChanged("rotinaDiariaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property seqRecolhe() As Integer
            Get
                Return Me.seqRecolheField
            End Get
            Set
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' situacaoCnh is a Short code with the same presence rule; its backing default of 0 is
        ''' meaningful only when the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property situacaoCnh() As Short
            Get
                Return Me.situacaoCnhField
            End Get
            Set
                Me.situacaoCnhField = value
                Me.RaisePropertyChanged("situacaoCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoCnhSpecified() As Boolean
            Get
                Return Me.situacaoCnhFieldSpecified
            End Get
            Set
                Me.situacaoCnhFieldSpecified = value
                Me.RaisePropertyChanged("situacaoCnhSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last serialized member, Order 34, so tipoDocto is the final child element of each
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property tipoDocto() As SByte
            Get
                Return Me.tipoDoctoField
            End Get
            Set
                Me.tipoDoctoField = value
                Me.RaisePropertyChanged("tipoDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDoctoSpecified() As Boolean
            Get
                Return Me.tipoDoctoFieldSpecified
            End Get
            Set
                Me.tipoDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tipoDoctoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Observers receive one event per property assignment, whether the change comes from
        ''' caller code or from the serializer filling the object during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. The propertyName passed is the property's own
        ''' name, including the Specified suffix for the flag properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the hidden event field once gives a consistent snapshot of the subscribers
            ' for this single notification.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body of the operation. Its single arg0 child carries the whole eventoAutomaticoED,
    ''' so everything the operation receives travels inside that one element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://evento.gpn.det.teltalix.com/")>  _
    Public Class executaEventoAutomatico
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left as Nothing, arg0 is omitted from the request entirely, and the operation receives
        ''' no record.
        ''' </summary>
        Private arg0Field As eventoAutomaticoED
        
        ''' <summary>
        ''' Unqualified form writes arg0 without the namespace, matching how the response's return
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As eventoAutomaticoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 raises one event for arg0 itself. Changes made later inside the
                ' record raise events only on that record, not here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-test pattern as the other classes, protecting the call from a
            ' subscriber removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new event argument is created on each call, so handlers must not rely on
                ' receiving the same instance twice.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
