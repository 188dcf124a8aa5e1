Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SitTalonarioWS
    
    ''' <summary>
    ''' Holds one ticket record as sent to and received from the web service. Value-type members
    ''' cannot be Nothing, so each one that may be absent is paired with a Boolean Specified flag;
    ''' that flag, not the value, tells "absent" from "zero". Every setter raises PropertyChanged
    ''' with its own property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(autoPesqED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sit.teltalix.com")>  _
    Public Class autoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing string is left out of the XML, while a
        ''' zero-length string is written as an empty element.
        ''' </summary>
        Private bairroEndField As String
        
        ''' <summary>
        ''' Integer fields keep no leading zeros: an element read as 00123 becomes 123 and is
        ''' written back as 123.
        ''' </summary>
        Private cepEndField As Integer
        
        ''' <summary>
        ''' Backing store for cepEndSpecified. Like every Boolean flag in this class it starts
        ''' False. A record built with New and given only cepEnd = 12345 therefore writes no cepEnd
        ''' element until a caller, or XmlSerializer while reading, sets the flag to True.
        ''' </summary>
        Private cepEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer holds -2147483648 to 2147483647. When reading, certifInmetro text outside that
        ''' range, or text that is not a whole number, makes XmlSerializer give up on the whole
        ''' record with InvalidOperationException instead of storing part of the value.
        ''' </summary>
        Private certifInmetroField As Integer
        
        ''' <summary>
        ''' XmlSerializer finds this pairing through the public certifInmetroSpecified property, not
        ''' through this private field. The property name must stay exactly the element property's
        ''' name followed by Specified, or the pairing stops working and certifInmetro is written
        ''' every time.
        ''' </summary>
        Private certifInmetroFieldSpecified As Boolean
        
        ''' <summary>
        ''' No length, pattern or trimming rule is applied to codEquip. The text assigned is the
        ''' text written, with characters such as &amp; and &lt; escaped by the XML writer.
        ''' </summary>
        Private codEquipField As String
        
        ''' <summary>
        ''' codEspecieVeic is a Short, unlike the Integer codes that follow it, so it accepts only
        ''' -32768 to 32767. Converting an Integer above 32767 to assign it throws OverflowException
        ''' under Visual Basic's default checked conversions, and reading such a number fails the
        ''' record.
        ''' </summary>
        Private codEspecieVeicField As Short
        
        Private codEspecieVeicFieldSpecified As Boolean
        
        ''' <summary>
        ''' A new record holds codInfr = 0 with codInfrSpecified False. No constructor gives this
        ''' field any other starting value.
        ''' </summary>
        Private codInfrField As Integer
        
        Private codInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' codMunicEnd is written as plain decimal text with no grouping or padding. 1234567 goes
        ''' out as 1234567, and 0012 read in comes back as 12.
        ''' </summary>
        Private codMunicEndField As Integer
        
        Private codMunicEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each Integer code field from here through codPaisVeic follows the same rule: its value
        ''' reaches the XML only while the matching Specified flag is True.
        ''' </summary>
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        Private codOtrHomField As Integer
        
        Private codOtrHomFieldSpecified As Boolean
        
        Private codOtrMunField As Integer
        
        Private codOtrMunFieldSpecified As Boolean
        
        ''' <summary>
        ''' codPaisCond and codPaisVeic are separate Integers, each with its own flag. Giving one a
        ''' value never fills the other or sets the other's flag.
        ''' </summary>
        Private codPaisCondField As Integer
        
        Private codPaisCondFieldSpecified As Boolean
        
        Private codPaisVeicField As Integer
        
        Private codPaisVeicFieldSpecified As Boolean
        
        ''' <summary>
        ''' codUnidade is a Short like codEspecieVeic, while the cod fields between them are
        ''' Integers. A source number such as 40000 fits codOat but cannot be stored in codUnidade.
        ''' </summary>
        Private codUnidadeField As Short
        
        Private codUnidadeFieldSpecified As Boolean
        
        Private complEndField As String
        
        ''' <summary>
        ''' Class-typed members need no Specified flag: Nothing leaves the element out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descrEndField As String
        
        Private descrMarcaVeicField As String
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. With the Specified flag left False that
        ''' placeholder is never sent.
        ''' </summary>
        Private dtVerifInmetroField As Date
        
        ''' <summary>
        ''' Backing store for dtVerifInmetroSpecified. While it is False, whatever date sits in
        ''' dtVerifInmetroField, MinValue or a real date, stays out of the XML.
        ''' </summary>
        Private dtVerifInmetroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Date.MinValue with Kind Unspecified. If dthCancelamentoSpecified is set True
        ''' without a date ever being assigned, the service receives the year-1 MinValue date
        ''' instead of no element.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' dthFimLavrat and dthIniLavrat are stored independently. Nothing here computes a duration
        ''' from them or fills one from the other.
        ''' </summary>
        Private dthFimLavratField As Date
        
        Private dthFimLavratFieldSpecified As Boolean
        
        Private dthInfracaoField As Date
        
        Private dthInfracaoFieldSpecified As Boolean
        
        Private dthIniLavratField As Date
        
        Private dthIniLavratFieldSpecified As Boolean
        
        ''' <summary>
        ''' dthTransmissao changes only through its setter or through reading. No member of this
        ''' class stamps the current time into it when a record is sent.
        ''' </summary>
        Private dthTransmissaoField As Date
        
        Private dthTransmissaoFieldSpecified As Boolean
        
        Private equipMedField As String
        
        ''' <summary>
        ''' idAgente is kept as text, so a value like 007 keeps its leading zeros, which an Integer
        ''' field would drop.
        ''' </summary>
        Private idAgenteField As String
        
        ''' <summary>
        ''' SByte holds only -128 to 127. An incoming value outside that range makes XmlSerializer
        ''' fail the whole read with InvalidOperationException.
        ''' </summary>
        Private indAssinatAitField As SByte
        
        ''' <summary>
        ''' Backing store for indAssinatAitSpecified. While it is False, indAssinatAit = 0 and
        ''' indAssinatAit = 1 produce the same XML: no element at all.
        ''' </summary>
        Private indAssinatAitFieldSpecified As Boolean
        
        ''' <summary>
        ''' indCond has the same SByte range as indAssinatAit. An incoming indCond of 128 fails the
        ''' read, even though 128 would fit any Short or Integer field in this class.
        ''' </summary>
        Private indCondField As SByte
        
        Private indCondFieldSpecified As Boolean
        
        Private indEquipField As SByte
        
        Private indEquipFieldSpecified As Boolean
        
        Private indImagemField As SByte
        
        Private indImagemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767; a larger incoming value fails the whole read.
        ''' </summary>
        Private indSituacaoField As Short
        
        ''' <summary>
        ''' XmlSerializer sets this True only when an indSituacao element is found. Nothing here
        ''' clears or sets it when indSituacao is assigned later.
        ''' </summary>
        Private indSituacaoFieldSpecified As Boolean
        
        Private indVeicField As SByte
        
        Private indVeicFieldSpecified As Boolean
        
        ''' <summary>
        ''' Doubles are written in XML form, so NaN is sent as "NaN" and positive infinity as "INF".
        ''' </summary>
        Private limiteField As Double
        
        ''' <summary>
        ''' Backing store for limiteSpecified. Without it, limite = 0.0 cannot be told apart from a
        ''' limite that was never sent.
        ''' </summary>
        Private limiteFieldSpecified As Boolean
        
        ''' <summary>
        ''' The array field has no Specified flag. Whether listaImagem elements appear depends only
        ''' on the array being Nothing or holding items, and each sitTemImagemED item is written by
        ''' its own type's serialization rules.
        ''' </summary>
        Private listaImagemField() As sitTemImagemED
        
        Private marcaInmetroField As String
        
        ''' <summary>
        ''' Defaults to 0.0. Doubles are written in culture-independent form, so 12.5 goes out as
        ''' 12.5 with a period, even on a machine whose culture uses a decimal comma.
        ''' </summary>
        Private medConsidField As Double
        
        Private medConsidFieldSpecified As Boolean
        
        Private medicaoField As Double
        
        Private medicaoFieldSpecified As Boolean
        
        Private nomeCondField As String
        
        ''' <summary>
        ''' nomeEmbarc and nomeTransp have no flags. A record with both set to Nothing writes
        ''' neither element, and their places between nomeCond and nroDocCond stay fixed at Orders
        ''' 38 and 39.
        ''' </summary>
        Private nomeEmbarcField As String
        
        Private nomeTranspField As String
        
        Private nroDocCondField As String
        
        Private nroDocEmbarcField As String
        
        Private nroDocTranspField As String
        
        ''' <summary>
        ''' nroEnd is numeric, so only whole numbers pass through it. Reading element text such as
        ''' 12A fails the whole record rather than storing 12.
        ''' </summary>
        Private nroEndField As Integer
        
        Private nroEndFieldSpecified As Boolean
        
        Private nroInmetroField As String
        
        ''' <summary>
        ''' Long holds up to 9223372036854775807; narrowing these identifiers to Integer would fail
        ''' once a value passes 2147483647.
        ''' </summary>
        Private nroIntAutoField As Long
        
        Private nroIntAutoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntEquip is an Integer, unlike the Long fields nroIntAuto, nroIntLote, nroIntSessao
        ''' and nroIntTalao. A value above 2147483647 fails here but would fit in any of those four.
        ''' </summary>
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private nroIntLoteField As Long
        
        Private nroIntLoteFieldSpecified As Boolean
        
        Private nroIntSessaoField As Long
        
        Private nroIntSessaoFieldSpecified As Boolean
        
        Private nroIntTalaoField As Long
        
        Private nroIntTalaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nsuAinfr is text, so a value such as 000123 keeps its zeros in both directions. In a
        ''' numeric field it would become 123.
        ''' </summary>
        Private nsuAinfrField As String
        
        ''' <summary>
        ''' operAnalise and operLavrat are Long values with their own Specified flags. Each pair
        ''' works on its own, and setting one never affects the other.
        ''' </summary>
        Private operAnaliseField As Long
        
        Private operAnaliseFieldSpecified As Boolean
        
        Private operLavratField As Long
        
        Private operLavratFieldSpecified As Boolean
        
        ''' <summary>
        ''' placaVeic is stored exactly as assigned. Case, spaces and separators are not normalized
        ''' anywhere in this class.
        ''' </summary>
        Private placaVeicField As String
        
        ''' <summary>
        ''' qtdImagem is a Short count, so its limit is 32767. A reply carrying a larger count fails
        ''' the whole read.
        ''' </summary>
        Private qtdImagemField As Short
        
        Private qtdImagemFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdImagemReceb is a second Short count with its own flag. It is read and written
        ''' separately from qtdImagem.
        ''' </summary>
        Private qtdImagemRecebField As Short
        
        Private qtdImagemRecebFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoDocCond is a Short, while tipoDocEmbarc and tipoDocTransp are SByte. A code of 200
        ''' fits tipoDocCond but would fail for the other two.
        ''' </summary>
        Private tipoDocCondField As Short
        
        Private tipoDocCondFieldSpecified As Boolean
        
        Private tipoDocEmbarcField As SByte
        
        Private tipoDocEmbarcFieldSpecified As Boolean
        
        Private tipoDocTranspField As SByte
        
        Private tipoDocTranspFieldSpecified As Boolean
        
        Private tipoExameField As SByte
        
        Private tipoExameFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoMedicao is one of nine SByte members: indAssinatAit, indCond, indEquip, indImagem,
        ''' indVeic, tipoDocEmbarc, tipoDocTransp, tipoExame and tipoMedicao. All nine share the
        ''' -128 to 127 limit.
        ''' </summary>
        Private tipoMedicaoField As SByte
        
        Private tipoMedicaoFieldSpecified As Boolean
        
        Private txtComplField As String
        
        Private txtMedidaAdmField As String
        
        ''' <summary>
        ''' txtMotivoCanc is not linked to dthCancelamento. Setting either one leaves the other and
        ''' its flag unchanged.
        ''' </summary>
        Private txtMotivoCancField As String
        
        ''' <summary>
        ''' txtObs and txtObsMedidaAdm are independent strings. Nothing here joins them, trims them
        ''' or limits their length.
        ''' </summary>
        Private txtObsField As String
        
        Private txtObsMedidaAdmField As String
        
        ''' <summary>
        ''' This is the last field. Its property has Order 66, the highest in the class, so when
        ''' ufDocCond is present it is written after every other child element.
        ''' </summary>
        Private ufDocCondField As String
        
        ''' <summary>
        ''' The Order values 0 to 66 fix the sequence of child elements, alphabetical here, which
        ''' the service's schema expects. Once any member carries Order, XmlSerializer requires it
        ''' on every serialized member, so a new element needs its own Order or creating the
        ''' serializer throws. Inserting an element mid-sequence means renumbering the ones after
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairroEnd() As String
            Get
                ' Returns the stored reference directly with no lazy creation. A new record
                ' returns Nothing here, not an empty string.
                Return Me.bairroEndField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.bairroEndField = value
                ' Raised on every assignment, even when the new value equals the old one, and also
                ' while XmlSerializer fills a fresh instance during reading. The string must match
                ' the property name exactly, or listeners keyed on the name, such as Windows Forms
                ' bindings, miss the change.
                Me.RaisePropertyChanged("bairroEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes the cepEnd child element with no namespace, even though the
        ''' class itself is placed in the service namespace by XmlType. Every element attribute in
        ''' this class uses the same form, so reading expects unprefixed child names, and a
        ''' namespace-qualified cepEnd would not match this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cepEnd() As Integer
            Get
                ' Returns the stored Integer whatever the state of cepEndSpecified. A caller that
                ' reads 0 here must check the flag to know whether a number was actually sent.
                Return Me.cepEndField
            End Get
            Set
                ' Assigning cepEnd does not touch cepEndSpecified. Callers must set both, or the
                ' value is dropped from the XML without any error.
                Me.cepEndField = value
                Me.RaisePropertyChanged("cepEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element of its own, but XmlSerializer still
        ''' pairs it with cepEnd by the name pattern: cepEnd is written only while this is True, and
        ''' reading sets it True when a cepEnd element is present. With cepEnd = 0 and the flag
        ''' False, nothing is sent; with the flag True, &lt;cepEnd&gt;0&lt;/cepEnd&gt; is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepEndSpecified() As Boolean
            Get
                Return Me.cepEndFieldSpecified
            End Get
            Set
                ' Raising the event for the flag as well lets bound controls react when a value
                ' becomes present or absent, not only when it changes.
                Me.cepEndFieldSpecified = value
                Me.RaisePropertyChanged("cepEndSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts certifInmetro between cepEnd and codEquip. The Specified flags carry no
        ''' Order because XmlIgnore takes them out of the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property certifInmetro() As Integer
            Get
                Return Me.certifInmetroField
            End Get
            Set
                ' Storing 0 here does not clear certifInmetro. While certifInmetroSpecified is
                ' True, the element is still written, with the value 0.
                Me.certifInmetroField = value
                Me.RaisePropertyChanged("certifInmetro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property certifInmetroSpecified() As Boolean
            Get
                Return Me.certifInmetroFieldSpecified
            End Get
            Set
                Me.certifInmetroFieldSpecified = value
                Me.RaisePropertyChanged("certifInmetroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEquip() As String
            Get
                ' Returns Nothing when codEquip was never assigned and was not present in the XML
                ' that was read.
                Return Me.codEquipField
            End Get
            Set
                Me.codEquipField = value
                Me.RaisePropertyChanged("codEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codEspecieVeic() As Short
            Get
                Return Me.codEspecieVeicField
            End Get
            Set
                ' The setter needs no range check, because the Short parameter type already limits
                ' values to -32768 to 32767 before the setter runs.
                Me.codEspecieVeicField = value
                Me.RaisePropertyChanged("codEspecieVeic")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps codEspecieVeicSpecified from being written as an element. The property
        ''' must stay Public, because XmlSerializer sees only public members and needs this one as
        ''' the presence flag for codEspecieVeic.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEspecieVeicSpecified() As Boolean
            Get
                Return Me.codEspecieVeicFieldSpecified
            End Get
            Set
                Me.codEspecieVeicFieldSpecified = value
                Me.RaisePropertyChanged("codEspecieVeicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' After a response is read, codInfr = 0 can mean a real zero or a missing element; only
        ''' codInfrSpecified tells them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codInfr() As Integer
            Get
                Return Me.codInfrField
            End Get
            Set
                Me.codInfrField = value
                Me.RaisePropertyChanged("codInfr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codInfrSpecified() As Boolean
            Get
                Return Me.codInfrFieldSpecified
            End Get
            Set
                ' Setting codInfrSpecified to False leaves codInfr unchanged, so setting the flag
                ' back to True sends the old number again.
                Me.codInfrFieldSpecified = value
                Me.RaisePropertyChanged("codInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codMunicEnd() As Integer
            Get
                Return Me.codMunicEndField
            End Get
            Set
                Me.codMunicEndField = value
                Me.RaisePropertyChanged("codMunicEnd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicEndSpecified() As Boolean
            Get
                Return Me.codMunicEndFieldSpecified
            End Get
            Set
                Me.codMunicEndFieldSpecified = value
                Me.RaisePropertyChanged("codMunicEndSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 places codOat after codMunicEnd. The Order values count every element member,
        ''' including Strings and class-typed members that have no flag, so the numbers stay
        ''' consecutive across all types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
                Me.codOatField = value
                Me.RaisePropertyChanged("codOat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatSpecified() As Boolean
            Get
                Return Me.codOatFieldSpecified
            End Get
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codOtrHom() As Integer
            Get
                Return Me.codOtrHomField
            End Get
            Set
                Me.codOtrHomField = value
                Me.RaisePropertyChanged("codOtrHom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOtrHomSpecified() As Boolean
            Get
                Return Me.codOtrHomFieldSpecified
            End Get
            Set
                ' Turning this flag on without ever assigning codOtrHom sends a codOtrHom element
                ' holding 0, the field's default.
                Me.codOtrHomFieldSpecified = value
                Me.RaisePropertyChanged("codOtrHomSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codOtrMun() As Integer
            Get
                Return Me.codOtrMunField
            End Get
            Set
                Me.codOtrMunField = value
                Me.RaisePropertyChanged("codOtrMun")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOtrMunSpecified() As Boolean
            Get
                Return Me.codOtrMunFieldSpecified
            End Get
            Set
                Me.codOtrMunFieldSpecified = value
                Me.RaisePropertyChanged("codOtrMunSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property codPaisCond() As Integer
            Get
                Return Me.codPaisCondField
            End Get
            Set
                Me.codPaisCondField = value
                Me.RaisePropertyChanged("codPaisCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPaisCondSpecified() As Boolean
            Get
                Return Me.codPaisCondFieldSpecified
            End Get
            Set
                Me.codPaisCondFieldSpecified = value
                Me.RaisePropertyChanged("codPaisCondSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codPaisVeic() As Integer
            Get
                Return Me.codPaisVeicField
            End Get
            Set
                Me.codPaisVeicField = value
                Me.RaisePropertyChanged("codPaisVeic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPaisVeicSpecified() As Boolean
            Get
                Return Me.codPaisVeicFieldSpecified
            End Get
            Set
                Me.codPaisVeicFieldSpecified = value
                Me.RaisePropertyChanged("codPaisVeicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' codUnidade at Order 12 is the last of the cod members. complEnd at 13 is a String with
        ''' no flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property codUnidade() As Short
            Get
                Return Me.codUnidadeField
            End Get
            Set
                Me.codUnidadeField = value
                Me.RaisePropertyChanged("codUnidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUnidadeSpecified() As Boolean
            Get
                Return Me.codUnidadeFieldSpecified
            End Get
            Set
                Me.codUnidadeFieldSpecified = value
                Me.RaisePropertyChanged("codUnidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property complEnd() As String
            Get
                Return Me.complEndField
            End Get
            Set
                Me.complEndField = value
                Me.RaisePropertyChanged("complEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' Left out of the XML while Nothing. Changes made inside the referenced object raise no
        ''' PropertyChanged here; only replacing the reference does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Stores the reference as given, without copying. The object serialized later is
                ' the same one the caller still holds, including any changes made to it after this
                ' assignment.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing members of the sessionED object raises nothing on this record; listeners here
        ''' see only a new reference being assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property descrEnd() As String
            Get
                Return Me.descrEndField
            End Get
            Set
                Me.descrEndField = value
                Me.RaisePropertyChanged("descrEnd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property descrMarcaVeic() As String
            Get
                Return Me.descrMarcaVeicField
            End Get
            Set
                Me.descrMarcaVeicField = value
                Me.RaisePropertyChanged("descrMarcaVeic")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date is written as xs:dateTime according to its Kind: Utc with a trailing Z, Local
        ''' with the machine's offset, Unspecified with no offset. A value read back with an offset
        ''' comes out as local time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dtVerifInmetro() As Date
            Get
                Return Me.dtVerifInmetroField
            End Get
            Set
                ' Date.MinValue is accepted here like any other date. A caller that sets
                ' dtVerifInmetroSpecified True but never assigns a date sends the year-1 value.
                Me.dtVerifInmetroField = value
                Me.RaisePropertyChanged("dtVerifInmetro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVerifInmetroSpecified() As Boolean
            Get
                Return Me.dtVerifInmetroFieldSpecified
            End Get
            Set
                Me.dtVerifInmetroFieldSpecified = value
                Me.RaisePropertyChanged("dtVerifInmetroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthCancelamento begins the run of dth dates at Orders 19 to 23, each with its own
        ''' Specified flag. dtVerifInmetro at Order 18 is the only other Date member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property dthFimLavrat() As Date
            Get
                Return Me.dthFimLavratField
            End Get
            Set
                Me.dthFimLavratField = value
                Me.RaisePropertyChanged("dthFimLavrat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimLavratSpecified() As Boolean
            Get
                Return Me.dthFimLavratFieldSpecified
            End Get
            Set
                Me.dthFimLavratFieldSpecified = value
                Me.RaisePropertyChanged("dthFimLavratSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, dthInfracao holds Date.MinValue when the element was absent; check
        ''' dthInfracaoSpecified before using it as a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property dthInfracao() As Date
            Get
                Return Me.dthInfracaoField
            End Get
            Set
                Me.dthInfracaoField = value
                Me.RaisePropertyChanged("dthInfracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInfracaoSpecified() As Boolean
            Get
                Return Me.dthInfracaoFieldSpecified
            End Get
            Set
                Me.dthInfracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInfracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here checks that dthIniLavrat comes before dthFimLavrat, or that either follows
        ''' dthInfracao; any ordering rule is left to callers or the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property dthIniLavrat() As Date
            Get
                Return Me.dthIniLavratField
            End Get
            Set
                Me.dthIniLavratField = value
                Me.RaisePropertyChanged("dthIniLavrat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthIniLavratSpecified() As Boolean
            Get
                Return Me.dthIniLavratFieldSpecified
            End Get
            Set
                Me.dthIniLavratFieldSpecified = value
                Me.RaisePropertyChanged("dthIniLavratSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property dthTransmissao() As Date
            Get
                Return Me.dthTransmissaoField
            End Get
            Set
                ' dthTransmissao keeps whatever Kind the caller assigns. For example, Date.Now is
                ' Local and is written with the machine's offset, while Date.UtcNow is written
                ' with a trailing Z.
                Me.dthTransmissaoField = value
                Me.RaisePropertyChanged("dthTransmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthTransmissaoSpecified() As Boolean
            Get
                Return Me.dthTransmissaoFieldSpecified
            End Get
            Set
                Me.dthTransmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthTransmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property equipMed() As String
            Get
                Return Me.equipMedField
            End Get
            Set
                Me.equipMedField = value
                Me.RaisePropertyChanged("equipMed")
            End Set
        End Property
        
        ''' <summary>
        ''' idAgente has Order 25 and no flag. When it is Nothing its element is simply missing, and
        ''' the elements after it keep their relative order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property idAgente() As String
            Get
                Return Me.idAgenteField
            End Get
            Set
                Me.idAgenteField = value
                Me.RaisePropertyChanged("idAgente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26 starts the ind members, which run through indVeic at Order 31. indSituacao at
        ''' Order 30 is the only Short among them; the rest are SByte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property indAssinatAit() As SByte
            Get
                Return Me.indAssinatAitField
            End Get
            Set
                ' The SByte setter only ever receives values from -128 to 127, so the limit takes
                ' effect at the caller's conversion or while the XML is read, never inside this
                ' setter.
                Me.indAssinatAitField = value
                Me.RaisePropertyChanged("indAssinatAit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAssinatAitSpecified() As Boolean
            Get
                Return Me.indAssinatAitFieldSpecified
            End Get
            Set
                Me.indAssinatAitFieldSpecified = value
                Me.RaisePropertyChanged("indAssinatAitSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property indCond() As SByte
            Get
                Return Me.indCondField
            End Get
            Set
                Me.indCondField = value
                Me.RaisePropertyChanged("indCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCondSpecified() As Boolean
            Get
                Return Me.indCondFieldSpecified
            End Get
            Set
                Me.indCondFieldSpecified = value
                Me.RaisePropertyChanged("indCondSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property indEquip() As SByte
            Get
                Return Me.indEquipField
            End Get
            Set
                Me.indEquipField = value
                Me.RaisePropertyChanged("indEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indEquipSpecified() As Boolean
            Get
                Return Me.indEquipFieldSpecified
            End Get
            Set
                Me.indEquipFieldSpecified = value
                Me.RaisePropertyChanged("indEquipSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property indImagem() As SByte
            Get
                Return Me.indImagemField
            End Get
            Set
                ' Setting indImagem changes no other member. listaImagem, qtdImagem and their
                ' flags stay as they were.
                Me.indImagemField = value
                Me.RaisePropertyChanged("indImagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indImagemSpecified() As Boolean
            Get
                Return Me.indImagemFieldSpecified
            End Get
            Set
                Me.indImagemFieldSpecified = value
                Me.RaisePropertyChanged("indImagemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Read indSituacao only together with indSituacaoSpecified; a missing element reads as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property indSituacao() As Short
            Get
                Return Me.indSituacaoField
            End Get
            Set
                Me.indSituacaoField = value
                Me.RaisePropertyChanged("indSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSituacaoSpecified() As Boolean
            Get
                Return Me.indSituacaoFieldSpecified
            End Get
            Set
                Me.indSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("indSituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property indVeic() As SByte
            Get
                Return Me.indVeicField
            End Get
            Set
                Me.indVeicField = value
                Me.RaisePropertyChanged("indVeic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indVeicSpecified() As Boolean
            Get
                Return Me.indVeicFieldSpecified
            End Get
            Set
                Me.indVeicFieldSpecified = value
                Me.RaisePropertyChanged("indVeicSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No relation between limite, medicao and medConsid is checked here; each is sent exactly
        ''' as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property limite() As Double
            Get
                Return Me.limiteField
            End Get
            Set
                Me.limiteField = value
                Me.RaisePropertyChanged("limite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property limiteSpecified() As Boolean
            Get
                Return Me.limiteFieldSpecified
            End Get
            Set
                Me.limiteFieldSpecified = value
                Me.RaisePropertyChanged("limiteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item is written as its own listaImagem element directly inside this record,
        ''' with no wrapper element, between limite and marcaInmetro. IsNullable True makes a
        ''' Nothing item appear as an element with xsi:nil="true". A Nothing array writes no
        ''' listaImagem elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaImagem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=33)>  _
        Public Property listaImagem() As sitTemImagemED()
            Get
                ' The array itself is returned, so changing its items raises no PropertyChanged;
                ' only assigning a new array does.
                Return Me.listaImagemField
            End Get
            Set
                ' Stores the caller's array reference without copying it. If the caller later uses
                ' ReDim, that creates a new array, which this record does not see until it is
                ' assigned again.
                Me.listaImagemField = value
                Me.RaisePropertyChanged("listaImagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property marcaInmetro() As String
            Get
                Return Me.marcaInmetroField
            End Get
            Set
                Me.marcaInmetroField = value
                Me.RaisePropertyChanged("marcaInmetro")
            End Set
        End Property
        
        ''' <summary>
        ''' medConsid at Order 35 comes before medicao at Order 36, so the XML lists these members
        ''' alphabetically, not in any order of measurement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property medConsid() As Double
            Get
                Return Me.medConsidField
            End Get
            Set
                Me.medConsidField = value
                Me.RaisePropertyChanged("medConsid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property medConsidSpecified() As Boolean
            Get
                Return Me.medConsidFieldSpecified
            End Get
            Set
                Me.medConsidFieldSpecified = value
                Me.RaisePropertyChanged("medConsidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A measurement of 0.0 is sent only when medicaoSpecified is True; otherwise the element
        ''' is omitted and the service receives no measurement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property medicao() As Double
            Get
                Return Me.medicaoField
            End Get
            Set
                ' A negative or zero medicao is stored as given. No sign or range rule applies to
                ' any of the Double members.
                Me.medicaoField = value
                Me.RaisePropertyChanged("medicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property medicaoSpecified() As Boolean
            Get
                Return Me.medicaoFieldSpecified
            End Get
            Set
                Me.medicaoFieldSpecified = value
                Me.RaisePropertyChanged("medicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property nomeCond() As String
            Get
                Return Me.nomeCondField
            End Get
            Set
                Me.nomeCondField = value
                Me.RaisePropertyChanged("nomeCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property nomeEmbarc() As String
            Get
                Return Me.nomeEmbarcField
            End Get
            Set
                Me.nomeEmbarcField = value
                Me.RaisePropertyChanged("nomeEmbarc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property nomeTransp() As String
            Get
                Return Me.nomeTranspField
            End Get
            Set
                Me.nomeTranspField = value
                Me.RaisePropertyChanged("nomeTransp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property nroDocCond() As String
            Get
                Return Me.nroDocCondField
            End Get
            Set
                Me.nroDocCondField = value
                Me.RaisePropertyChanged("nroDocCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property nroDocEmbarc() As String
            Get
                Return Me.nroDocEmbarcField
            End Get
            Set
                Me.nroDocEmbarcField = value
                Me.RaisePropertyChanged("nroDocEmbarc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property nroDocTransp() As String
            Get
                Return Me.nroDocTranspField
            End Get
            Set
                Me.nroDocTranspField = value
                Me.RaisePropertyChanged("nroDocTransp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property nroEnd() As Integer
            Get
                Return Me.nroEndField
            End Get
            Set
                ' A negative nroEnd is accepted and sent, because Integer allows it and nothing
                ' here checks it.
                Me.nroEndField = value
                Me.RaisePropertyChanged("nroEnd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroEndSpecified() As Boolean
            Get
                Return Me.nroEndFieldSpecified
            End Get
            Set
                Me.nroEndFieldSpecified = value
                Me.RaisePropertyChanged("nroEndSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property nroInmetro() As String
            Get
                Return Me.nroInmetroField
            End Get
            Set
                Me.nroInmetroField = value
                Me.RaisePropertyChanged("nroInmetro")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntAuto at Order 45 begins five nroInt members, which end at Order 49. Four of them
        ''' are Long; nroIntEquip at Order 46 is the Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property nroIntAuto() As Long
            Get
                Return Me.nroIntAutoField
            End Get
            Set
                Me.nroIntAutoField = value
                Me.RaisePropertyChanged("nroIntAuto")
            End Set
        End Property
        
        ''' <summary>
        ''' An absent element leaves nroIntAuto at 0 with this flag False. Check the flag before
        ''' treating the number as an identifier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoSpecified() As Boolean
            Get
                Return Me.nroIntAutoFieldSpecified
            End Get
            Set
                Me.nroIntAutoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property nroIntLote() As Long
            Get
                Return Me.nroIntLoteField
            End Get
            Set
                Me.nroIntLoteField = value
                Me.RaisePropertyChanged("nroIntLote")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntLoteSpecified() As Boolean
            Get
                Return Me.nroIntLoteFieldSpecified
            End Get
            Set
                Me.nroIntLoteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntLoteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property nroIntSessao() As Long
            Get
                Return Me.nroIntSessaoField
            End Get
            Set
                Me.nroIntSessaoField = value
                Me.RaisePropertyChanged("nroIntSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other identifiers, nroIntSessao stays 0 when its element is missing. Only this
        ''' flag shows whether the service actually sent it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSessaoSpecified() As Boolean
            Get
                Return Me.nroIntSessaoFieldSpecified
            End Get
            Set
                Me.nroIntSessaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSessaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property nroIntTalao() As Long
            Get
                Return Me.nroIntTalaoField
            End Get
            Set
                Me.nroIntTalaoField = value
                Me.RaisePropertyChanged("nroIntTalao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTalaoSpecified() As Boolean
            Get
                Return Me.nroIntTalaoFieldSpecified
            End Get
            Set
                Me.nroIntTalaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTalaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        ''' <summary>
        ''' operAnalise and operLavrat, at Orders 51 and 52, are Long values with flags. They sit
        ''' between the String members nsuAinfr and placaVeic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property operAnalise() As Long
            Get
                Return Me.operAnaliseField
            End Get
            Set
                Me.operAnaliseField = value
                Me.RaisePropertyChanged("operAnalise")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operAnaliseSpecified() As Boolean
            Get
                Return Me.operAnaliseFieldSpecified
            End Get
            Set
                Me.operAnaliseFieldSpecified = value
                Me.RaisePropertyChanged("operAnaliseSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property operLavrat() As Long
            Get
                Return Me.operLavratField
            End Get
            Set
                Me.operLavratField = value
                Me.RaisePropertyChanged("operLavrat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operLavratSpecified() As Boolean
            Get
                Return Me.operLavratFieldSpecified
            End Get
            Set
                Me.operLavratFieldSpecified = value
                Me.RaisePropertyChanged("operLavratSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property placaVeic() As String
            Get
                Return Me.placaVeicField
            End Get
            Set
                Me.placaVeicField = value
                Me.RaisePropertyChanged("placaVeic")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdImagem is not tied to the length of listaImagem; neither is updated from the other. A
        ''' record with qtdImagem = 3 and two images in listaImagem is sent exactly as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property qtdImagem() As Short
            Get
                Return Me.qtdImagemField
            End Get
            Set
                Me.qtdImagemField = value
                Me.RaisePropertyChanged("qtdImagem")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for qtdImagem to be sent, including a count of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdImagemSpecified() As Boolean
            Get
                Return Me.qtdImagemFieldSpecified
            End Get
            Set
                Me.qtdImagemFieldSpecified = value
                Me.RaisePropertyChanged("qtdImagemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separately from qtdImagem; nothing here compares the two counts or updates one from
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property qtdImagemReceb() As Short
            Get
                Return Me.qtdImagemRecebField
            End Get
            Set
                Me.qtdImagemRecebField = value
                Me.RaisePropertyChanged("qtdImagemReceb")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdImagemRecebSpecified() As Boolean
            Get
                Return Me.qtdImagemRecebFieldSpecified
            End Get
            Set
                Me.qtdImagemRecebFieldSpecified = value
                Me.RaisePropertyChanged("qtdImagemRecebSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tipoDocCond at Order 56 starts the five tipo members, which end with tipoMedicao at
        ''' Order 60. Only tipoDocCond is a Short; the other four are SByte.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property tipoDocCond() As Short
            Get
                Return Me.tipoDocCondField
            End Get
            Set
                Me.tipoDocCondField = value
                Me.RaisePropertyChanged("tipoDocCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocCondSpecified() As Boolean
            Get
                Return Me.tipoDocCondFieldSpecified
            End Get
            Set
                Me.tipoDocCondFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocCondSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property tipoDocEmbarc() As SByte
            Get
                Return Me.tipoDocEmbarcField
            End Get
            Set
                Me.tipoDocEmbarcField = value
                Me.RaisePropertyChanged("tipoDocEmbarc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocEmbarcSpecified() As Boolean
            Get
                Return Me.tipoDocEmbarcFieldSpecified
            End Get
            Set
                Me.tipoDocEmbarcFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocEmbarcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property tipoDocTransp() As SByte
            Get
                Return Me.tipoDocTranspField
            End Get
            Set
                Me.tipoDocTranspField = value
                Me.RaisePropertyChanged("tipoDocTransp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoDocTranspSpecified() As Boolean
            Get
                Return Me.tipoDocTranspFieldSpecified
            End Get
            Set
                Me.tipoDocTranspFieldSpecified = value
                Me.RaisePropertyChanged("tipoDocTranspSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property tipoExame() As SByte
            Get
                Return Me.tipoExameField
            End Get
            Set
                Me.tipoExameField = value
                Me.RaisePropertyChanged("tipoExame")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoExameSpecified() As Boolean
            Get
                Return Me.tipoExameFieldSpecified
            End Get
            Set
                Me.tipoExameFieldSpecified = value
                Me.RaisePropertyChanged("tipoExameSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property tipoMedicao() As SByte
            Get
                Return Me.tipoMedicaoField
            End Get
            Set
                Me.tipoMedicaoField = value
                Me.RaisePropertyChanged("tipoMedicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoMedicaoSpecified() As Boolean
            Get
                Return Me.tipoMedicaoFieldSpecified
            End Get
            Set
                Me.tipoMedicaoFieldSpecified = value
                Me.RaisePropertyChanged("tipoMedicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every member from txtCompl at Order 61 to ufDocCond at Order 66 is a String with no
        ''' flag, so whether each one appears depends only on whether it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property txtCompl() As String
            Get
                Return Me.txtComplField
            End Get
            Set
                Me.txtComplField = value
                Me.RaisePropertyChanged("txtCompl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property txtMedidaAdm() As String
            Get
                Return Me.txtMedidaAdmField
            End Get
            Set
                Me.txtMedidaAdmField = value
                Me.RaisePropertyChanged("txtMedidaAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property txtMotivoCanc() As String
            Get
                Return Me.txtMotivoCancField
            End Get
            Set
                Me.txtMotivoCancField = value
                Me.RaisePropertyChanged("txtMotivoCanc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property txtObsMedidaAdm() As String
            Get
                Return Me.txtObsMedidaAdmField
            End Get
            Set
                Me.txtObsMedidaAdmField = value
                Me.RaisePropertyChanged("txtObsMedidaAdm")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 66 is the highest value in the class, so an element added after ufDocCond would
        ''' take 67 and need no other numbers changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property ufDocCond() As String
            Get
                Return Me.ufDocCondField
            End Get
            Set
                ' This is the last setter in the class. PropertyChanged is raised only from
                ' setters, never from getters, so reading any member raises nothing.
                Me.ufDocCondField = value
                Me.RaisePropertyChanged("ufDocCond")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls the setter. When controls are bound
        ''' to this object, set its properties from the UI thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can raise the event for their own properties. A handler
        ''' that throws propagates out of the setter that triggered it, after the field has already
        ''' been changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no subscribers, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
