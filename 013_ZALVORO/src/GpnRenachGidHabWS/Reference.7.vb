' Defines the XmlSerializer-mapped data classes for a SOAP service, together with the WCF message
' contracts that carry them between client and service. The XmlType classes hold the payload.
' reavaliacaoED is the main record, and the small classes such as reavaliacaoRenachOnline and
' atualizaAberturaRenach each wrap a single arg0 argument. The MessageContract classes at the end
' name each operation's request or response wrapper element and place an arg0 or return body
' member inside it, so a caller builds the payload object, wraps it in the matching contract class
' and reads results from its return member. Every property setter on the XmlType classes raises
' PropertyChanged, and each value-type element of reavaliacaoED is written only when its companion
' Specified flag is True.
Option Strict On
Option Explicit On


Namespace GpnRenachGidHabWS
    
    ''' <summary>
    ''' Main record of the service, used both as the argument of reavaliacaoRenachOnline and as the
    ''' element type of the array returned in reavaliacaoRenachOnlineResponse. Elements are written
    ''' unqualified in the sequence given by each property's Order value, from 0 to 20. Once any
    ''' serialized member of a class carries an Order, XmlSerializer requires every serialized
    ''' member to carry one, so a newly added element needs an Order as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class reavaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for codProcessoPenalidade; as a Long it defaults to 0, which on its own
        ''' cannot be told apart from an absent element without the flag below.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Companion flag that XmlSerializer reads through codProcessoPenalidadeSpecified. When it
        ''' is False the element is left out on writing, and after reading it is True only if the
        ''' element was present. The same pairing holds for every value-type field below that has a
        ''' FieldSpecified partner.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed field with no Specified partner: a Nothing value is simply omitted when
        ''' serializing, and it stays Nothing when the element is absent on input.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' SByte fields such as this one hold a signed byte from -128 to 127, which XmlSerializer
        ''' maps to the xs:byte schema type; a value outside that range in incoming XML fails
        ''' deserialization.
        ''' </summary>
        Private ehDesbloqueioField As SByte
        
        Private ehDesbloqueioFieldSpecified As Boolean
        
        Private emiteCnhField As SByte
        
        Private emiteCnhFieldSpecified As Boolean
        
        Private estaImpedidoField As SByte
        
        Private estaImpedidoFieldSpecified As Boolean
        
        Private examesOkField As SByte
        
        Private examesOkFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields carry no Specified flag; a Nothing value suppresses the element on output.
        ''' </summary>
        Private excecaoField As String
        
        Private formRenachField As String
        
        Private impedirField As SByte
        
        Private impedirFieldSpecified As Boolean
        
        Private indPrazoIndetermField As String
        
        Private indSuspensaoField As String
        
        ''' <summary>
        ''' Short field, so novoResult is limited to the range -32768 to 32767.
        ''' </summary>
        Private novoResultField As Short
        
        Private novoResultFieldSpecified As Boolean
        
        Private obrigaImpedimentoField As SByte
        
        Private obrigaImpedimentoFieldSpecified As Boolean
        
        Private okField As String
        
        Private possui606Field As SByte
        
        Private possui606FieldSpecified As Boolean
        
        Private possui612Field As SByte
        
        Private possui612FieldSpecified As Boolean
        
        Private proximoEventoAtualField As Integer
        
        Private proximoEventoAtualFieldSpecified As Boolean
        
        Private proximoEventoPrevistoField As Integer
        
        Private proximoEventoPrevistoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element paired with its own flag, like the other Integer members of this class.
        ''' </summary>
        Private samdFimSuspField As Integer
        
        Private samdFimSuspFieldSpecified As Boolean
        
        Private situacaoField As SByte
        
        Private situacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Setting a value-type property does not touch its Specified flag. For example, assigning
        ''' codProcessoPenalidade = 42 while codProcessoPenalidadeSpecified is still False sends no
        ''' codProcessoPenalidade element at all, so callers must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners receive one notification per set.
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still finds it by
        ''' name. That name must stay exactly the property name followed by Specified, or the
        ''' pairing is lost and the value element is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                ' Flag changes notify under their own name, separately from the notification for
                ' the value they govern.
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dadosSessao has Order 2 and sits between the codTpProcPenl pair and ehDesbloqueio; the
        ''' Specified properties take no Order because the serializer ignores them.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ehDesbloqueio() As SByte
            Get
                Return Me.ehDesbloqueioField
            End Get
            Set
                Me.ehDesbloqueioField = value
                Me.RaisePropertyChanged("ehDesbloqueio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ehDesbloqueioSpecified() As Boolean
            Get
                Return Me.ehDesbloqueioFieldSpecified
            End Get
            Set
                Me.ehDesbloqueioFieldSpecified = value
                Me.RaisePropertyChanged("ehDesbloqueioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property emiteCnh() As SByte
            Get
                Return Me.emiteCnhField
            End Get
            Set
                Me.emiteCnhField = value
                Me.RaisePropertyChanged("emiteCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emiteCnhSpecified() As Boolean
            Get
                Return Me.emiteCnhFieldSpecified
            End Get
            Set
                Me.emiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("emiteCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property estaImpedido() As SByte
            Get
                Return Me.estaImpedidoField
            End Get
            Set
                Me.estaImpedidoField = value
                Me.RaisePropertyChanged("estaImpedido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property estaImpedidoSpecified() As Boolean
            Get
                Return Me.estaImpedidoFieldSpecified
            End Get
            Set
                Me.estaImpedidoFieldSpecified = value
                Me.RaisePropertyChanged("estaImpedidoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property examesOk() As SByte
            Get
                Return Me.examesOkField
            End Get
            Set
                Me.examesOkField = value
                Me.RaisePropertyChanged("examesOk")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property examesOkSpecified() As Boolean
            Get
                Return Me.examesOkFieldSpecified
            End Get
            Set
                Me.examesOkFieldSpecified = value
                Me.RaisePropertyChanged("examesOkSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' excecao is a plain string element; nothing in this class inspects or validates its
        ''' content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property excecao() As String
            Get
                Return Me.excecaoField
            End Get
            Set
                Me.excecaoField = value
                Me.RaisePropertyChanged("excecao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property impedir() As SByte
            Get
                Return Me.impedirField
            End Get
            Set
                Me.impedirField = value
                Me.RaisePropertyChanged("impedir")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property impedirSpecified() As Boolean
            Get
                Return Me.impedirFieldSpecified
            End Get
            Set
                Me.impedirFieldSpecified = value
                Me.RaisePropertyChanged("impedirSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indPrazoIndeterm and indSuspensao are strings, unlike the neighbouring SByte members, so
        ''' their absence is expressed by Nothing rather than by a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indPrazoIndeterm() As String
            Get
                Return Me.indPrazoIndetermField
            End Get
            Set
                Me.indPrazoIndetermField = value
                Me.RaisePropertyChanged("indPrazoIndeterm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property novoResult() As Short
            Get
                Return Me.novoResultField
            End Get
            Set
                Me.novoResultField = value
                Me.RaisePropertyChanged("novoResult")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novoResultSpecified() As Boolean
            Get
                Return Me.novoResultFieldSpecified
            End Get
            Set
                Me.novoResultFieldSpecified = value
                Me.RaisePropertyChanged("novoResultSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property obrigaImpedimento() As SByte
            Get
                Return Me.obrigaImpedimentoField
            End Get
            Set
                Me.obrigaImpedimentoField = value
                Me.RaisePropertyChanged("obrigaImpedimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property obrigaImpedimentoSpecified() As Boolean
            Get
                Return Me.obrigaImpedimentoFieldSpecified
            End Get
            Set
                Me.obrigaImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("obrigaImpedimentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property ok() As String
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
                Me.RaisePropertyChanged("ok")
            End Set
        End Property
        
        ''' <summary>
        ''' possui606 and possui612 follow the same SByte plus Specified pattern. Their element
        ''' names include the digits as shown and must match the service's element names exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property possui606() As SByte
            Get
                Return Me.possui606Field
            End Get
            Set
                Me.possui606Field = value
                Me.RaisePropertyChanged("possui606")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possui606Specified() As Boolean
            Get
                Return Me.possui606FieldSpecified
            End Get
            Set
                Me.possui606FieldSpecified = value
                Me.RaisePropertyChanged("possui606Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property possui612() As SByte
            Get
                Return Me.possui612Field
            End Get
            Set
                Me.possui612Field = value
                Me.RaisePropertyChanged("possui612")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possui612Specified() As Boolean
            Get
                Return Me.possui612FieldSpecified
            End Get
            Set
                Me.possui612FieldSpecified = value
                Me.RaisePropertyChanged("possui612Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' proximoEventoAtual and proximoEventoPrevisto are separate Integer elements, each with
        ''' its own flag, so either one can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property proximoEventoAtual() As Integer
            Get
                Return Me.proximoEventoAtualField
            End Get
            Set
                Me.proximoEventoAtualField = value
                Me.RaisePropertyChanged("proximoEventoAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property proximoEventoAtualSpecified() As Boolean
            Get
                Return Me.proximoEventoAtualFieldSpecified
            End Get
            Set
                Me.proximoEventoAtualFieldSpecified = value
                Me.RaisePropertyChanged("proximoEventoAtualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property proximoEventoPrevisto() As Integer
            Get
                Return Me.proximoEventoPrevistoField
            End Get
            Set
                Me.proximoEventoPrevistoField = value
                Me.RaisePropertyChanged("proximoEventoPrevisto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property proximoEventoPrevistoSpecified() As Boolean
            Get
                Return Me.proximoEventoPrevistoFieldSpecified
            End Get
            Set
                Me.proximoEventoPrevistoFieldSpecified = value
                Me.RaisePropertyChanged("proximoEventoPrevistoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property samdFimSusp() As Integer
            Get
                Return Me.samdFimSuspField
            End Get
            Set
                Me.samdFimSuspField = value
                Me.RaisePropertyChanged("samdFimSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdFimSuspSpecified() As Boolean
            Get
                Return Me.samdFimSuspFieldSpecified
            End Get
            Set
                Me.samdFimSuspFieldSpecified = value
                Me.RaisePropertyChanged("samdFimSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' situacao is the last element, with Order 20, so an element appended after it would take
        ''' Order 21 or above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property situacao() As SByte
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged; it has no handlers until some caller
        ''' subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a fresh PropertyChangedEventArgs on each call. In Visual Basic, RaiseEvent does
        ''' nothing when no handler is attached, so setters work without listeners. Each caller
        ''' passes its property name as a literal string, so renaming a property means changing that
        ''' string too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request payload shape for the reavaliacaoRenachOnline operation, holding a single
    ''' reavaliacaoED as arg0; it has the same element name as the wrapper of the
    ''' reavaliacaoRenachOnline1 message contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class reavaliacaoRenachOnline
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Left as Nothing, arg0 is omitted from the XML, because it is a reference type without a
        ''' Specified flag.
        ''' </summary>
        Private arg0Field As reavaliacaoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As reavaliacaoED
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
    ''' Declares no data members, so it serializes as an empty element; only the change-notification
    ''' plumbing is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class atualizaAberturaRenachResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Payload shape for atualizaAberturaRenach, carrying one renachED as arg0 and raising
    ''' PropertyChanged when it is replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class atualizaAberturaRenach
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As renachED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As renachED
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
    ''' Empty response shape: like atualizaAberturaRenachResponse, it carries no elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class initResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no elements, so an init request carries only its element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Public Class init
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF message contract for the atualizaAberturaRenach request. With IsWrapped True, the body
    ''' is a single atualizaAberturaRenach element in the service namespace that contains the body
    ''' members in Order sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaAberturaRenach", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class atualizaAberturaRenach1
        
        ''' <summary>
        ''' MessageBodyMember places arg0 in the service namespace inside the wrapper, and
        ''' XmlElement marks it unqualified. The member is a public field rather than a property, so
        ''' assigning it raises no notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As renachED
        
        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing, which lets the message
        ''' infrastructure create the object before filling in its members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference as is, so later changes to that renachED object are reflected
        ''' in this message.
        ''' </summary>
        Public Sub New(ByVal arg0 As renachED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Response contract with no body members: the reply body is an empty
    ''' atualizaAberturaRenachResponse wrapper, so a completed call returns no data to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="atualizaAberturaRenachResponse", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class atualizaAberturaRenachResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for reavaliacaoRenachOnline that wraps one reavaliacaoED; the 1 suffix
    ''' keeps it distinct from the XmlType class of the same wrapper name declared earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliacaoRenachOnline", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class reavaliacaoRenachOnline1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As reavaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As reavaliacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reavaliacaoRenachOnlineResponse", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class reavaliacaoRenachOnlineResponse
        
        ''' <summary>
        ''' An array member with an XmlElement named return serializes as a flat run of return
        ''' elements, one per reavaliacaoED, with no enclosing array element. The brackets escape
        ''' the keyword. An empty or Nothing array writes no return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As reavaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference, so the response and the caller share the same array.
        ''' </summary>
        Public Sub New(ByVal [return] As reavaliacaoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for retornaCumprimentoProcessoPorEventoEValida, which takes a renachED as
    ''' arg0 in the same way that atualizaAberturaRenach1 does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retornaCumprimentoProcessoPorEventoEValida", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class retornaCumprimentoProcessoPorEventoEValida1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As renachED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As renachED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="retornaCumprimentoProcessoPorEventoEValidaResponse", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class retornaCumprimentoProcessoPorEventoEValidaResponse
        
        ''' <summary>
        ''' Results arrive as repeated return elements of cumprimentoProcessoED; a reply containing
        ''' none gives no items to read, so callers should allow for Nothing or zero length before
        ''' indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As cumprimentoProcessoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cumprimentoProcessoED())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for pesquisaProcessoHabPorIndiv, which takes a processoPenalidadePesquisaED
    ''' as its only argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoHabPorIndiv", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class pesquisaProcessoHabPorIndiv1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadePesquisaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadePesquisaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoHabPorIndivResponse", WrapperNamespace:="http://renachgidhab.gpn.det.teltalix.com/", IsWrapped:=True)>  _
    Public Class pesquisaProcessoHabPorIndivResponse1
        
        ''' <summary>
        ''' Unlike the other responses, return here is a single processoPenalidadePesquisaED rather
        ''' than an array. Its XmlElement gives no explicit name, so the element takes the member
        ''' name, return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://renachgidhab.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoPenalidadePesquisaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given result reference directly; the parameterless constructor above leaves
        ''' return as Nothing.
        ''' </summary>
        Public Sub New(ByVal [return] As processoPenalidadePesquisaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
