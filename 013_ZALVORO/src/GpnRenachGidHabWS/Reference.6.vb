' Defines data classes that XmlSerializer converts to and from XML elements for a web service.
' Each class keeps private backing fields and exposes them through properties whose setters store
' the value and then raise PropertyChanged. Every value-type member has a Boolean Specified flag,
' ignored by the serializer, that decides whether the element is written and records whether it
' was read. Nested members such as alegacaoED, sessionED, controlePropriedadesOrg and
' processoPenalidadeED link the classes into a tree, written element by element in declared Order.
' The two classes that hold only arg0 wrap a single argument object in an element of their own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnRenachGidHabWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Links one alegacaoED to one tipoProcessoPenalidadeED, together with integer keys and a
        ''' string indicator. Reference members left as Nothing are left out of the XML, because
        ''' none of their XmlElement attributes sets IsNullable.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' Defaults to 0. It reaches the XML only while codTpProcPenlSpecified is True, so a real 0
        ''' and "not supplied" can be told apart.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' Starts False. If a caller sets codTpProcPenl = 5 but leaves this flag False, no
        ''' codTpProcPenl element is written and the receiver sees the value as absent. On reading,
        ''' XmlSerializer sets the flag to True when the element is present.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same controlePropriedadesOrg and sessionED member pair appears in every ED class
        ''' here, each under its own Order number. Assigning one instance to several parents makes
        ''' it appear in the XML under each of them.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A string needs no Specified flag. Nothing omits the element, while an empty string
        ''' writes an empty element.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Also appears on alegacaoED. The two values are stored and serialized separately, so
        ''' setting one never updates the other.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with the flag below. Like the other integers, it defaults to 0 and is written
        ''' only when that flag is True.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized last (Order 7). When it is Nothing, the XML for this object ends after
        ''' nroIntAlegacaoTpPenalidade.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        ''' <summary>
        ''' Order fixes the position of this child element among its siblings when the object is
        ''' written. Once one member has an Order, every serialized member of the class must have
        ''' one, or XmlSerializer rejects the type. Unqualified Form writes the child name without
        ''' the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                ' Returns the held reference itself, so changes made through it alter this
                ' object's nested element without raising PropertyChanged here.
                Return Me.alegacaoEDField
            End Get
            Set
                ' The field is assigned before the event, so a handler that reads the property
                ' already sees the new value.
                Me.alegacaoEDField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' This includes assignments made by XmlSerializer while it reads XML.
                Me.RaisePropertyChanged("alegacaoED")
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
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer still finds it through the
        ''' memberSpecified naming pattern and uses it to control codTpProcPenl.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                ' Changing only the flag also notifies listeners, because it changes what will be
                ' serialized even when codTpProcPenl stays the same.
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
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
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls nroIntAlegacao (Order 5). Leaving it False drops that element entirely,
        ''' whatever the integer holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls nroIntAlegacaoTpPenalidade. It works the same way as the other flags: it must
        ''' be True before sending, and it becomes True after reading when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged, so data binding and other listeners can follow edits
        ''' made through any setter in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class goes through this method with its own property name as a
        ''' literal. Renaming a property without updating its literal makes listeners receive the
        ''' old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously with Me as the sender. With no subscribers RaiseEvent
            ' does nothing, and an exception from a handler propagates out of the setter that
            ' triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Partial Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the text of an allegation and related strings. nroIntAlegacao is the only
        ''' value-type member, so it is the only member with a Specified flag.
        ''' </summary>
        Private alegacaoField As String
        
        ''' <summary>
        ''' Written at Order 1, right after alegacao, which differs from its position in
        ''' alegacaoTipoPenalidadeED. Each class numbers its elements on its own.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A string indicator with no flag. Its presence in the XML depends only on whether it is
        ''' Nothing.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Same name and type as the member on alegacaoTipoPenalidadeED, but it is written here at
        ''' this class's Order 4.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Defaults to 0 and is written only together with nroIntAlegacaoSpecified = True.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' A False flag drops nroIntAlegacao from the XML. After reading, a False flag means the
        ''' element was absent, not that its value was 0.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' parecer and resumo are plain strings, written at Orders 6 and 7 when they are not
        ''' Nothing.
        ''' </summary>
        Private parecerField As String
        
        Private resumoField As String
        
        ''' <summary>
        ''' Order 0, so alegacao is the first child element of an alegacaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer still reads it to decide
        ''' whether nroIntAlegacao is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        ''' <summary>
        ''' The highest Order in this class, so resumo is always the last child element written when
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event, separate from the other classes. A listener on
        ''' alegacaoTipoPenalidadeED is not told when its nested alegacaoED changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this alegacaoED instance, so one handler attached to several objects can
            ' tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Partial Public Class pesquisaProcessoHabPorIndiv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of this class. It is serialized as a single unqualified arg0 child
        ''' element.
        ''' </summary>
        Private arg0Field As processoPenalidadePesquisaED
        
        ''' <summary>
        ''' Order 0 on a single member still satisfies XmlSerializer's rule that all ordered members
        ''' carry an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadePesquisaED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' If arg0 is set to Nothing, the wrapper element is written with no children.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Partial Public Class cumprimentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Records a compliance period for a process: identifiers, suspension and interruption
        ''' dates, replacement start and end dates, a status string and a short situation code.
        ''' Every Integer, Long, Date and Short member has its own Specified flag.
        ''' </summary>
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long key, wider than the Integer keys elsewhere, and sent only while
        ''' codProcessoPenalidadeSpecified is True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Date member defaults to DateTime.MinValue. It stays out of the XML until
        ''' dthFinalSuspCnhSpecified is True, so an unset date is never sent.
        ''' </summary>
        Private dthFinalSuspCnhField As Date
        
        Private dthFinalSuspCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' The start date is written after the final date (Order 5 versus 4), because element order
        ''' follows the Order numbers, not the meaning of the values.
        ''' </summary>
        Private dthInicioSuspCnhField As Date
        
        Private dthInicioSuspCnhFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has its own flag, so the interruption date can be sent or left out independently of the
        ''' suspension dates.
        ''' </summary>
        Private dthInterrompeField As Date
        
        Private dthInterrompeFieldSpecified As Boolean
        
        ''' <summary>
        ''' novaDthFimCumprimento has Order 7 and novaDthInicioCumprimento has Order 8. In the XML
        ''' the new end date therefore comes before the new start date.
        ''' </summary>
        Private novaDthFimCumprimentoField As Date
        
        Private novaDthFimCumprimentoFieldSpecified As Boolean
        
        Private novaDthInicioCumprimentoField As Date
        
        Private novaDthInicioCumprimentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntCumprCondutor and nroIntCumprimentoProc are separate Integer keys, at Orders 9 and
        ''' 10, each with its own flag.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private nroIntCumprimentoProcField As Integer
        
        Private nroIntCumprimentoProcFieldSpecified As Boolean
        
        ''' <summary>
        ''' penaResultante and processoPenalidadeED are nested objects, written as whole child
        ''' elements at Orders 11 and 12 when not Nothing.
        ''' </summary>
        Private penaResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' statusAtual is a string without a flag, so Nothing omits it.
        ''' </summary>
        Private statusAtualField As String
        
        ''' <summary>
        ''' Short limits the code to -32768 through 32767. Because Option Strict is Off, assigning a
        ''' larger Integer compiles and fails only at run time with an overflow.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Orders in this class run from 0 to 14, one per serialized member. The Specified flags
        ''' take no number because they are ignored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting codIndiv alone is not enough to send it: this flag must also be True.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlSerializer writes Date values as xs:dateTime text. How a time zone offset is written
        ''' depends on the value's Kind, so two values with different Kind and the same clock time
        ''' can produce different XML.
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
        ''' The dthFinalSuspCnh element appears only while this flag is True.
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
        
        ''' <summary>
        ''' Controls dthInicioSuspCnh.
        ''' </summary>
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
        
        ''' <summary>
        ''' Controls dthInterrompe.
        ''' </summary>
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
        
        ''' <summary>
        ''' Controls novaDthFimCumprimento.
        ''' </summary>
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
        
        ''' <summary>
        ''' Controls novaDthInicioCumprimento. Each of these date flags is independent, so any
        ''' subset of the dates can be sent.
        ''' </summary>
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
        ''' Returns the held penaCnhED reference. Changes made inside it do not raise
        ''' PropertyChanged on this object.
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
        ''' Order 14, the last element. It is written only when tpSituacaoSpecified is True.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Turning this flag on with tpSituacao still 0 sends an explicit 0 rather than
                ' leaving the element out.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised for every property and flag assignment in this class, including those made while
        ''' deserializing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised with a new PropertyChangedEventArgs object on each call,
            ' carrying the literal name passed by the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://renachgidhab.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Partial Public Class retornaCumprimentoProcessoPorEventoEValida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one renachED as arg0. It works the same way as the other single-argument wrapper,
        ''' with a different argument type.
        ''' </summary>
        Private arg0Field As renachED
        
        ''' <summary>
        ''' Serialized as an unqualified arg0 element at Order 0. When arg0 is Nothing, the element
        ''' is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As renachED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning arg0 replaces the whole nested renachED reference. Listeners are told
                ' only that arg0 changed, not which fields inside it changed.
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
