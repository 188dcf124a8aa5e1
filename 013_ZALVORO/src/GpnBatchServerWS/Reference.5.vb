' Defines XML-serializable data classes for a batch-server service. There are request wrappers
' that carry one argument element named arg0, response wrappers that carry a return element or
' nothing, and two record types, cumprimentoCondutorED and campoAndamentoED, with many scalar
' fields. XmlSerializer drives all of them: it reads and writes each property as an unqualified
' child element in the sequence fixed by Order, and it checks each XmlIgnore'd Specified flag to
' decide whether the matching value-type element is written or was present. Every setter stores
' the value and then raises PropertyChanged with the property's name, so listeners see each
' assignment, including those the serializer makes while reading. A caller must set both a value
' and its Specified flag for a value-type element to be sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnBatchServerWS

    ''' <summary>
    ''' Record with fourteen serialized elements, Order 0 to 13. Nine are value types paired with a
    ''' Specified flag, and five are references (two nested objects and three strings) that are
    ''' omitted when Nothing. The XmlType namespace names the schema type only; because every child
    ''' uses Form Unqualified, the child elements themselves are written without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Value-type backing fields start at zero (or Date's default) until assigned. That default
        ''' cannot be told apart from a real zero, which is why each one has a companion Specified
        ''' field.
        ''' </summary>
        Private codGddMotCancCumprField As Short

        ''' <summary>
        ''' False on a new instance, so a freshly constructed object writes none of its value-type
        ''' elements until the flags are set.
        ''' </summary>
        Private codGddMotCancCumprFieldSpecified As Boolean

        Private codIndivKgid251Field As Integer

        Private codIndivKgid251FieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference field with no Specified companion: Nothing means the element is left out on
        ''' write, and a missing element leaves it Nothing on read.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' The setter stores the sessionED reference as given, so one instance can be assigned here
        ''' and to campoAndamentoED.dadosSessao at once, and changes through either are seen by
        ''' both.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private dataRecolhimentoField As Date

        Private dataRecolhimentoFieldSpecified As Boolean

        Private dthLiberacaoField As Date

        Private dthLiberacaoFieldSpecified As Boolean

        Private formRenachKgid161Field As String

        Private motivoField As String

        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private origemCumprimentoField As Short

        Private origemCumprimentoFieldSpecified As Boolean

        Private seqRecolheKgid553Field As Integer

        Private seqRecolheKgid553FieldSpecified As Boolean

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        Private tpSituacaoDescricaoField As String

        ''' <summary>
        ''' Order fixes this element's position in the XML sequence. Once any member uses Order,
        ''' XmlSerializer requires it on every serialized member of the class, so a new property
        ''' needs the next number (14 here) or building the serializer fails. Renumbering changes
        ''' the wire order the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancCumpr() As Short
            Get
                Return Me.codGddMotCancCumprField
            End Get
            Set
                ' Assignment and notification always happen together, and there is no equality
                ' check, so assigning the same value again still raises PropertyChanged.
                Me.codGddMotCancCumprField = value
                Me.RaisePropertyChanged("codGddMotCancCumpr")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer links it to codGddMotCancCumpr
        ''' by the Specified suffix: when False the element is skipped on write, and when the
        ''' element is present on read the serializer sets this True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancCumprSpecified() As Boolean
            Get
                Return Me.codGddMotCancCumprFieldSpecified
            End Get
            Set
                ' A separate event fires for the flag, so setting a value and its flag produces
                ' two notifications, one per property name.
                Me.codGddMotCancCumprFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancCumprSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property

        ''' <summary>
        ''' Maps to xs:long. Setting this to 12345 while codProcessoPenalidadeSpecified stays False
        ''' writes no element at all; the value only travels once the flag is also True.
        ''' </summary>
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
        ''' No Specified companion because Nothing already expresses absence for a reference type;
        ''' assigning Nothing here drops the element from the output.
        ''' </summary>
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

        ''' <summary>
        ''' sessionED reference placed fifth in sequence; a reader expecting it elsewhere would
        ''' reject or skip it, so its Order must match the schema.
        ''' </summary>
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

        ''' <summary>
        ''' Date maps to xs:dateTime. If dataRecolhimentoSpecified is False the stored Date is
        ''' ignored on write, and after reading a message without the element it holds Date's
        ''' default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Same value-plus-flag rule as dataRecolhimento; the two dates are independent, and
        ''' setting one does not mark the other as specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings have no Specified flag: Nothing omits the element, while an empty string writes
        ''' an empty element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property formRenachKgid161() As String
            Get
                Return Me.formRenachKgid161Field
            End Get
            Set
                Me.formRenachKgid161Field = value
                Me.RaisePropertyChanged("formRenachKgid161")
            End Set
        End Property

        ''' <summary>
        ''' Same string rule as formRenachKgid161: Nothing and an empty string serialize
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 9, sent only when nroIntCumprCondutorSpecified is True.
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
        ''' Short maps to xs:short; values outside -32768 to 32767 cannot be assigned without a
        ''' conversion overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property origemCumprimento() As Short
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
        ''' Integer element whose presence is governed by seqRecolheKgid553Specified, the same as
        ''' the other value-type members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqRecolheKgid553() As Integer
            Get
                Return Me.seqRecolheKgid553Field
            End Get
            Set
                Me.seqRecolheKgid553Field = value
                Me.RaisePropertyChanged("seqRecolheKgid553")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheKgid553Specified() As Boolean
            Get
                Return Me.seqRecolheKgid553FieldSpecified
            End Get
            Set
                Me.seqRecolheKgid553FieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheKgid553Specified")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao and tpSituacaoDescricao are stored separately; setting the code never updates
        ''' the text, so a caller that changes one must set the other itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element, Order 13, written after all others; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpSituacaoDescricao() As String
            Get
                Return Me.tpSituacaoDescricaoField
            End Get
            Set
                Me.tpSituacaoDescricaoField = value
                Me.RaisePropertyChanged("tpSituacaoDescricao")
            End Set
        End Property

        ''' <summary>
        ''' Required by INotifyPropertyChanged; every setter in the class routes through
        ''' RaisePropertyChanged to fire it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can raise the event for their own members. VB's RaiseEvent
        ''' does nothing when no handler is attached, so no null check is needed. Handlers run
        ''' synchronously inside the setter, so an exception thrown by a handler escapes the
        ''' assignment, including one made during deserialization.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper whose single child arg0 carries a cumprimentoCondutorED; the attribute list
    ''' is in a different order from the other classes, which has no effect.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Class gerenciaCumprimento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the reference as given; the wrapper does not copy the record, so later edits to
        ''' that record are reflected when the wrapper is serialized.
        ''' </summary>
        Private arg0Field As cumprimentoCondutorED

        ''' <summary>
        ''' When arg0 is Nothing the element is omitted and the wrapper serializes as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoCondutorED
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
    ''' Response wrapper holding one mensagemOperadorED in an element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class cancelaMensagemOperadorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As mensagemOperadorED

        ''' <summary>
        ''' Brackets are needed because Return is a VB keyword. Without an ElementName on
        ''' XmlElement, the XML element name comes from the property name, giving "return", and the
        ''' notification string uses that same unbracketed name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As mensagemOperadorED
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
    ''' Request wrapper for the same mensagemOperadorED type its response returns, so an object read
    ''' from a response can be assigned straight to arg0 here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class cancelaMensagemOperador
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As mensagemOperadorED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As mensagemOperadorED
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
    ''' Has no serialized members, so it writes as an empty element and reading one yields an object
    ''' with no data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class geraRequerimentosProcessoDefesaGpdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper carrying a processoPenalidadeED as arg0; Nothing omits the child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class geraRequerimentosProcessoDefesaGpd
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stores the reference without copying, like every reference field in this namespace.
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
    ''' Another member-less response: it serializes as an empty element and carries nothing back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class geraDocumentoArmazenadoOnLineResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Record with five serialized elements, Order 0 to 4. Two are value types with Specified
    ''' flags, and three are references (a session object and two strings) governed by Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nomeField As String

        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' SByte maps to xs:byte, range -128 to 127. Under VB's default checked conversions,
        ''' assigning an Integer such as 200 throws OverflowException before the setter runs.
        ''' </summary>
        Private tpFormatoField As SByte

        Private tpFormatoFieldSpecified As Boolean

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        ''' <summary>
        ''' Integer element sent only when nroIntCampoAndamentoSpecified is True; with the flag
        ''' False even a non-zero value is left out.
        ''' </summary>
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

        ''' <summary>
        ''' Serialized as xs:byte at Order 4, after nome. Like every value-type member, it needs
        ''' tpFormatoSpecified set True to appear in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one tpFormato raises.
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification path as the other classes: the event carries the property name string
        ''' passed by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
