' Defines the XML-serializable request, response and record types that carry data to and from a
' remote service, each bound by its XmlType attribute to one shared namespace. Request types wrap
' their arguments in arg0 and arg1. consultaSamdInfMedicaResponse carries a single string result,
' and exameMedicoProntuarioED is a flat record of exam fields. Every class follows one pattern: a
' private backing field, a property whose Order sets the element sequence, and a setter that
' stores the value and then raises PropertyChanged. Value-type members of the record have a
' companion Specified flag that decides whether the serializer writes them. Option Strict Off
' allows implicit narrowing conversions and late binding here.
Option Strict Off
Option Explicit On

Imports System.Xml

Namespace GpnProcessoPenalidadeManualWS

    ''' <summary>
    ''' Request wrapper with a single arg0 argument. XmlType places the type in the service
    ''' namespace, DebuggerStepThrough makes the debugger step over its members, and
    ''' DesignerCategory("code") opens the class in the code editor instead of a designer.
    ''' </summary>
    <System.SerializableAttribute(),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class verificaBeneficioINSSCondutor
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for arg0. It stays Nothing until set, and a Nothing reference is left out
        ''' of the XML because the element is not marked IsNullable.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        ''' <summary>
        ''' Unqualified form writes the arg0 child element without a namespace, even though the
        ''' enclosing type is namespaced. Order 0 makes it the first child.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set(value As processoPenalidadeManualED)
                Me.arg0Field = value
                ' The event is raised after assignment, so handlers that read arg0 see the new
                ' value. There is no equality check: assigning the same object twice raises two
                ' notifications.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Every property of this class reports through this one event, with Me as the sender and
        ''' the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the setters work without
            ' subscribers. The name passed in must match the property name exactly, because
            ' listeners identify the changed property only by this string.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response type with no data members. It serializes to an empty element in the service
    ''' namespace, and nothing inside it ever calls RaisePropertyChanged, so its event never fires
    ''' from within this class.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class incluiInformacaoMedicaResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Declared Protected, so a derived class can raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as verificaBeneficioINSSCondutor: one processoPenalidadeManualED argument under
    ''' arg0. Only the type name, and therefore the XML type name, differs.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>
    Public Class incluiInformacaoMedica
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned. While it stays Nothing, the serialized request has no arg0
        ''' child.
        ''' </summary>
        Private arg0Field As processoPenalidadeManualED

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set(value As processoPenalidadeManualED)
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
    ''' Request wrapper with two arguments, written as arg0 and then arg1 because of their Order
    ''' values.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class listaOrigemMedidaAdm
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the first argument. It is independent of arg1, and either can be Nothing and
        ''' omitted on its own.
        ''' </summary>
        Private arg0Field As origemMedidaAdmED

        Private arg1Field As propriedadesLista

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As origemMedidaAdmED
            Get
                Return Me.arg0Field
            End Get
            Set(value As origemMedidaAdmED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 puts arg1 after arg0. Swapping the Order values would swap the element sequence
        ''' that the receiving side sees.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set(value As propriedadesLista)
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
    ''' Groups a list of ordem entries with two integers, primeiro and quantidade. It travels as
    ''' arg1 of listaOrigemMedidaAdm.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>
    Public Class propriedadesLista
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' An array reference. When it is Nothing, no ordenacao elements are written at all.
        ''' </summary>
        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' XmlElement on an array writes each item as its own sibling ordenacao element, with no
        ''' wrapping parent. IsNullable True means a Nothing entry is written as an element marked
        ''' xsi:nil instead of being skipped, so an array of {someOrdem, Nothing} produces two
        ''' ordenacao elements, the second one nil.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute("ordenacao", Form:=Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)>
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set(value As ordem())
                ' Only the array reference is stored. Replacing items inside the same array raises
                ' no PropertyChanged, because only this setter raises the event.
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no Specified companion is always written. An instance whose primeiro is
        ''' never set sends 0.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set(value As Integer)
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Same rule as primeiro: always written, 0 by default. Order 2 makes it the last child of
        ''' propriedadesLista.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set(value As Integer)
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One entry of propriedadesLista.ordenacao, pairing the crescente flag with the propriedade
    ''' string.
    ''' </summary>
    <System.SerializableAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/")>
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' A Boolean with no Specified companion is always emitted. It defaults to False, so an
        ''' entry that never sets crescente still sends false.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set(value As Boolean)
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        ''' <summary>
        ''' A string reference that is not IsNullable, so a Nothing value drops the propriedade
        ''' element entirely while crescente is still written.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set(value As String)
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response carrying one string result in the return element.
    ''' </summary>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>
    Public Class consultaSamdInfMedicaResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until the serializer fills it from a response, or until code assigns it. A
        ''' missing return element leaves it Nothing.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' The brackets escape the Return keyword. The XML element name comes from the member name
        ''' without brackets, so it is return.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                Me.returnField = value
                ' Raises the name without brackets, which matches the property name that listeners
                ' see.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper with one processoPenalidadeManualED argument, matching the shape of
    ''' incluiInformacaoMedica and verificaBeneficioINSSCondutor.
    ''' </summary>
    <System.SerializableAttribute(),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class consultaSamdInfMedica
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As processoPenalidadeManualED

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property arg0() As processoPenalidadeManualED
            Get
                Return Me.arg0Field
            End Get
            Set(value As processoPenalidadeManualED)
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
    ''' Flat record of seventeen serialized elements, ordered 0 through 16. Each of its seven
    ''' value-type members (cnh, codResultado, cpf, the three dates and seqExame) is paired with a
    ''' Specified flag, because a value type has no Nothing to mark it as absent. String and
    ''' sessionED members use Nothing for that.
    ''' </summary>
    <System.SerializableAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),
     Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidademanual.gpn.det.teltalix.com/"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class exameMedicoProntuarioED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private categoriaField As String

        Private cnhField As Long

        ''' <summary>
        ''' Defaults to False, so a freshly created record writes no cnh element until this flag is
        ''' set.
        ''' </summary>
        Private cnhFieldSpecified As Boolean

        Private codResultadoField As Integer

        Private codResultadoFieldSpecified As Boolean

        Private cpfField As Long

        Private cpfFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private dthInformacaoMedicaField As Date

        Private dthInformacaoMedicaFieldSpecified As Boolean

        Private dthRealizacaoField As Date

        Private dthRealizacaoFieldSpecified As Boolean

        Private dthValidadeField As Date

        Private dthValidadeFieldSpecified As Boolean

        Private localExecucaoField As String

        Private nomeCondutorField As String

        Private peritoRespField As String

        Private resultadoField As String

        Private rgField As String

        Private seqExameField As Long

        Private seqExameFieldSpecified As Boolean

        Private tipoExameField As String

        Private ufField As String

        Private ufCnhField As String

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
        Public Property categoria() As String
            Get
                Return Me.categoriaField
            End Get
            Set(value As String)
                Me.categoriaField = value
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property

        ''' <summary>
        ''' The serializer writes cnh only when cnhSpecified is True. Setting cnh to 12345 alone
        ''' produces no element; setting cnhSpecified to True as well produces a cnh element
        ''' containing 12345. On reading, the serializer sets the flag to True when the element is
        ''' present.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
        Public Property cnh() As Long
            Get
                Return Me.cnhField
            End Get
            Set(value As Long)
                Me.cnhField = value
                Me.RaisePropertyChanged("cnh")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to cnh through
        ''' the name suffix Specified, so renaming either property breaks that link.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property cnhSpecified() As Boolean
            Get
                Return Me.cnhFieldSpecified
            End Get
            Set(value As Boolean)
                Me.cnhFieldSpecified = value
                ' The flag raises its own notification under cnhSpecified. Setting cnh never
                ' changes the flag, and setting the flag never raises cnh.
                Me.RaisePropertyChanged("cnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer under the same Specified rule. With codResultadoSpecified False, even a
        ''' nonzero value is not sent.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
        Public Property codResultado() As Integer
            Get
                Return Me.codResultadoField
            End Get
            Set(value As Integer)
                Me.codResultadoField = value
                Me.RaisePropertyChanged("codResultado")
            End Set
        End Property

        ''' <summary>
        ''' Must be set to True alongside codResultado for the value to reach the XML. After reading
        ''' a response, it tells whether the element was present.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property codResultadoSpecified() As Boolean
            Get
                Return Me.codResultadoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codResultadoFieldSpecified = value
                Me.RaisePropertyChanged("codResultadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Specified pairing as cnh, at Order 3. The default value 0 is never written while
        ''' cpfSpecified is False.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set(value As Long)
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set(value As Boolean)
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A reference with no Specified companion. When it is Nothing, the dadosSessao element is
        ''' omitted.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' An unset Date holds Date.MinValue. Because the serializer checks
        ''' dthInformacaoMedicaSpecified, that default is only sent if the flag is set to True
        ''' without a real date being assigned.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
        Public Property dthInformacaoMedica() As Date
            Get
                Return Me.dthInformacaoMedicaField
            End Get
            Set(value As Date)
                Me.dthInformacaoMedicaField = value
                Me.RaisePropertyChanged("dthInformacaoMedica")
            End Set
        End Property

        ''' <summary>
        ''' After deserialization, True means the date came from the XML. False means the property
        ''' still holds Date.MinValue.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthInformacaoMedicaSpecified() As Boolean
            Get
                Return Me.dthInformacaoMedicaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthInformacaoMedicaFieldSpecified = value
                Me.RaisePropertyChanged("dthInformacaoMedicaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Date and Specified rule as dthInformacaoMedica, at Order 6.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
        Public Property dthRealizacao() As Date
            Get
                Return Me.dthRealizacaoField
            End Get
            Set(value As Date)
                Me.dthRealizacaoField = value
                Me.RaisePropertyChanged("dthRealizacao")
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthRealizacaoSpecified() As Boolean
            Get
                Return Me.dthRealizacaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthRealizacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRealizacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Date and Specified rule, at Order 7. Each of the three dates has its own
        ''' independent flag.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
        Public Property dthValidade() As Date
            Get
                Return Me.dthValidadeField
            End Get
            Set(value As Date)
                Me.dthValidadeField = value
                Me.RaisePropertyChanged("dthValidade")
            End Set
        End Property

        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property dthValidadeSpecified() As Boolean
            Get
                Return Me.dthValidadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthValidadeFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Orders 8 through 12 are strings with no Specified flag. Each is written whenever it is
        ''' not Nothing and omitted when it is Nothing.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
        Public Property localExecucao() As String
            Get
                Return Me.localExecucaoField
            End Get
            Set(value As String)
                Me.localExecucaoField = value
                Me.RaisePropertyChanged("localExecucao")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set(value As String)
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
        Public Property peritoResp() As String
            Get
                Return Me.peritoRespField
            End Get
            Set(value As String)
                Me.peritoRespField = value
                Me.RaisePropertyChanged("peritoResp")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
        Public Property resultado() As String
            Get
                Return Me.resultadoField
            End Get
            Set(value As String)
                Me.resultadoField = value
                Me.RaisePropertyChanged("resultado")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
        Public Property rg() As String
            Get
                Return Me.rgField
            End Get
            Set(value As String)
                Me.rgField = value
                Me.RaisePropertyChanged("rg")
            End Set
        End Property

        ''' <summary>
        ''' A Long paired with seqExameSpecified, at Order 13. Its default of 0 is only sent when
        ''' the flag is True.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
        Public Property seqExame() As Long
            Get
                Return Me.seqExameField
            End Get
            Set(value As Long)
                Me.seqExameField = value
                Me.RaisePropertyChanged("seqExame")
            End Set
        End Property

        ''' <summary>
        ''' Like the other Specified flags, it is excluded from the XML and has to be set by the
        ''' caller before serializing.
        ''' </summary>
        <Xml.Serialization.XmlIgnoreAttribute()>
        Public Property seqExameSpecified() As Boolean
            Get
                Return Me.seqExameFieldSpecified
            End Get
            Set(value As Boolean)
                Me.seqExameFieldSpecified = value
                Me.RaisePropertyChanged("seqExameSpecified")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
        Public Property tipoExame() As String
            Get
                Return Me.tipoExameField
            End Get
            Set(value As String)
                Me.tipoExameField = value
                Me.RaisePropertyChanged("tipoExame")
            End Set
        End Property

        ''' <summary>
        ''' uf and ufCnh are separate elements at Orders 15 and 16. Inserting a new member means
        ''' renumbering Order values so the sequence stays unique.
        ''' </summary>
        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(value As String)
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property

        <Xml.Serialization.XmlElementAttribute(Form:=Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
        Public Property ufCnh() As String
            Get
                Return Me.ufCnhField
            End Get
            Set(value As String)
                Me.ufCnhField = value
                Me.RaisePropertyChanged("ufCnh")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here receive notifications for all twenty-four properties, the
        ''' Specified flags included, and must tell them apart by the name string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
