' Defines the XML data contracts exchanged with a web service: a base record of control data
' (dates, IP strings, operator and user codes, request number, an operation code, a session
' reference and an untyped item list) and a derived impediment record that adds its own fields.
' Both classes are shaped for XmlSerializer: each value-type element except indMaxLinhas and
' operacao is paired with an XmlIgnore'd "Specified" flag that decides whether it is written, and
' explicit Order values fix the element sequence. Every property setter stores the value and then
' calls the shared RaisePropertyChanged, so bound listeners see each change. Setting a value and
' setting its flag are separate steps the caller must both take.
Imports System.Xml.Serialization
Imports System.ComponentModel


Namespace GpnDetalhesProcessoPenalidadeWS

    ''' <summary>
    ''' XmlInclude lets the serializer accept an impedimentosED wherever teltalixED or an Object
    ''' item is expected, writing an xsi:type attribute so the receiver can rebuild the derived
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"), _
     XmlInclude(GetType(impedimentosED))> _
    Public Class teltalixED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each value-type field except indMaxLinhas and operacao comes with a Boolean partner;
        ''' XmlSerializer writes the element only while the partner is True and sets it True when
        ''' the element is read.
        ''' </summary>
        Private ctrDthAltField As Date
        Private ctrDthAltFieldSpecified As Boolean
        Private ctrDthAtuField As Date
        Private ctrDthAtuFieldSpecified As Boolean
        Private ctrDthIncField As Date
        Private ctrDthIncFieldSpecified As Boolean
        ''' <summary>
        ''' The three strings have no flag: a Nothing value leaves the element out of the XML, while
        ''' an empty string is written as an empty element.
        ''' </summary>
        Private ctrNroIpAltField As String
        Private ctrNroIpAtuField As String
        Private ctrNroIpIncField As String
        Private ctrOpeAltField As Int32
        Private ctrOpeAltFieldSpecified As Boolean
        Private ctrOpeIncField As Int32
        Private ctrOpeIncFieldSpecified As Boolean
        Private ctrUsuAtuField As Int32
        Private ctrUsuAtuFieldSpecified As Boolean
        Private ctrUsuIncField As Int32
        Private ctrUsuIncFieldSpecified As Boolean
        ''' <summary>
        ''' Unlike most value fields, this one has no flag, so it is written on every serialization,
        ''' as false when never set.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        ''' <summary>
        ''' Holds items of any type; each item's runtime type must be one the serializer knows, such
        ''' as a primitive or a type named by XmlInclude, or serialization fails.
        ''' </summary>
        Private listaField() As Object
        Private nroRequisicaoField As Int64
        Private nroRequisicaoFieldSpecified As Boolean
        ''' <summary>
        ''' No flag here either: the element is always sent, as 0 when never set, and only 0 to
        ''' 65535 fit the UInt16.
        ''' </summary>
        Private operacaoField As UInt16
        ''' <summary>
        ''' A reference to another contract object; when it is Nothing the element is omitted
        ''' because the attribute does not set IsNullable.
        ''' </summary>
        Private sessionEDField As sessionED

        ''' <summary>
        ''' Every element carries an explicit Order, 0 to 14, because XmlSerializer rejects a type
        ''' where some elements have Order and others do not; the numbers, not the declaration
        ''' order, fix the sequence in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set(ByVal value As Date)
                ' Assigning the date does not set ctrDthAltSpecified; for example, setting only
                ' ctrDthAlt leaves the flag False and the element is not sent at all.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer finds it by the
        ''' "&lt;name&gt;Specified" naming pattern and uses it only to include or skip ctrDthAlt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing the flag after a value was set keeps the stored date in memory but
                ' drops it from the next serialization.
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same value-plus-flag pair as ctrDthAlt, written second.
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
        ''' Written third; like the other dates it needs its flag set to be sent.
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
        ''' With Order 3 this is the first string element; there is no matching flag, so null-ness
        ''' alone controls output.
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
        ''' A value of 0 with the flag False is not sent, while 0 with the flag True is sent as an
        ''' element holding 0; a receiver can therefore tell "not given" from zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property ctrOpeAlt() As Int32
            Get
                Return Me.ctrOpeAltField
            End Get
            Set(ByVal value As Int32)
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
        ''' Paired with ctrOpeIncSpecified in the same way as ctrOpeAlt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property ctrOpeInc() As Int32
            Get
                Return Me.ctrOpeIncField
            End Get
            Set(ByVal value As Int32)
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
        ''' Int32 code that is sent only while ctrUsuAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property ctrUsuAtu() As Int32
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set(ByVal value As Int32)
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

        ''' <summary>
        ''' Last of the flagged Int32 codes in the base, at Order 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property ctrUsuInc() As Int32
            Get
                Return Me.ctrUsuIncField
            End Get
            Set(ByVal value As Int32)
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

        ''' <summary>
        ''' Written on every serialization, so a receiver always gets true or false here even if the
        ''' caller never touched it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set(ByVal value As Boolean)
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property

        ''' <summary>
        ''' With no XmlArray attribute the items are written flat, one "lista" element per item with
        ''' no wrapping element; IsNullable makes a Nothing item appear as an element marked xsi:nil
        ''' instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)> _
        Public Property lista() As Object()
            Get
                Return Me.listaField
            End Get
            Set(ByVal value As Object())
                ' The array is stored by reference, so changing its items later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property

        ''' <summary>
        ''' Int64 request number, sent only while nroRequisicaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property nroRequisicao() As Int64
            Get
                Return Me.nroRequisicaoField
            End Get
            Set(ByVal value As Int64)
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

        ''' <summary>
        ''' Always written, being one of the two value elements with no Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property operacao() As UInt16
            Get
                Return Me.operacaoField
            End Get
            Set(ByVal value As UInt16)
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property

        ''' <summary>
        ''' Last base element at Order 14; elements of a derived type follow after it.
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
        ''' Raised by every setter in both classes, each time passing the name of the property it
        ''' sets.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so the derived class's setters reuse it; it fires even when the new value
        ''' equals the old one, and with no subscribers RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the record itself, so a listener handling several records can tell
            ' which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The impediment record. Its elements are written after all teltalixED elements, so its Order
    ''' values can start again at 0 without clashing with the base. The code enforces no rule
    ''' between the start and end of the penalty or among the Specified flags, and whatever is set
    ''' is sent as is.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class impedimentosED
        Inherits teltalixED

        ''' <summary>
        ''' Same value-plus-flag pattern as the base; each pair below is serialized only when its
        ''' flag is True.
        ''' </summary>
        Private chaveField As Int64
        Private chaveFieldSpecified As Boolean
        Private codIndivField As Int64
        Private codIndivFieldSpecified As Boolean
        Private impCodOrgField As Int16
        Private impCodOrgFieldSpecified As Boolean
        ''' <summary>
        ''' One of two strings in this class; both are omitted when Nothing and have no flag.
        ''' </summary>
        Private impDocGerField As String
        ''' <summary>
        ''' Although declared before the start field, the end field's element also comes first in
        ''' the XML, since its Order 4 is lower than Order 5 on the start field.
        ''' </summary>
        Private impFimPenField As Int32
        Private impFimPenFieldSpecified As Boolean
        Private impIniPenField As Int32
        Private impIniPenFieldSpecified As Boolean
        Private impMotivoField As String
        Private impSamdField As Int32
        Private impSamdFieldSpecified As Boolean
        Private libMotivoField As Int32
        Private libMotivoFieldSpecified As Boolean
        Private libMotivoCompField As Int16
        Private libMotivoCompFieldSpecified As Boolean
        Private libSamdField As Int32
        Private libSamdFieldSpecified As Boolean
        Private seqImpedField As Int32
        Private seqImpedFieldSpecified As Boolean
        Private tipoImpedField As Int16
        Private tipoImpedFieldSpecified As Boolean

        ''' <summary>
        ''' Int64 key sent only while chaveSpecified is True; reading an XML without this element
        ''' leaves the key 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property chave() As Int64
            Get
                Return Me.chaveField
            End Get
            Set(ByVal value As Int64)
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
        ''' Also Int64 and flagged; the same zero-versus-absent rule applies as for chave.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codIndiv() As Int64
            Get
                Return Me.codIndivField
            End Get
            Set(ByVal value As Int64)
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
        ''' Int16, so only values from -32768 to 32767 can be held or read back; a larger number in
        ''' incoming XML fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property impCodOrg() As Int16
            Get
                Return Me.impCodOrgField
            End Get
            Set(ByVal value As Int16)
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
        ''' A Nothing value leaves this element out; there is no flag to force it.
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
        ''' Int32 value sent at Order 4, ahead of impIniPen at Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property impFimPen() As Int32
            Get
                Return Me.impFimPenField
            End Get
            Set(ByVal value As Int32)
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

        ''' <summary>
        ''' Int32 value sent at Order 5 when impIniPenSpecified is True; nothing checks it against
        ''' impFimPen.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property impIniPen() As Int32
            Get
                Return Me.impIniPenField
            End Get
            Set(ByVal value As Int32)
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
        ''' Second string of this class, placed between the penalty fields and impSamd.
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

        ''' <summary>
        ''' Flagged Int32, sent at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property impSamd() As Int32
            Get
                Return Me.impSamdField
            End Get
            Set(ByVal value As Int32)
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
        ''' Int32 here while libMotivoComp below is Int16, so the two accept different ranges.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property libMotivo() As Int32
            Get
                Return Me.libMotivoField
            End Get
            Set(ByVal value As Int32)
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

        ''' <summary>
        ''' Int16 value sent only while libMotivoCompSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property libMotivoComp() As Int16
            Get
                Return Me.libMotivoCompField
            End Get
            Set(ByVal value As Int16)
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
        ''' Flagged Int32 at Order 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property libSamd() As Int32
            Get
                Return Me.libSamdField
            End Get
            Set(ByVal value As Int32)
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
        ''' Int32 sent at Order 11 when its flag is set; nothing ties it to chave or to any other
        ''' field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property seqImped() As Int32
            Get
                Return Me.seqImpedField
            End Get
            Set(ByVal value As Int32)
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
        ''' Last element of the derived record at Order 12, so it ends the XML of an impedimentosED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property tipoImped() As Int16
            Get
                Return Me.tipoImpedField
            End Get
            Set(ByVal value As Int16)
                Me.tipoImpedField = value
                Me.RaisePropertyChanged("tipoImped")
            End Set
        End Property

        ''' <summary>
        ''' As with the other flags, setting tipoImped alone does not set this, so the caller must
        ''' set both for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tipoImpedSpecified() As Boolean
            Get
                Return Me.tipoImpedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoImpedFieldSpecified = value
                Me.RaisePropertyChanged("tipoImpedSpecified")
            End Set
        End Property
    End Class


End Namespace
