' Holds the data of one request as an object that XmlSerializer can read and write: each value
' sits in a private field and is exposed through a property that maps to an unqualified child
' element, written in the fixed sequence given by the Order arguments 0 to 33. Each of the 19
' value-typed elements has a Boolean ...Specified partner property. The serializer never writes
' that partner as an element; it uses it to decide whether the value's element is written, and
' sets it when it reads that element. The 11 String elements and 4 nested-object elements have no
' partner and are left out of the output while they are Nothing. Every setter stores its value and
' then calls the one RaisePropertyChanged helper with the property's name, so listeners see every
' change, including changes to the flags.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace HabRecRecolhimentoCnhWS
    
    ''' <summary>
    ''' Serializable marks the class for formatter-based serialization of its fields. XmlType places
    ''' the type in the service's namespace, while each member's Form:=Unqualified keeps its child
    ''' elements out of any namespace. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") makes the IDE open the class as code rather than in a
    ''' designer. The Inherits Object clause below adds nothing beyond the default base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://recolhimentocnh.hab.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class recExecucaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields hold the only state of an instance, and nothing validates, trims or
        ''' converts what is stored, so values from callers or from incoming XML are kept exactly as
        ''' given. String and object fields start as Nothing.
        ''' </summary>
        Private categoriaField As String
        
        ''' <summary>
        ''' Value-typed fields start at their defaults, False or 0. That default reaches the XML
        ''' only when the matching ...FieldSpecified flag is True; the value alone never decides
        ''' whether its element is written.
        ''' </summary>
        Private cnhDanificadaProtocoloField As Boolean
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so this flag is the only way to tell "sent as False" from
        ''' "not sent". After reading XML that lacks the element, both the value and this flag are
        ''' False.
        ''' </summary>
        Private cnhDanificadaProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit integer, so numbers beyond the Integer range round-trip. Because the serializer
        ''' parses the element text into a number, leading zeros are lost: 00123 is read back as 123
        ''' and written out as 123.
        ''' </summary>
        Private cnhNroFormField As Long
        
        Private cnhNroFormFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text rather than a number, so leading zeros and non-digit characters survive a
        ''' round trip unchanged, unlike the numeric fields around it.
        ''' </summary>
        Private cnhNumeroField As String
        
        Private cnhPaisField As Integer
        
        Private cnhPaisFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object written as a child element with its own sub-elements. It has no
        ''' Specified flag, so leaving it Nothing is the only way to omit it.
        ''' </summary>
        Private cnhRecolhidaArq3EDField As cnhRecolhidaArq3ED
        
        Private cnhSamdEmissaoField As Integer
        
        Private cnhSamdEmissaoFieldSpecified As Boolean
        
        Private cnhSamdValidadeField As Integer
        
        Private cnhSamdValidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short only holds -32768 to 32767. A value outside that range in incoming XML makes
        ''' deserialization fail instead of being truncated.
        ''' </summary>
        Private cnhTipoField As Short
        
        Private cnhTipoFieldSpecified As Boolean
        
        Private cnhUfField As String
        
        Private codGddMotivoRecolhimentoField As Short
        
        Private codGddMotivoRecolhimentoFieldSpecified As Boolean
        
        Private codGddOrigemRecolheField As Short
        
        Private codGddOrigemRecolheFieldSpecified As Boolean
        
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same paired pattern. For example, assigning 12345 through cpf without also setting
        ''' cpfSpecified to True writes no cpf element, and the receiver sees the element as absent.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested sessionED value written as the dadosSessao element. Changes made inside that
        ''' object raise no PropertyChanged here; only assigning a new value through the property
        ''' does.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private identField As String
        
        Private identOrgaoField As String
        
        Private identTipoField As Short
        
        Private identTipoFieldSpecified As Boolean
        
        Private identUfField As String
        
        Private indIlegivelField As Boolean
        
        Private indIlegivelFieldSpecified As Boolean
        
        Private municRemetenteField As String
        
        Private nomeField As String
        
        Private nroDocRecolheField As String
        
        Private nroRequerimentoField As Long
        
        Private nroRequerimentoFieldSpecified As Boolean
        
        Private nsuAinfrField As String
        
        Private orgaoDocRecolheField As String
        
        ''' <summary>
        ''' The element name comes from the property name recArquivado, not from its type
        ''' recRecolhimentoCnhED, so renaming the property changes the XML.
        ''' </summary>
        Private recArquivadoField As recRecolhimentoCnhED
        
        Private recCnhEDField As recCnhED
        
        Private samdAbertProtocoloField As Integer
        
        Private samdAbertProtocoloFieldSpecified As Boolean
        
        Private samdDocRecolheField As Integer
        
        Private samdDocRecolheFieldSpecified As Boolean
        
        Private samdRecolheProtocoloField As Integer
        
        Private samdRecolheProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another 64-bit value with a Specified partner. Zero is a legitimate stored value, so
        ''' only the flag tells whether it came from the XML.
        ''' </summary>
        Private seqRecolheField As Long
        
        Private seqRecolheFieldSpecified As Boolean
        
        Private tipoDocRecolheField As Short
        
        Private tipoDocRecolheFieldSpecified As Boolean
        
        ''' <summary>
        ''' ultimoFormulario is the last element in the sequence (Order 33). New elements would
        ''' follow it unless the Order values are renumbered.
        ''' </summary>
        Private ultimoFormularioField As Boolean
        
        Private ultimoFormularioFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property categoria() As String
            Get
                ' Order:=0 makes categoria the first element written. Once Order is used,
                ' XmlSerializer requires every serialized member of the class to have one, so a
                ' new element needs its own Order value. Renumbering changes the element sequence
                ' on the wire.
                Return Me.categoriaField
            End Get
            Set(ByVal value As String)
                ' The field is stored first and the notification comes second, so handlers that
                ' read the property from the event see the new value. There is no equality check,
                ' so assigning the same value again still raises the event.
                Me.categoriaField = value
                ' The name is a literal that must match the property exactly. Listeners such as
                ' data bindings compare it with property names, so renaming the property without
                ' updating this string stops its updates without any error.
                Me.RaisePropertyChanged("categoria")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhDanificadaProtocolo() As Boolean
            Get
                ' The getter returns the stored field with no defaulting. The value is meaningful
                ' to the receiver only when cnhDanificadaProtocoloSpecified is True.
                Return Me.cnhDanificadaProtocoloField
            End Get
            Set(ByVal value As Boolean)
                Me.cnhDanificadaProtocoloField = value
                Me.RaisePropertyChanged("cnhDanificadaProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhDanificadaProtocoloSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. The serializer still reads it before
                ' writing cnhDanificadaProtocolo and sets it to True when that element is read.
                Return Me.cnhDanificadaProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cnhDanificadaProtocoloFieldSpecified = value
                ' The flag raises its own notification under the ...Specified name. Setting both
                ' the value and the flag therefore raises two events, one per name.
                Me.RaisePropertyChanged("cnhDanificadaProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cnhNroForm() As Long
            Get
                Return Me.cnhNroFormField
            End Get
            Set(ByVal value As Long)
                ' Setting the value does not touch cnhNroFormSpecified. Assigning 7 alone leaves
                ' the flag False, so the element is skipped on output and the receiver never sees
                ' 7.
                Me.cnhNroFormField = value
                Me.RaisePropertyChanged("cnhNroForm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhNroFormSpecified() As Boolean
            Get
                Return Me.cnhNroFormFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this flag to True with the value never assigned writes the default 0 as
                ' a real element.
                Me.cnhNroFormFieldSpecified = value
                Me.RaisePropertyChanged("cnhNroFormSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cnhNumero() As String
            Get
                Return Me.cnhNumeroField
            End Get
            Set(ByVal value As String)
                ' Strings have no Specified partner. Nothing omits the element, while any other
                ' string, including one that is only spaces, is written as given.
                Me.cnhNumeroField = value
                Me.RaisePropertyChanged("cnhNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cnhPais() As Integer
            Get
                Return Me.cnhPaisField
            End Get
            Set(ByVal value As Integer)
                ' Assigning cnhPais alone still leaves the element out until cnhPaisSpecified is
                ' True. Callers building a request must set both.
                Me.cnhPaisField = value
                Me.RaisePropertyChanged("cnhPais")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhPaisSpecified() As Boolean
            Get
                Return Me.cnhPaisFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' After deserialization this flag is True only if a cnhPais element was present.
                ' Use it to tell a received 0 from a missing element.
                Me.cnhPaisFieldSpecified = value
                Me.RaisePropertyChanged("cnhPaisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cnhRecolhidaArq3ED() As cnhRecolhidaArq3ED
            Get
                Return Me.cnhRecolhidaArq3EDField
            End Get
            Set(ByVal value As cnhRecolhidaArq3ED)
                ' Only the reference is stored, with no copy made, and the notification names the
                ' property, not fields inside the nested object.
                Me.cnhRecolhidaArq3EDField = value
                Me.RaisePropertyChanged("cnhRecolhidaArq3ED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property cnhSamdEmissao() As Integer
            Get
                Return Me.cnhSamdEmissaoField
            End Get
            Set(ByVal value As Integer)
                ' cnhSamdEmissao follows the same value/flag contract as the Integer fields before
                ' it.
                Me.cnhSamdEmissaoField = value
                Me.RaisePropertyChanged("cnhSamdEmissao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdEmissaoSpecified() As Boolean
            Get
                Return Me.cnhSamdEmissaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Clearing this flag omits cnhSamdEmissao on the next serialization even though
                ' the stored value is kept.
                Me.cnhSamdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdEmissaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property cnhSamdValidade() As Integer
            Get
                Return Me.cnhSamdValidadeField
            End Get
            Set(ByVal value As Integer)
                ' A stored value survives while its flag is False, so toggling
                ' cnhSamdValidadeSpecified back to True resends the old number.
                Me.cnhSamdValidadeField = value
                Me.RaisePropertyChanged("cnhSamdValidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhSamdValidadeSpecified() As Boolean
            Get
                Return Me.cnhSamdValidadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cnhSamdValidadeFieldSpecified = value
                Me.RaisePropertyChanged("cnhSamdValidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cnhTipo() As Short
            Get
                Return Me.cnhTipoField
            End Get
            Set(ByVal value As Short)
                ' An incoming cnhTipo outside the Short range fails on read, as described for
                ' identTipo-style Short fields.
                Me.cnhTipoField = value
                Me.RaisePropertyChanged("cnhTipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnhTipoSpecified() As Boolean
            Get
                Return Me.cnhTipoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.cnhTipoFieldSpecified = value
                Me.RaisePropertyChanged("cnhTipoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cnhUf() As String
            Get
                Return Me.cnhUfField
            End Get
            Set(ByVal value As String)
                ' cnhUf is written under Order 9, between cnhTipo and codGddMotivoRecolhimento.
                Me.cnhUfField = value
                Me.RaisePropertyChanged("cnhUf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codGddMotivoRecolhimento() As Short
            Get
                Return Me.codGddMotivoRecolhimentoField
            End Get
            Set(ByVal value As Short)
                ' codGddMotivoRecolhimento and codGddOrigemRecolhe are both Short values, each
                ' with its own independent Specified flag.
                Me.codGddMotivoRecolhimentoField = value
                Me.RaisePropertyChanged("codGddMotivoRecolhimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotivoRecolhimentoSpecified() As Boolean
            Get
                Return Me.codGddMotivoRecolhimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Each Specified flag is independent. Setting this one says nothing about
                ' codGddOrigemRecolhe.
                Me.codGddMotivoRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotivoRecolhimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codGddOrigemRecolhe() As Short
            Get
                Return Me.codGddOrigemRecolheField
            End Get
            Set(ByVal value As Short)
                Me.codGddOrigemRecolheField = value
                Me.RaisePropertyChanged("codGddOrigemRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddOrigemRecolheSpecified() As Boolean
            Get
                Return Me.codGddOrigemRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddOrigemRecolheFieldSpecified = value
                Me.RaisePropertyChanged("codGddOrigemRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set(ByVal value As Integer)
                ' Same store-then-notify pattern for codOat. Any Integer, including negatives, is
                ' accepted without checks.
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set(ByVal value As Long)
                ' The value is a Long. If incoming text for cpf has leading zeros, they are
                ' dropped on parsing.
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Reading cpf while cpfSpecified is False gives 0, the field default, not an
                ' indication of any received value.
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Assigning Nothing omits dadosSessao from the output on the next serialization.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property ident() As String
            Get
                Return Me.identField
            End Get
            Set(ByVal value As String)
                ' ident, identOrgao and identUf are plain strings, while identTipo between them is
                ' a Short with a Specified flag.
                Me.identField = value
                Me.RaisePropertyChanged("ident")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property identOrgao() As String
            Get
                Return Me.identOrgaoField
            End Get
            Set(ByVal value As String)
                Me.identOrgaoField = value
                Me.RaisePropertyChanged("identOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property identTipo() As Short
            Get
                Return Me.identTipoField
            End Get
            Set(ByVal value As Short)
                ' An identTipo value is written only when identTipoSpecified is True.
                Me.identTipoField = value
                Me.RaisePropertyChanged("identTipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property identTipoSpecified() As Boolean
            Get
                Return Me.identTipoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.identTipoFieldSpecified = value
                Me.RaisePropertyChanged("identTipoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property identUf() As String
            Get
                Return Me.identUfField
            End Get
            Set(ByVal value As String)
                Me.identUfField = value
                Me.RaisePropertyChanged("identUf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indIlegivel() As Boolean
            Get
                Return Me.indIlegivelField
            End Get
            Set(ByVal value As Boolean)
                ' indIlegivel False and "not sent" look the same unless indIlegivelSpecified is
                ' checked.
                Me.indIlegivelField = value
                Me.RaisePropertyChanged("indIlegivel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indIlegivelSpecified() As Boolean
            Get
                Return Me.indIlegivelFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indIlegivelFieldSpecified = value
                Me.RaisePropertyChanged("indIlegivelSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property municRemetente() As String
            Get
                Return Me.municRemetenteField
            End Get
            Set(ByVal value As String)
                ' Like every String element, municRemetente is omitted while Nothing.
                Me.municRemetenteField = value
                Me.RaisePropertyChanged("municRemetente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set(ByVal value As String)
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroDocRecolhe() As String
            Get
                Return Me.nroDocRecolheField
            End Get
            Set(ByVal value As String)
                ' nroDocRecolhe is text, while the related samdDocRecolhe and tipoDocRecolhe are
                ' numbers with Specified flags.
                Me.nroDocRecolheField = value
                Me.RaisePropertyChanged("nroDocRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroRequerimento() As Long
            Get
                Return Me.nroRequerimentoField
            End Get
            Set(ByVal value As Long)
                ' A Long value. It needs nroRequerimentoSpecified set to True to be sent.
                Me.nroRequerimentoField = value
                Me.RaisePropertyChanged("nroRequerimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequerimentoSpecified() As Boolean
            Get
                Return Me.nroRequerimentoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroRequerimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequerimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set(ByVal value As String)
                ' nsuAinfr is held as a string, so its exact text is preserved.
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property orgaoDocRecolhe() As String
            Get
                Return Me.orgaoDocRecolheField
            End Get
            Set(ByVal value As String)
                Me.orgaoDocRecolheField = value
                Me.RaisePropertyChanged("orgaoDocRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property recArquivado() As recRecolhimentoCnhED
            Get
                Return Me.recArquivadoField
            End Get
            Set(ByVal value As recRecolhimentoCnhED)
                ' Stores the recArquivado reference and notifies under the property name.
                Me.recArquivadoField = value
                Me.RaisePropertyChanged("recArquivado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property recCnhED() As recCnhED
            Get
                Return Me.recCnhEDField
            End Get
            Set(ByVal value As recCnhED)
                ' The property and its type share the name recCnhED. The element is written under
                ' the property name.
                Me.recCnhEDField = value
                Me.RaisePropertyChanged("recCnhED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property samdAbertProtocolo() As Integer
            Get
                Return Me.samdAbertProtocoloField
            End Get
            Set(ByVal value As Integer)
                ' samdAbertProtocolo, samdDocRecolhe and samdRecolheProtocolo are separate Integer
                ' values, each with its own flag.
                Me.samdAbertProtocoloField = value
                Me.RaisePropertyChanged("samdAbertProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdAbertProtocoloSpecified() As Boolean
            Get
                Return Me.samdAbertProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdAbertProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("samdAbertProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property samdDocRecolhe() As Integer
            Get
                Return Me.samdDocRecolheField
            End Get
            Set(ByVal value As Integer)
                ' Assign together with samdDocRecolheSpecified = True for the value to be
                ' serialized.
                Me.samdDocRecolheField = value
                Me.RaisePropertyChanged("samdDocRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDocRecolheSpecified() As Boolean
            Get
                Return Me.samdDocRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdDocRecolheFieldSpecified = value
                Me.RaisePropertyChanged("samdDocRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property samdRecolheProtocolo() As Integer
            Get
                Return Me.samdRecolheProtocoloField
            End Get
            Set(ByVal value As Integer)
                ' Follows the same pattern as the other Integer fields.
                Me.samdRecolheProtocoloField = value
                Me.RaisePropertyChanged("samdRecolheProtocolo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecolheProtocoloSpecified() As Boolean
            Get
                Return Me.samdRecolheProtocoloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.samdRecolheProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("samdRecolheProtocoloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property seqRecolhe() As Long
            Get
                Return Me.seqRecolheField
            End Get
            Set(ByVal value As Long)
                ' seqRecolhe is a Long. Zero is written only when seqRecolheSpecified is True.
                Me.seqRecolheField = value
                Me.RaisePropertyChanged("seqRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheSpecified() As Boolean
            Get
                Return Me.seqRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.seqRecolheFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property tipoDocRecolhe() As Short
            Get
                Return Me.tipoDocRecolheField
            End Get
            Set(ByVal value As Short)
                ' tipoDocRecolhe is a Short with a Specified partner, so the same range and flag
                ' rules apply.
                Me.tipoDocRecolheField = value
                Me.RaisePropertyChanged("tipoDocRecolhe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocRecolheSpecified() As Boolean
            Get
                Return Me.tipoDocRecolheFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tipoDocRecolheFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocRecolheSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property ultimoFormulario() As Boolean
            Get
                Return Me.ultimoFormularioField
            End Get
            Set(ByVal value As Boolean)
                ' The value is written last in the element sequence when ultimoFormularioSpecified
                ' is True.
                Me.ultimoFormularioField = value
                Me.RaisePropertyChanged("ultimoFormulario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ultimoFormularioSpecified() As Boolean
            Get
                Return Me.ultimoFormularioFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' This is the final flag. Its notification name ends in Specified like all the
                ' others.
                Me.ultimoFormularioFieldSpecified = value
                Me.RaisePropertyChanged("ultimoFormularioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event satisfies INotifyPropertyChanged. Handlers receive this instance as the
        ''' sender and the changed property's name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this helper. It is Protected so that subclasses can
        ''' raise notifications for their own members through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same with
            ' or without listeners. Handlers run synchronously on the caller's thread, and an
            ' exception thrown by one propagates out of the property setter that triggered it,
            ' after the field has already been stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
