' Defines three data classes that hold the fields of a person record, a document type and a
' penalty-cancellation reason, and map each one to XML elements through XmlSerializer attributes.
' Every public property reads or writes one private backing field, and every setter then calls the
' class's own RaisePropertyChanged so that bound listeners learn of the change. Value-type members
' come with a paired Boolean "Specified" property that the serializer checks to decide whether the
' element is written at all. The XmlElement Order values fix the sequence in which child elements
' are written and expected, so members can be read and set in any order, but the XML layout stays
' fixed.
Imports System.ServiceModel.Description
Imports System.ServiceModel

Namespace GpnDocumentoArmazenadoWS
    ''' <summary>
    ''' Person record carried as XML; the type is placed in the namespace given in XmlTypeAttribute
    ''' while each child element is written Unqualified, so child elements carry no namespace of
    ''' their own. DebuggerStepThrough makes the debugger step over these accessors, and the class
    ''' implements INotifyPropertyChanged so a UI or other observer can bind to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/")> _
    Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed member with no Specified flag: XmlSerializer omits the element when this
        ''' is Nothing and leaves it Nothing when the element is absent on read.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Value types can't be Nothing, so this Integer alone can't tell "absent" from 0; the flag
        ''' on the next field carries that distinction.
        ''' </summary>
        Private k251CodIndivField As Integer

        ''' <summary>
        ''' Paired with k251CodIndivField; while False the serializer writes no k251CodIndiv
        ''' element, whatever number the field holds.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Long, so it holds any 64-bit signed number; presence is tracked by k251CpfFieldSpecified
        ''' rather than by a sentinel value.
        ''' </summary>
        Private k251CpfField As Long

        Private k251CpfFieldSpecified As Boolean

        ''' <summary>
        ''' String members have no Specified partner; Nothing means the element is left out, while
        ''' an empty string is still written as an element.
        ''' </summary>
        Private k251IdentidadeField As String

        ''' <summary>
        ''' SByte holds -128 through 127; a value outside that range can't be assigned without an
        ''' overflow at conversion time.
        ''' </summary>
        Private k251MortoField As SByte

        Private k251MortoFieldSpecified As Boolean

        Private k251NomeField As String

        Private k251RegistroField As Long

        Private k251RegistroFieldSpecified As Boolean

        ''' <summary>
        ''' Integer with its own Specified flag, so 0 here is only meaningful when
        ''' k251SamdNascFieldSpecified is True.
        ''' </summary>
        Private k251SamdNascField As Integer

        Private k251SamdNascFieldSpecified As Boolean

        Private k251SamdValidField As Integer

        Private k251SamdValidFieldSpecified As Boolean

        Private k251SituacaoField As Integer

        Private k251SituacaoFieldSpecified As Boolean

        Private k251Uf1ahabField As String

        Private k251UfDominioField As String

        Private k251UfIdentField As String

        Private k251UfPguField As String

        ''' <summary>
        ''' Once Order is used on one serialized member, XmlSerializer requires it on every element
        ''' member of the class, so any new property needs its own Order or building the serializer
        ''' throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                ' The event fires after the field is stored, so a handler reading dadosSessao sees
                ' the new value; there is no equality check, so assigning the same value again
                ' still raises the event.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set(ByVal value As Integer)
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; by XmlSerializer convention a Boolean named
        ''' after a member plus "Specified" gates that member on write and is set to True on read
        ''' when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Example: setting k251CodIndiv = 42 alone leaves this False, so no element is
                ' written; the caller must also set k251CodIndivSpecified = True for 42 to appear
                ' in the XML.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 places this element right after k251CodIndiv; reading XML whose elements come in
        ''' another sequence can skip members instead of filling them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set(ByVal value As Long)
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251CpfSpecified() As Boolean
            Get
                ' After deserialization, False here means the input had no k251Cpf element and
                ' k251Cpf stays at 0, its default.
                Return Me.k251CpfFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set(ByVal value As String)
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a signed byte; the paired k251MortoSpecified must be True for the value to
        ''' be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set(ByVal value As SByte)
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251MortoSpecified() As Boolean
            Get
                ' Like the other Specified getters, this only reports the stored flag; nothing
                ' ties it to the value, so setting k251Morto does not set it.
                Return Me.k251MortoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set(ByVal value As String)
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property

        ''' <summary>
        ''' Long value with Order 6; its presence in the XML is governed by k251RegistroSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set(ByVal value As Long)
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer written as element number 7 in the sequence; only emitted while
        ''' k251SamdNascSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set(ByVal value As Integer)
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 8, gated by k251SamdValidSpecified in the same way as the other
        ''' value-type members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set(ByVal value As Integer)
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 9; callers reading it after deserialization should check
        ''' k251SituacaoSpecified to know whether 0 came from the input or from the default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set(ByVal value As Integer)
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The four trailing String members (Order 10 to 13) have no Specified flags; each is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set(ByVal value As String)
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set(ByVal value As String)
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set(ByVal value As String)
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property

        ''' <summary>
        ''' Order 13 is the last element of this type; a new member appended after it needs Order 14
        ''' or higher to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set(ByVal value As String)
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property

        ''' <summary>
        ''' Only fired through RaisePropertyChanged; every setter in this class, including those of
        ''' the Specified flags, goes through that method.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise the event for their own members; propertyName is
        ''' passed through unchecked, so it must match the property's name for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed by another thread
            ' between the check and the call cannot leave a Nothing reference to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event delegate is Nothing and the call is skipped, so
            ' setters work the same with or without listeners.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Document-type record mapped to XML the same way as the person record: ordered Unqualified
    ''' elements, Specified flags for value types, and change notification on every setter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/")> _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Short holds -32768 through 32767; its element is only written while
        ''' codGddTipoNotifFieldSpecified is True.
        ''' </summary>
        Private codGddTipoNotifField As Short

        Private codGddTipoNotifFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed member; whatever its contents, it is serialized as a nested element at
        ''' Order 2 and omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' Date is a value type, so without its Specified flag the default date would be
        ''' indistinguishable from a real one.
        ''' </summary>
        Private dtInicioGeracaoField As Date

        Private dtInicioGeracaoFieldSpecified As Boolean

        Private folhaField As Integer

        Private folhaFieldSpecified As Boolean

        Private indArField As String

        Private indArmazenarField As String

        Private indAtivoField As String

        Private indEbctField As String

        Private indEditalField As String

        Private indImpressoField As String

        Private indOficioField As String

        Private nroIntDocArmazenadoField As Integer

        Private nroIntDocArmazenadoFieldSpecified As Boolean

        Private nroIntTipoDocumentoField As Integer

        Private nroIntTipoDocumentoFieldSpecified As Boolean

        Private ordemVisualizacaoField As Integer

        Private ordemVisualizacaoFieldSpecified As Boolean

        Private siglaField As String

        ''' <summary>
        ''' Order 0 makes codEvento the first element of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(ByVal value As Integer)
                Me.codEventoField = value
                ' Raised on every assignment, changed or not, matching the other setters.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short value at Order 1, gated by codGddTipoNotifSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Holding a reference, the property exposes the same object the caller assigned; changes
        ''' made inside that object raise no PropertyChanged here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' Example: assigning a date without setting dtInicioGeracaoSpecified = True leaves the
        ''' element out; on read, a missing element leaves this at the Date default and the flag
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set(ByVal value As Date)
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 6; only written while folhaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set(ByVal value As Integer)
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The ind… members are plain strings with no validation; any text, empty string or Nothing
        ''' is stored as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set(ByVal value As String)
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indArmazenar() As String
            Get
                Return Me.indArmazenarField
            End Get
            Set(ByVal value As String)
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indEbct() As String
            Get
                Return Me.indEbctField
            End Get
            Set(ByVal value As String)
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indEdital() As String
            Get
                Return Me.indEditalField
            End Get
            Set(ByVal value As String)
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set(ByVal value As String)
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indOficio() As String
            Get
                Return Me.indOficioField
            End Get
            Set(ByVal value As String)
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 14; like the other value types its presence depends on
        ''' nroIntDocArmazenadoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 15, gated by nroIntTipoDocumentoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer at Order 16; stores whatever number is assigned, with no range or uniqueness
        ''' check here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set(ByVal value As Integer)
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 17 is the last element of this type; a new member needs a distinct Order value
        ''' after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set(ByVal value As String)
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property

        ''' <summary>
        ''' Same notification contract as in the person record: only RaisePropertyChanged fires it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class carries its own copy of this method, so a change to how events are raised has
        ''' to be made in each class separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate before testing it avoids invoking a handler list that another
            ' thread cleared after the check.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Cancellation-reason record with the same pattern: six ordered Unqualified elements, one
    ''' Specified flag for its single value-type member, and a PropertyChanged event raised by each
    ''' setter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://documentoarmazenado.gpn.det.teltalix.com/")> _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-typed, so it needs no Specified flag; Nothing leaves the element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private indAtivoField As String

        ''' <summary>
        ''' The only value-type member of this class, so it is the only one with a Specified
        ''' partner.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer

        ''' <summary>
        ''' Must be True for nroIntMotCancelPenl to be written; set to True by the serializer when
        ''' the element is read.
        ''' </summary>
        Private nroIntMotCancelPenlFieldSpecified As Boolean

        Private obsField As String

        ''' <summary>
        ''' Order 0; here controlePropriedades comes first, unlike in tipoDocumentoED where it sits
        ''' at Order 2, so each class has its own element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <summary>
        ''' String stored as given; no check limits it to particular values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Example: nroIntMotCancelPenl = 5 with nroIntMotCancelPenlSpecified = False produces XML
        ''' without this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether the Order 4
        ''' element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5 is the last element of this class; a new member must take a higher Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set(ByVal value As String)
                Me.obsField = value
                Me.RaisePropertyChanged("obs")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in this class, including nroIntMotCancelPenlSpecified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Callers outside the class can't raise the event directly; they trigger it only by
        ''' assigning a property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skipped when nobody has subscribed, so assigning properties during deserialization
            ' costs no handler calls.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
