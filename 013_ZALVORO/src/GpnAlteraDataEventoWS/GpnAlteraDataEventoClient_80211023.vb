' Defines three records that XmlSerializer turns into XML and reads back: a base record with audit
' fields, a request number, an operation code, an untyped lista array and a session object; an
' impediment record derived from it; and a separate suspensive-effect record. Each property setter
' first stores the value in its private backing field and then raises PropertyChanged with the
' property's name, so bound views see every assignment. Order attributes fix the element sequence,
' and Unqualified form writes child elements without a namespace prefix. Most value-type elements
' are paired with an XmlIgnore'd Specified flag that decides whether the element is written and
' records whether it was read, so a caller must set both the value and its flag for the element to
' be sent.
Imports ZALVORO.PrgEnumerados
Imports ZALVORO.modPassagem
Imports System.Xml.Serialization

#Region "REFERENCIAS IMPORTAÇÂO DE WSDL"

Namespace GpnAlteraDataEventoWS

    ''' <summary>
    ''' Base record for the service's data classes. It carries the audit fields (dates, IP strings,
    ''' operator and user numbers), request data, and a session object. XmlInclude lets
    ''' XmlSerializer accept impedimentosED wherever teltalixED is the declared type. The element
    ''' then carries xsi:type="impedimentosED". Without it, serializing a derived instance through a
    ''' base-typed member or the lista array throws InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alteradataevento.gpn.det.teltalix.com/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(impedimentosED))> _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for ctrDthAlt. It starts at Date.MinValue, and that default is not written
        ''' while ctrDthAltFieldSpecified stays False.
        ''' </summary>
        Private ctrDthAltField As Date

        ''' <summary>
        ''' Presence flag for ctrDthAlt, read by XmlSerializer through the public ctrDthAltSpecified
        ''' property. False leaves the element out on write. On read it becomes True only when a
        ''' ctrDthAlt element was present.
        ''' </summary>
        Private ctrDthAltFieldSpecified As Boolean

        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' The three IP fields are strings with no Specified partner. XmlSerializer leaves an
        ''' element out when its string is Nothing and writes it when the string holds a value.
        ''' </summary>
        Private ctrNroIpAltField As String

        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        ''' <summary>
        ''' Integer maps to xs:int. Like the other audit numbers, it is sent only when its companion
        ''' flag is True.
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
        ''' This Boolean has no Specified flag, so it is always written. A False value goes out as
        ''' &lt;indMaxLinhas&gt;false&lt;/indMaxLinhas&gt; and is not dropped.
        ''' </summary>
        Private indMaxLinhasField As Boolean

        ''' <summary>
        ''' The array may hold items of any runtime type. Each item is written as its own lista
        ''' element with an xsi:type naming that type, so the serializer must know the item's type:
        ''' simple types, teltalixED, or the impedimentosED it includes.
        ''' </summary>
        Private listaField() As Object

        ''' <summary>
        ''' Long maps to xs:long. A reader that finds no nroRequisicao element leaves this at 0 with
        ''' its flag False, which tells an absent number apart from a real 0.
        ''' </summary>
        Private nroRequisicaoField As Long

        Private nroRequisicaoFieldSpecified As Boolean

        ''' <summary>
        ''' UShort maps to xs:unsignedShort, so it holds 0 to 65535. With no Specified flag it is
        ''' always sent, so 0 appears as &lt;operacao&gt;0&lt;/operacao&gt;.
        ''' </summary>
        Private operacaoField As UShort

        ''' <summary>
        ''' A reference field needs no Specified flag. Nothing leaves the sessionED element out, and
        ''' a set instance is written with its own members nested inside.
        ''' </summary>
        Private sessionEDField As sessionED

        ''' <summary>
        ''' Order numbers 0 through 14 fix the element sequence of this class. XmlSerializer throws
        ''' InvalidOperationException when some serialized members of a class have an Order and
        ''' others lack one, so a new member here needs the next number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set(ByVal value As Date)
                ' The field is updated before the event is raised, so a handler that reads
                ' ctrDthAlt sees the new date. This setter does not touch ctrDthAltSpecified, so a
                ' caller that assigns a date must also set that flag or the date is not sent.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire. XmlSerializer still pairs it with ctrDthAlt
        ''' through the memberSpecified naming pattern, so renaming either property breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthAltFieldSpecified = value
                ' The flag raises its own notification, so assigning a value and then its flag
                ' fires two PropertyChanged events, one for each name.
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Worked case: with ctrDthAtu and its flag set but ctrDthAltSpecified False, the output
        ''' starts at ctrDthAtu, and no empty ctrDthAlt element is written before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set(ByVal value As Date)
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date values are written as xs:dateTime, and when read the text is parsed back into a
        ''' Date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set(ByVal value As Date)
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With no presence flag, ctrNroIpAlt is sent whenever it is not Nothing. To omit it,
        ''' assign Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        ''' <summary>
        ''' Worked case: ctrOpeAlt = 5 with ctrOpeAltSpecified False writes nothing. Once the flag
        ''' is True, &lt;ctrOpeAlt&gt;5&lt;/ctrOpeAlt&gt; appears after ctrNroIpInc and before
        ''' ctrOpeInc, because of Order 6.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property ctrOpeAlt() As Integer
            Get
                Return Me.ctrOpeAltField
            End Get
            Set(ByVal value As Integer)
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property

        ''' <summary>
        ''' ctrOpeInc and ctrOpeAlt have separate flags, so either can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set(ByVal value As Integer)
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The user fields follow the same value-plus-flag rule as the operator fields above them,
        ''' at Orders 8 and 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set(ByVal value As Integer)
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set(ByVal value As Integer)
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set(ByVal value As Boolean)
                ' No equality check comes before the event, so assigning the same value twice
                ' raises PropertyChanged twice.
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property

        ''' <summary>
        ''' Because the attribute names the element lista and adds no wrapper, items appear as
        ''' repeated lista siblings directly inside the record. IsNullable True writes a Nothing
        ''' item as a lista element marked xsi:nil instead of skipping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)> _
        Public Property lista() As Object()
            Get
                ' The getter returns the array reference itself. Replacing an item inside that
                ' array raises no event; only assigning a new array through the setter does.
                Return Me.listaField
            End Get
            Set(ByVal value As Object())
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property

        ''' <summary>
        ''' A Long covers request numbers beyond the Integer range used by the audit fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set(ByVal value As Long)
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set(ByVal value As UShort)
                ' operacao is not optional, so assigning 0 sends an explicit 0.
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property

        ''' <summary>
        ''' Order 14 makes the session the last element of the base record, so in an impedimentosED
        ''' it sits directly before chave.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set(ByVal value As sessionED)
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property

        ''' <summary>
        ''' Every setter in this class and in impedimentosED reports through this single event and
        ''' passes the exact property name, including names that end in Specified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This method is Protected so the derived impediment record can reuse it. RaiseEvent does
        ''' nothing when no handler is attached, so no Nothing check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call, and the sender is Me, so
            ' handlers on a derived instance receive that derived instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Impediment record. It inherits all audit and session members from teltalixED. The serializer
    ''' writes the inherited elements first, then these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alteradataevento.gpn.det.teltalix.com/")> _
    Public Class impedimentosED
        Inherits teltalixED

        ''' <summary>
        ''' Long maps to xs:long. A document without chave leaves this at 0 and chaveFieldSpecified
        ''' False, which tells a missing key apart from a real 0.
        ''' </summary>
        Private chaveField As Long

        Private chaveFieldSpecified As Boolean

        Private codIndivField As Long

        Private codIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Short holds -32768 to 32767. A wire value outside that range makes deserialization fail
        ''' instead of being truncated.
        ''' </summary>
        Private impCodOrgField As Short

        Private impCodOrgFieldSpecified As Boolean

        ''' <summary>
        ''' The two string fields in this class, impDocGer and impMotivo, have no presence flag and
        ''' are omitted only when Nothing.
        ''' </summary>
        Private impDocGerField As String

        ''' <summary>
        ''' impFimPen and impIniPen have independent flags, so either can be sent alone.
        ''' </summary>
        Private impFimPenField As Integer

        Private impFimPenFieldSpecified As Boolean

        Private impIniPenField As Integer

        Private impIniPenFieldSpecified As Boolean

        Private impMotivoField As String

        ''' <summary>
        ''' impSamd and libSamd are Integers, each with its own flag. Setting one does not affect
        ''' the other.
        ''' </summary>
        Private impSamdField As Integer

        Private impSamdFieldSpecified As Boolean

        Private libMotivoField As Integer

        Private libMotivoFieldSpecified As Boolean

        ''' <summary>
        ''' Short, unlike the Integer libMotivo before it, so its value range is narrower even
        ''' though the two names are related.
        ''' </summary>
        Private libMotivoCompField As Short

        Private libMotivoCompFieldSpecified As Boolean

        Private libSamdField As Integer

        Private libSamdFieldSpecified As Boolean

        Private seqImpedField As Integer

        Private seqImpedFieldSpecified As Boolean

        ''' <summary>
        ''' Short maps to xs:short. The value is sent only when tipoImpedFieldSpecified is True.
        ''' </summary>
        Private tipoImpedField As Short

        Private tipoImpedFieldSpecified As Boolean

        ''' <summary>
        ''' Order starts again at 0 in this class. XmlSerializer orders elements within each class
        ''' level, so chave still follows the inherited sessionED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property chave() As Long
            Get
                Return Me.chaveField
            End Get
            Set(ByVal value As Long)
                ' Me.RaisePropertyChanged resolves to the inherited Protected method, so handlers
                ' attached through a teltalixED-typed reference also hear about chave changes.
                Me.chaveField = value
                Me.RaisePropertyChanged("chave")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property chaveSpecified() As Boolean
            Get
                Return Me.chaveFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.chaveFieldSpecified = value
                Me.RaisePropertyChanged("chaveSpecified")
            End Set
        End Property

        ''' <summary>
        ''' codIndiv is a Long like chave, and each has its own flag, so either key can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Long)
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The setter stores any Short the caller gives. The Short type is the only range limit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property impCodOrg() As Short
            Get
                Return Me.impCodOrgField
            End Get
            Set(ByVal value As Short)
                Me.impCodOrgField = value
                Me.RaisePropertyChanged("impCodOrg")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property impCodOrgSpecified() As Boolean
            Get
                Return Me.impCodOrgFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.impCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("impCodOrgSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Unlike the numeric members around it, impDocGer is sent whenever it is not Nothing, with
        ''' no flag to clear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property impDocGer() As String
            Get
                Return Me.impDocGerField
            End Get
            Set(ByVal value As String)
                Me.impDocGerField = value
                Me.RaisePropertyChanged("impDocGer")
            End Set
        End Property

        ''' <summary>
        ''' Order puts impFimPen (4) before impIniPen (5) on the wire, whatever order the caller
        ''' assigns them in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property impFimPen() As Integer
            Get
                Return Me.impFimPenField
            End Get
            Set(ByVal value As Integer)
                Me.impFimPenField = value
                Me.RaisePropertyChanged("impFimPen")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property impFimPenSpecified() As Boolean
            Get
                Return Me.impFimPenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.impFimPenFieldSpecified = value
                Me.RaisePropertyChanged("impFimPenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property impIniPen() As Integer
            Get
                Return Me.impIniPenField
            End Get
            Set(ByVal value As Integer)
                Me.impIniPenField = value
                Me.RaisePropertyChanged("impIniPen")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property impIniPenSpecified() As Boolean
            Get
                Return Me.impIniPenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.impIniPenFieldSpecified = value
                Me.RaisePropertyChanged("impIniPenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' impMotivo sits at Order 6, between the impIniPen and impSamd numbers, and is written
        ''' only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property impMotivo() As String
            Get
                Return Me.impMotivoField
            End Get
            Set(ByVal value As String)
                Me.impMotivoField = value
                Me.RaisePropertyChanged("impMotivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property impSamd() As Integer
            Get
                Return Me.impSamdField
            End Get
            Set(ByVal value As Integer)
                Me.impSamdField = value
                Me.RaisePropertyChanged("impSamd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property impSamdSpecified() As Boolean
            Get
                Return Me.impSamdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.impSamdFieldSpecified = value
                Me.RaisePropertyChanged("impSamdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' libMotivo (Order 8) and libMotivoComp (Order 9) go out next to each other when both
        ''' flags are True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property libMotivo() As Integer
            Get
                Return Me.libMotivoField
            End Get
            Set(ByVal value As Integer)
                Me.libMotivoField = value
                Me.RaisePropertyChanged("libMotivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property libMotivoSpecified() As Boolean
            Get
                Return Me.libMotivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.libMotivoFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property libMotivoComp() As Short
            Get
                Return Me.libMotivoCompField
            End Get
            Set(ByVal value As Short)
                Me.libMotivoCompField = value
                Me.RaisePropertyChanged("libMotivoComp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property libMotivoCompSpecified() As Boolean
            Get
                Return Me.libMotivoCompFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.libMotivoCompFieldSpecified = value
                Me.RaisePropertyChanged("libMotivoCompSpecified")
            End Set
        End Property

        ''' <summary>
        ''' libSamd is Order 10, after both libMotivo elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property libSamd() As Integer
            Get
                Return Me.libSamdField
            End Get
            Set(ByVal value As Integer)
                Me.libSamdField = value
                Me.RaisePropertyChanged("libSamd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property libSamdSpecified() As Boolean
            Get
                Return Me.libSamdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.libSamdFieldSpecified = value
                Me.RaisePropertyChanged("libSamdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' seqImped is an Integer at Order 11, sent only when seqImpedSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property seqImped() As Integer
            Get
                Return Me.seqImpedField
            End Get
            Set(ByVal value As Integer)
                Me.seqImpedField = value
                Me.RaisePropertyChanged("seqImped")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqImpedSpecified() As Boolean
            Get
                Return Me.seqImpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqImpedFieldSpecified = value
                Me.RaisePropertyChanged("seqImpedSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tipoImped is the last element of an impediment record, after all inherited base elements
        ''' and every member above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tipoImped() As Short
            Get
                Return Me.tipoImpedField
            End Get
            Set(ByVal value As Short)
                Me.tipoImpedField = value
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoImpedSpecified() As Boolean
            Get
                Return Me.tipoImpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoImpedFieldSpecified = value
                ' As in the base record, changing the flag raises its own notification, separate
                ' from the one for tipoImped.
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Suspensive-effect record. It does not inherit teltalixED, so it has no audit fields and no
    ''' link to the XmlInclude above. It declares its own PropertyChanged event and raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://alteradataevento.gpn.det.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class efeitoSuspensivoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Short maps to xs:short. The two motive codes, for suspension and for release, each have
        ''' their own flag.
        ''' </summary>
        Private codGddMotEfeitoSuspField As Short

        Private codGddMotEfeitoSuspFieldSpecified As Boolean

        Private codGddMotLiberSuspField As Short

        Private codGddMotLiberSuspFieldSpecified As Boolean

        ''' <summary>
        ''' Long maps to xs:long. The value is sent only when codProcessoPenalidadeFieldSpecified is
        ''' True.
        ''' </summary>
        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' Reference field with no flag. Nothing leaves the controlePropriedades element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Three separate references of the same type, written as documentoExternoED,
        ''' documentoExternoEDInc and documentoExternoEDLib. Any of them can be Nothing and is then
        ''' omitted.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED

        Private documentoExternoEDIncField As documentoExternoED

        Private documentoExternoEDLibField As documentoExternoED

        ''' <summary>
        ''' The two dates use the value-plus-flag pattern, so Date.MinValue in an unflagged field is
        ''' never sent.
        ''' </summary>
        Private dthLiberacaoField As Date

        Private dthLiberacaoFieldSpecified As Boolean

        Private dthSuspensaoField As Date

        Private dthSuspensaoFieldSpecified As Boolean

        ''' <summary>
        ''' The Inc and Lib document numbers are Integers, each with its own flag.
        ''' </summary>
        Private nroIntDocExtIncField As Integer

        Private nroIntDocExtIncFieldSpecified As Boolean

        Private nroIntDocExtLibField As Integer

        Private nroIntDocExtLibFieldSpecified As Boolean

        Private nroIntEfeitoSuspensivoField As Integer

        Private nroIntEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' The two observation strings have no flag and are written whenever they are not Nothing.
        ''' </summary>
        Private observacaoEfeitoField As String

        Private observacaoLiberacaoField As String

        ''' <summary>
        ''' SByte maps to xs:byte, so it holds -128 to 127. A larger value on the wire makes
        ''' deserialization fail.
        ''' </summary>
        Private tpEfeitoSuspensivoField As SByte

        Private tpEfeitoSuspensivoFieldSpecified As Boolean

        ''' <summary>
        ''' Also SByte, with the same -128 to 127 range and a separate flag from tpEfeitoSuspensivo.
        ''' </summary>
        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order runs from 0 to 16 in this class. A new serialized member needs its own Order
        ''' value, or XmlSerializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codGddMotEfeitoSusp() As Short
            Get
                Return Me.codGddMotEfeitoSuspField
            End Get
            Set(ByVal value As Short)
                ' The value is stored first and the event raised after. The matching Specified
                ' flag is left unchanged.
                Me.codGddMotEfeitoSuspField = value
                Me.RaisePropertyChanged("codGddMotEfeitoSusp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddMotEfeitoSuspSpecified() As Boolean
            Get
                Return Me.codGddMotEfeitoSuspFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddMotEfeitoSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotEfeitoSuspSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codGddMotLiberSusp() As Short
            Get
                Return Me.codGddMotLiberSuspField
            End Get
            Set(ByVal value As Short)
                Me.codGddMotLiberSuspField = value
                Me.RaisePropertyChanged("codGddMotLiberSusp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddMotLiberSuspSpecified() As Boolean
            Get
                Return Me.codGddMotLiberSuspFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddMotLiberSuspFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberSuspSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set(ByVal value As Long)
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' controlePropriedades is a reference field, so it is written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Here the session is exposed as dadosSessao rather than sessionED. Code that moves data
        ''' between this class and teltalixED must map the name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' This property shares its name with its type, so the element is also written as
        ''' documentoExternoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property

        ''' <summary>
        ''' documentoExternoEDInc and documentoExternoEDLib (Orders 6 and 7) always follow
        ''' documentoExternoED (Order 5) when present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property documentoExternoEDInc() As documentoExternoED
            Get
                Return Me.documentoExternoEDIncField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDIncField = value
                Me.RaisePropertyChanged("documentoExternoEDInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property documentoExternoEDLib() As documentoExternoED
            Get
                Return Me.documentoExternoEDLibField
            End Get
            Set(ByVal value As documentoExternoED)
                Me.documentoExternoEDLibField = value
                Me.RaisePropertyChanged("documentoExternoEDLib")
            End Set
        End Property

        ''' <summary>
        ''' Worked case: with dthSuspensaoSpecified True and dthLiberacaoSpecified False, only
        ''' dthSuspensao is written, even though dthLiberacao (Order 8) comes before it in the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set(ByVal value As Date)
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property dthSuspensao() As Date
            Get
                Return Me.dthSuspensaoField
            End Get
            Set(ByVal value As Date)
                Me.dthSuspensaoField = value
                Me.RaisePropertyChanged("dthSuspensao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthSuspensaoSpecified() As Boolean
            Get
                Return Me.dthSuspensaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSuspensaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntDocExtInc and nroIntDocExtLib are Integers at Orders 10 and 11, each sent only
        ''' under its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroIntDocExtInc() As Integer
            Get
                Return Me.nroIntDocExtIncField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocExtIncField = value
                Me.RaisePropertyChanged("nroIntDocExtInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExtIncSpecified() As Boolean
            Get
                Return Me.nroIntDocExtIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExtIncFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property nroIntDocExtLib() As Integer
            Get
                Return Me.nroIntDocExtLibField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntDocExtLibField = value
                Me.RaisePropertyChanged("nroIntDocExtLib")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExtLibSpecified() As Boolean
            Get
                Return Me.nroIntDocExtLibFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntDocExtLibFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExtLibSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This number is written only when nroIntEfeitoSuspensivoSpecified is True. Otherwise a
        ''' reader gets 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroIntEfeitoSuspensivo() As Integer
            Get
                Return Me.nroIntEfeitoSuspensivoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.nroIntEfeitoSuspensivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The two observations come after all the numeric identifiers, at Orders 13 and 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property observacaoEfeito() As String
            Get
                Return Me.observacaoEfeitoField
            End Get
            Set(ByVal value As String)
                Me.observacaoEfeitoField = value
                Me.RaisePropertyChanged("observacaoEfeito")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property observacaoLiberacao() As String
            Get
                Return Me.observacaoLiberacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoLiberacaoField = value
                Me.RaisePropertyChanged("observacaoLiberacao")
            End Set
        End Property

        ''' <summary>
        ''' Sent only when tpEfeitoSuspensivoSpecified is True. Unlike operacao in teltalixED, a 0
        ''' here is not forced onto the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property tpEfeitoSuspensivo() As SByte
            Get
                Return Me.tpEfeitoSuspensivoField
            End Get
            Set(ByVal value As SByte)
                Me.tpEfeitoSuspensivoField = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpEfeitoSuspensivoSpecified() As Boolean
            Get
                Return Me.tpEfeitoSuspensivoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpEfeitoSuspensivoFieldSpecified = value
                Me.RaisePropertyChanged("tpEfeitoSuspensivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' tpSituacao is the last element of the record, at Order 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This event is separate from the one in teltalixED. A handler written for one class must
        ''' be attached to each instance of this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raiser has the same shape as the base record's but is bound to this class's own
        ''' event, and the sender is the efeitoSuspensivoED instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Because no equality check comes first, each assignment to a property raises one
            ' event, even when the value is unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace

#End Region
