' Defines two data classes that XmlSerializer turns into XML and back: editalED with 25 ordered
' elements, and documentoArmazenadoED with 18, which nests a whole editalED. Each public property
' becomes an unqualified child element, placed by its Order value. Every value-typed element
' except marcarSegundaVia has a partner Specified flag marked XmlIgnore. The serializer reads that
' flag to decide whether to write the element, and sets it when it reads one. Every setter stores
' the value first and then raises PropertyChanged with the property's name. No setter compares old
' and new values or keeps related members in step.
Option Strict On
Option Explicit On


Namespace GpnAutoInfrWS
    
    ''' <summary>
    ''' XmlType puts the type itself in the service namespace, but each element uses the Unqualified
    ''' form, so its children carry no namespace. DebuggerStepThrough makes the debugger step over
    ''' these accessors, and Serializable also allows runtime binary serialization besides XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0, which looks the same as a real zero, so anoEditalFieldSpecified records
        ''' whether a value is actually present.
        ''' </summary>
        Private anoEditalField As Integer
        
        ''' <summary>
        ''' False on a new object, so anoEdital is left out of the output until a caller or the
        ''' deserializer sets it True.
        ''' </summary>
        Private anoEditalFieldSpecified As Boolean
        
        Private arquivoPublicacaoField As String
        
        Private clientePublicacaoField As String
        
        Private codEditalFormatadoField As String
        
        Private codGddMotGeracaoEditalField As Short
        
        Private codGddMotGeracaoEditalFieldSpecified As Boolean
        
        Private codGddSituacEditalField As Short
        
        Private codGddSituacEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one and the strings need no Specified flag, because
        ''' XmlSerializer leaves out the element when the reference is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds Date.MinValue until it is set or read from XML; test dataFimSpecified rather than
        ''' comparing against that default.
        ''' </summary>
        Private dataFimField As Date
        
        Private dataFimFieldSpecified As Boolean
        
        Private dataInicioField As Date
        
        Private dataInicioFieldSpecified As Boolean
        
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthConfirmacaoField As Date
        
        Private dthConfirmacaoFieldSpecified As Boolean
        
        Private dthEnvioPublicacaoField As Date
        
        Private dthEnvioPublicacaoFieldSpecified As Boolean
        
        Private dthGeracaoField As Date
        
        Private dthGeracaoFieldSpecified As Boolean
        
        Private dthPublicacaoField As Date
        
        Private dthPublicacaoFieldSpecified As Boolean
        
        Private localPublicacaoField As String
        
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' The setter stores this array reference exactly as it is given, without copying it or
        ''' looking at its items.
        ''' </summary>
        Private processoPenalidadeListaField() As processoPenalidadeED
        
        Private qtdGeradaField As Integer
        
        Private qtdGeradaFieldSpecified As Boolean
        
        Private qtdResumidaProcessosField As Integer
        
        Private qtdResumidaProcessosFieldSpecified As Boolean
        
        Private seqEditalField As Integer
        
        Private seqEditalFieldSpecified As Boolean
        
        Private siglaSistemaField As String
        
        ''' <summary>
        ''' Defaults to False. If situacaoAtualFieldSpecified is also False, nothing is written, so
        ''' a receiver cannot tell an explicit False from an absent value.
        ''' </summary>
        Private situacaoAtualField As Boolean
        
        Private situacaoAtualFieldSpecified As Boolean
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Order 0 puts this element first; the values run from 0 to 24 without gaps. XmlSerializer
        ''' refuses a type where only some elements carry Order, so any new element needs one, and
        ''' its place in the sequence changes the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoEdital() As Integer
            Get
                Return Me.anoEditalField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' anoEdital sees the new value. Reversing these two lines would give listeners the
                ' old value.
                Me.anoEditalField = value
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer matches the name pattern member plus Specified: it writes anoEdital only
        ''' while this is True, and sets it True after reading an anoEdital element. Example:
        ''' anoEdital = 5 with this flag left False produces no anoEdital element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoEditalSpecified() As Boolean
            Get
                Return Me.anoEditalFieldSpecified
            End Get
            Set
                Me.anoEditalFieldSpecified = value
                ' The flag raises its own notification, so assigning a value and then its flag
                ' fires two PropertyChanged events.
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements have no Specified partner: a Nothing value is omitted from the output
        ''' instead of being written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arquivoPublicacao() As String
            Get
                Return Me.arquivoPublicacaoField
            End Get
            Set
                Me.arquivoPublicacaoField = value
                Me.RaisePropertyChanged("arquivoPublicacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clientePublicacao() As String
            Get
                Return Me.clientePublicacaoField
            End Get
            Set
                Me.clientePublicacaoField = value
                Me.RaisePropertyChanged("clientePublicacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The text is stored exactly as given; this class does no formatting or validation, so any
        ''' format rule must be enforced elsewhere.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codEditalFormatado() As String
            Get
                Return Me.codEditalFormatadoField
            End Get
            Set
                Me.codEditalFormatadoField = value
                Me.RaisePropertyChanged("codEditalFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Short covers only -32768 to 32767. An incoming element outside that range makes
        ''' deserialization throw instead of storing a wrapped value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddMotGeracaoEdital() As Short
            Get
                Return Me.codGddMotGeracaoEditalField
            End Get
            Set
                Me.codGddMotGeracaoEditalField = value
                Me.RaisePropertyChanged("codGddMotGeracaoEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every Specified flag here, it must be set True by the caller; assigning
        ''' codGddMotGeracaoEdital does not set it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotGeracaoEditalSpecified() As Boolean
            Get
                Return Me.codGddMotGeracaoEditalFieldSpecified
            End Get
            Set
                Me.codGddMotGeracaoEditalFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotGeracaoEditalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddSituacEdital() As Short
            Get
                Return Me.codGddSituacEditalField
            End Get
            Set
                Me.codGddSituacEditalField = value
                Me.RaisePropertyChanged("codGddSituacEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, False means the codGddSituacEdital element was absent and the
        ''' property still holds 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacEditalSpecified() As Boolean
            Get
                Return Me.codGddSituacEditalFieldSpecified
            End Get
            Set
                Me.codGddSituacEditalFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a nested element at Order 6. The layout of its children comes from the
        ''' sessionED type, not from this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' With no DataType set, XmlSerializer writes Date as xs:dateTime text with a time part, so
        ''' a value meant as a plain day is still sent with a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataFim() As Date
            Get
                Return Me.dataFimField
            End Get
            Set
                Me.dataFimField = value
                Me.RaisePropertyChanged("dataFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for dataFim to be sent. After reading, False means the element was absent
        ''' and dataFim holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFimSpecified() As Boolean
            Get
                Return Me.dataFimFieldSpecified
            End Get
            Set
                Me.dataFimFieldSpecified = value
                Me.RaisePropertyChanged("dataFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing links dataInicio to dataFim: neither setter checks which comes first, so any
        ''' ordering rule is left to the caller or the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dataInicio() As Date
            Get
                Return Me.dataInicioField
            End Get
            Set
                Me.dataInicioField = value
                Me.RaisePropertyChanged("dataInicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSpecified() As Boolean
            Get
                Return Me.dataInicioFieldSpecified
            End Get
            Set
                Me.dataInicioFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other dth dates, this value is only sent when its Specified flag is True, and
        ''' the setter takes any Date, including Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to False while dthCancelamento keeps a value drops the element from the
        ''' next serialization but leaves the stored date untouched.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthConfirmacao() As Date
            Get
                Return Me.dthConfirmacaoField
            End Get
            Set
                Me.dthConfirmacaoField = value
                Me.RaisePropertyChanged("dthConfirmacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthConfirmacaoSpecified() As Boolean
            Get
                Return Me.dthConfirmacaoFieldSpecified
            End Get
            Set
                Me.dthConfirmacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthConfirmacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 puts this element between dthConfirmacao and dthGeracao; reordering these dates
        ''' changes the element sequence the receiver sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthEnvioPublicacao() As Date
            Get
                Return Me.dthEnvioPublicacaoField
            End Get
            Set
                Me.dthEnvioPublicacaoField = value
                Me.RaisePropertyChanged("dthEnvioPublicacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEnvioPublicacaoSpecified() As Boolean
            Get
                Return Me.dthEnvioPublicacaoFieldSpecified
            End Get
            Set
                Me.dthEnvioPublicacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEnvioPublicacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date values are stored with their Kind unchanged, and the serializer uses that Kind when
        ''' it writes the time offset, so local and UTC values produce different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dthGeracao() As Date
            Get
                Return Me.dthGeracaoField
            End Get
            Set
                Me.dthGeracaoField = value
                Me.RaisePropertyChanged("dthGeracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthGeracaoSpecified() As Boolean
            Get
                Return Me.dthGeracaoFieldSpecified
            End Get
            Set
                Me.dthGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthGeracaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthPublicacao() As Date
            Get
                Return Me.dthPublicacaoField
            End Get
            Set
                Me.dthPublicacaoField = value
                Me.RaisePropertyChanged("dthPublicacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPublicacaoSpecified() As Boolean
            Get
                Return Me.dthPublicacaoFieldSpecified
            End Get
            Set
                Me.dthPublicacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthPublicacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing; the setter keeps whatever string it receives without trimming it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property localPublicacao() As String
            Get
                Return Me.localPublicacaoField
            End Get
            Set
                Me.localPublicacaoField = value
                Me.RaisePropertyChanged("localPublicacao")
            End Set
        End Property
        
        ''' <summary>
        ''' An element with this same name appears in documentoArmazenadoED next to a whole
        ''' editalED; neither class copies one value into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True by the deserializer only when an nroIntEdital element is present, so a record
        ''' without one reads as 0 with this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This number and the tipoDocumentoED object at Order 24 are separate elements; setting
        ''' one does not update the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text, stored as given; omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement is used instead of XmlArray, so each array item becomes its own sibling
        ''' processoPenalidadeLista element with no wrapping list element. IsNullable True writes a
        ''' Nothing item as an element marked xsi:nil. Example: a three-item array yields three
        ''' consecutive elements between observacao and qtdGerada, and a Nothing or empty array
        ''' yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                Return Me.processoPenalidadeListaField
            End Get
            Set
                ' PropertyChanged fires only when the whole array is replaced. Changing one of its
                ' items in place raises nothing, because the object keeps the caller's array.
                Me.processoPenalidadeListaField = value
                Me.RaisePropertyChanged("processoPenalidadeLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer allows up to 2147483647. No check ties this count to the length of
        ''' processoPenalidadeLista, so the two can disagree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property qtdGerada() As Integer
            Get
                Return Me.qtdGeradaField
            End Get
            Set
                Me.qtdGeradaField = value
                Me.RaisePropertyChanged("qtdGerada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdGeradaSpecified() As Boolean
            Get
                Return Me.qtdGeradaFieldSpecified
            End Get
            Set
                Me.qtdGeradaFieldSpecified = value
                Me.RaisePropertyChanged("qtdGeradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and sent separately from qtdGerada; the setters keep no relation between the two
        ''' counts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property qtdResumidaProcessos() As Integer
            Get
                Return Me.qtdResumidaProcessosField
            End Get
            Set
                Me.qtdResumidaProcessosField = value
                Me.RaisePropertyChanged("qtdResumidaProcessos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdResumidaProcessosSpecified() As Boolean
            Get
                Return Me.qtdResumidaProcessosFieldSpecified
            End Get
            Set
                Me.qtdResumidaProcessosFieldSpecified = value
                Me.RaisePropertyChanged("qtdResumidaProcessosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same Specified pattern: seqEditalSpecified must be True for the number to be
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property seqEdital() As Integer
            Get
                Return Me.seqEditalField
            End Get
            Set
                Me.seqEditalField = value
                Me.RaisePropertyChanged("seqEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqEditalSpecified() As Boolean
            Get
                Return Me.seqEditalFieldSpecified
            End Get
            Set
                Me.seqEditalFieldSpecified = value
                Me.RaisePropertyChanged("seqEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at Order 22; omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property siglaSistema() As String
            Get
                Return Me.siglaSistemaField
            End Get
            Set
                Me.siglaSistemaField = value
                Me.RaisePropertyChanged("siglaSistema")
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean with its own Specified flag, so unlike marcarSegundaVia in
        ''' documentoArmazenadoED it can be left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property situacaoAtual() As Boolean
            Get
                Return Me.situacaoAtualField
            End Get
            Set
                Me.situacaoAtualField = value
                Me.RaisePropertyChanged("situacaoAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoAtualSpecified() As Boolean
            Get
                Return Me.situacaoAtualFieldSpecified
            End Get
            Set
                Me.situacaoAtualFieldSpecified = value
                Me.RaisePropertyChanged("situacaoAtualSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24 makes this the last element. The property has the same name as its type, which
        ''' VB allows, and the element is named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' This event lets data binding refresh whenever any property changes, including the
        ''' Specified flags, because every setter raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notices for its own properties. Each setter
        ''' passes its name as a string literal, so renaming a property without also changing its
        ''' literal sends listeners the wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects filled by the
            ' deserializer raise notices without effect. Handlers run on the setter's thread; an
            ' exception from a handler leaves the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same serialization setup as editalED. It nests an editalED and an
    ''' informacaoPostalED as child elements, so serializing one document also serializes those
    ''' objects under their own Specified rules.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class documentoArmazenadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short backing value; codGddSitDocArmazenadoFieldSpecified decides whether it is sent.
        ''' </summary>
        Private codGddSitDocArmazenadoField As Short
        
        Private codGddSitDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A 64-bit Long, wider than the Integer identifiers below; narrowing it to Integer would
        ''' overflow for values above 2147483647.
        ''' </summary>
        Private codUsuImpField As Long
        
        Private codUsuImpFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private dthExclusaoField As Date
        
        Private dthExclusaoFieldSpecified As Boolean
        
        Private dthImpField As Date
        
        Private dthImpFieldSpecified As Boolean
        
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        Private dthSubstituicaoField As Date
        
        Private dthSubstituicaoFieldSpecified As Boolean
        
        Private editalEDField As editalED
        
        Private idRepositorioField As Long
        
        Private idRepositorioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text rather than Boolean, so whatever the service sends is stored unchanged and
        ''' is left out when Nothing.
        ''' </summary>
        Private indImpressoField As String
        
        Private informacaoPostalEDField As informacaoPostalED
        
        ''' <summary>
        ''' Has no Specified partner, so it is always written: a new object sends False instead of
        ''' omitting the element, and a missing element on reading leaves False.
        ''' </summary>
        Private marcarSegundaViaField As Boolean
        
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        Private nroIntInfPostalField As Integer
        
        Private nroIntInfPostalFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaOrgImpField As String
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Order 0 puts this element first; the values run from 0 to 17 without gaps, and the same
        ''' all-or-none rule on Order applies as in editalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddSitDocArmazenado() As Short
            Get
                Return Me.codGddSitDocArmazenadoField
            End Get
            Set
                Me.codGddSitDocArmazenadoField = value
                Me.RaisePropertyChanged("codGddSitDocArmazenado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSitDocArmazenadoSpecified() As Boolean
            Get
                Return Me.codGddSitDocArmazenadoFieldSpecified
            End Get
            Set
                Me.codGddSitDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when codUsuImpSpecified is True; 0 with the flag False means absent, not user
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codUsuImp() As Long
            Get
                Return Me.codUsuImpField
            End Get
            Set
                Me.codUsuImpField = value
                Me.RaisePropertyChanged("codUsuImp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuImpSpecified() As Boolean
            Get
                Return Me.codUsuImpFieldSpecified
            End Get
            Set
                Me.codUsuImpFieldSpecified = value
                Me.RaisePropertyChanged("codUsuImpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 2. Its contents come from the sessionED type, and the setter stores
        ''' whatever it is given, Nothing included.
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
        
        ''' <summary>
        ''' The dth dates here follow the editalED pattern: each needs its Specified flag True to be
        ''' sent, and each defaults to Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthExclusao() As Date
            Get
                Return Me.dthExclusaoField
            End Get
            Set
                Me.dthExclusaoField = value
                Me.RaisePropertyChanged("dthExclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthExclusaoSpecified() As Boolean
            Get
                Return Me.dthExclusaoFieldSpecified
            End Get
            Set
                Me.dthExclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthExclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here links dthImp to indImpresso or codUsuImp; each is set and sent on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthImp() As Date
            Get
                Return Me.dthImpField
            End Get
            Set
                Me.dthImpField = value
                Me.RaisePropertyChanged("dthImp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpSpecified() As Boolean
            Get
                Return Me.dthImpFieldSpecified
            End Get
            Set
                Me.dthImpFieldSpecified = value
                Me.RaisePropertyChanged("dthImpSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 6, after dthInclusao and before the nested editalED; moving it changes
        ''' the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthSubstituicao() As Date
            Get
                Return Me.dthSubstituicaoField
            End Get
            Set
                Me.dthSubstituicaoField = value
                Me.RaisePropertyChanged("dthSubstituicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSubstituicaoSpecified() As Boolean
            Get
                Return Me.dthSubstituicaoFieldSpecified
            End Get
            Set
                Me.dthSubstituicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSubstituicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the reference it is given. PropertyChanged fires here only when the whole object
        ''' is replaced, because this class does not subscribe to the nested editalED's own
        ''' PropertyChanged event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property editalED() As editalED
            Get
                Return Me.editalEDField
            End Get
            Set
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property
        
        ''' <summary>
        ''' A 64-bit identifier with its own Specified flag; 0 with idRepositorioSpecified False
        ''' means absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property idRepositorio() As Long
            Get
                Return Me.idRepositorioField
            End Get
            Set
                Me.idRepositorioField = value
                Me.RaisePropertyChanged("idRepositorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idRepositorioSpecified() As Boolean
            Get
                Return Me.idRepositorioFieldSpecified
            End Get
            Set
                Me.idRepositorioFieldSpecified = value
                Me.RaisePropertyChanged("idRepositorioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object at Order 10, while the number nroIntInfPostal at Order 14 is a separate
        ''' element; setting one leaves the other unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written on every serialization, since no Specified property exists for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property marcarSegundaVia() As Boolean
            Get
                Return Me.marcarSegundaViaField
            End Get
            Set
                Me.marcarSegundaViaField = value
                Me.RaisePropertyChanged("marcarSegundaVia")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the Specified pattern: nroIntDocArmazenadoSpecified must be True for the number
        ''' to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of editalED.nroIntEdital inside the nested object; the two can differ, and
        ''' both are serialized as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEditalSpecified() As Boolean
            Get
                Return Me.nroIntEditalFieldSpecified
            End Get
            Set
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from the tipoDocumentoED object at Order 17, just as the same pair is in
        ''' editalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at Order 16; omitted when Nothing and stored without checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property siglaOrgImp() As String
            Get
                Return Me.siglaOrgImpField
            End Get
            Set
                Me.siglaOrgImpField = value
                Me.RaisePropertyChanged("siglaOrgImp")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17 makes this the last element. The property has the same name as its type, as in
        ''' editalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' This event follows the same contract as in editalED: it fires after every setter,
        ''' including those of the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously after the field has been assigned. With no handler attached it
            ' does nothing, so deserialization triggers no side effects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
