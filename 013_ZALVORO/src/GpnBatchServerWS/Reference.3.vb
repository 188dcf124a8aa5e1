' Defines the XML data types sent to and received from a batch web service: an edital record, its
' document type, and the request and response wrappers for the geraRequerimentosGpd operation.
' XmlSerializer maps each public property to an unqualified child element, in the sequence fixed
' by its Order value, and uses the namespace declared on each type. Each value-typed property
' except situacaoAtual is paired with an XmlIgnore'd "Specified" flag; situacaoAtual shares its
' flag with its own Boolean value. That flag decides whether the element is written and reports
' whether it was present when read. Every property setter stores the value and then raises
' PropertyChanged with the property's name, so bound views refresh. Assigning a value and its flag
' are two separate calls, each with its own notification. editalED nests a tipoDocumentoED and an
' array of processoPenalidadeED, and the request wrapper carries one processoPenalidadeED as arg0.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnBatchServerWS
    
    ''' <summary>
    ''' The Namespace in XmlType is the XML namespace the serializer associates with editalED and is
    ''' compared as an exact string. Serializable allows runtime serialization of the fields, and
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer backing value, 0 until assigned. Because 0 is also what an absent element leaves
        ''' behind, only anoEditalFieldSpecified tells a real 0 from a missing one.
        ''' </summary>
        Private anoEditalField As Integer
        
        ''' <summary>
        ''' Starts False on every new instance. If anoEdital is set to 5 and this flag stays False,
        ''' the serializer writes no anoEdital element at all. After a read, the flag is True only
        ''' when the element was present.
        ''' </summary>
        Private anoEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members carry no Specified flag. Nothing omits the element on write, while an
        ''' empty string produces an empty element, so the two are distinct on the wire.
        ''' </summary>
        Private arquivoPublicacaoField As String
        
        Private clientePublicacaoField As String
        
        Private codEditalFormatadoField As String
        
        ''' <summary>
        ''' Short code value. An incoming number outside -32768..32767 cannot be stored here, so
        ''' deserialization of the whole object fails rather than truncating.
        ''' </summary>
        Private codGddMotGeracaoEditalField As Short
        
        Private codGddMotGeracaoEditalFieldSpecified As Boolean
        
        Private codGddSituacEditalField As Short
        
        Private codGddSituacEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a nested session object, with no Specified flag. Nothing omits the
        ''' dadosSessao element, and a present element is read through sessionED's own mapping.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date members default to Date.MinValue. That value is what a reader sees when
        ''' dataFimFieldSpecified is False, so check the flag rather than comparing dates.
        ''' </summary>
        Private dataFimField As Date
        
        Private dataFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has the same value-plus-flag pairing as dataFim. Nothing in this class checks that
        ''' dataInicio precedes dataFim.
        ''' </summary>
        Private dataInicioField As Date
        
        Private dataInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' The dth* Date fields from here on follow the same pairing. A deserialized edital with a
        ''' False flag keeps Date.MinValue in the matching field.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain string with no flag, written only when not Nothing.
        ''' </summary>
        Private localPublicacaoField As String
        
        ''' <summary>
        ''' Integer with its own flag. nroIntEdital and seqEdital are independent values that no
        ''' code here keeps in step.
        ''' </summary>
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Separate from tipoDocumentoED.nroIntTipoDocumento on the nested object. Setting one does
        ''' not update the other.
        ''' </summary>
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Array of nested entries. On write, both Nothing and a zero-length array produce no
        ''' processoPenalidadeLista elements, so a receiver cannot tell them apart.
        ''' </summary>
        Private processoPenalidadeListaField() As processoPenalidadeED
        
        ''' <summary>
        ''' qtdGerada and qtdResumidaProcessos are counts stored as given. No code here ties them to
        ''' the length of processoPenalidadeListaField.
        ''' </summary>
        Private qtdGeradaField As Integer
        
        Private qtdGeradaFieldSpecified As Boolean
        
        Private qtdResumidaProcessosField As Integer
        
        Private qtdResumidaProcessosFieldSpecified As Boolean
        
        Private seqEditalField As Integer
        
        Private seqEditalFieldSpecified As Boolean
        
        Private siglaSistemaField As String
        
        ''' <summary>
        ''' Boolean with a flag. A stored False and an absent element both read back as False, so
        ''' situacaoAtualFieldSpecified is the only way to tell them apart.
        ''' </summary>
        Private situacaoAtualField As Boolean
        
        Private situacaoAtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested document-type object with no flag. Nothing omits the element.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Order 0 through 24 fixes the element sequence for editalED. Once any member carries
        ''' Order, XmlSerializer requires every serialized member to carry one, so a new property
        ''' needs its own number consistent with the schema. Unqualified writes the child without a
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoEdital() As Integer
            Get
                ' Returns the stored value unchanged, with no validation or defaulting.
                Return Me.anoEditalField
            End Get
            Set
                ' Assignment happens before notification, so a handler that reads anoEdital inside
                ' PropertyChanged already sees the new value.
                Me.anoEditalField = value
                ' Raised even when the new value equals the old one, because the setter makes no
                ' comparison.
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer links it to
        ''' anoEdital purely by the "&lt;name&gt;Specified" naming pattern, so renaming either
        ''' property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoEditalSpecified() As Boolean
            Get
                Return Me.anoEditalFieldSpecified
            End Get
            Set
                ' Only the flag changes here. anoEdital keeps whatever value it had, which is
                ' still written if the flag becomes True.
                Me.anoEditalFieldSpecified = value
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' First string element after anoEdital. Order 1 places it second on the wire.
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
        ''' Short-typed code serialized as a number. codGddMotGeracaoEditalSpecified must be True
        ''' for it to be sent.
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
        
        ''' <summary>
        ''' A second Short code with its own independent flag. No rule here relates it to
        ''' codGddMotGeracaoEdital.
        ''' </summary>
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
        ''' Replacing the reference raises one notification. Changes made inside the nested
        ''' sessionED raise nothing on editalED.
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
        ''' Written as an XML dateTime. The Kind of the assigned Date determines whether a zone
        ''' suffix appears, so Local, Utc and Unspecified values of the same clock time serialize
        ''' differently.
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
        ''' Must be set True alongside dataFim for the end date to be sent. The setter does not do
        ''' it automatically.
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
        ''' With the flag False, a cancellation time assigned here stays local and never reaches the
        ''' service.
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
        ''' Same rule as the other dth* members: the value travels only when
        ''' dthEnvioPublicacaoSpecified is True.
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
        
        ''' <summary>
        ''' Last of the dth* members. Order 13 puts it directly before localPublicacao.
        ''' </summary>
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
        ''' String element at Order 14, sent whenever it is not Nothing.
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
        ''' Order 15. A caller that builds an edital to send must set nroIntEditalSpecified as well,
        ''' or the number is dropped.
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
        ''' Order 16 integer with a flag, read and written without any check against the nested
        ''' document type.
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
        ''' Free-text string. An empty string still produces an element, while Nothing suppresses
        ''' it.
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
        ''' An array with XmlElement has no wrapper element: each entry becomes a sibling
        ''' processoPenalidadeLista element. IsNullable lets a Nothing entry be written as an
        ''' element marked xsi:nil. For example, a three-item array whose middle item is Nothing
        ''' yields three elements, the second nil, so positions are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                Return Me.processoPenalidadeListaField
            End Get
            Set
                ' Stores the array reference the caller passed in. Later changes to its entries
                ' raise no notification, because only reassignment reaches this setter.
                Me.processoPenalidadeListaField = value
                Me.RaisePropertyChanged("processoPenalidadeLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Count stored as given. Sent only with qtdGeradaSpecified True, and read back as 0 when
        ''' the element is absent.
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
        ''' Another stored count. Nothing recomputes it from processoPenalidadeLista.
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
        ''' Order 21 integer with a flag. No range is enforced, so negative numbers pass through.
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
        ''' String at Order 22 with no flag.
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
        ''' Boolean element written as true or false when situacaoAtualSpecified is True.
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
        ''' The property shares its name with its type. VB resolves the name as the class in type
        ''' positions and as the property elsewhere, so both compile inside editalED.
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
        ''' When no handler is attached, RaiseEvent does nothing. Attached handlers run
        ''' synchronously inside the setter that triggered them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Used by every setter in editalED. It passes only the property name, not the old or new
        ''' value, and is Protected so a derived class can raise the same notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The same namespace string as editalED, so both types are read and written under one schema
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tipoDocumentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer event code with a flag, defaulting to 0 when absent.
        ''' </summary>
        Private codEventoField As Integer
        
        Private codEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short notification-type code. Values outside the Short range make deserialization fail.
        ''' </summary>
        Private codGddTipoNotifField As Short
        
        Private codGddTipoNotifFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference member with no flag. Nothing omits the controlePropriedades element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Held separately from editalED.dadosSessao. Nothing in these classes links the two
        ''' references.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Date with a flag. When dtInicioGeracaoFieldSpecified is False after a read, the field
        ''' holds Date.MinValue.
        ''' </summary>
        Private dtInicioGeracaoField As Date
        
        Private dtInicioGeracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a flag, read as 0 when absent.
        ''' </summary>
        Private folhaField As Integer
        
        Private folhaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* members are plain strings. This class does not restrict their content, and any
        ''' value, including an empty string, is sent as given, while Nothing omits the element.
        ''' </summary>
        Private indArField As String
        
        Private indArmazenarField As String
        
        Private indAtivoField As String
        
        Private indEbctField As String
        
        Private indEditalField As String
        
        Private indImpressoField As String
        
        Private indOficioField As String
        
        ''' <summary>
        ''' Integer with a flag. No consistency with indArmazenar is checked here.
        ''' </summary>
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with a flag. It can differ from editalED.nroIntTipoDoc, since nothing
        ''' synchronizes them.
        ''' </summary>
        Private nroIntTipoDocumentoField As Integer
        
        Private nroIntTipoDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Ordering value stored as given. This class sorts nothing, and an absent element reads as
        ''' 0 with the flag False.
        ''' </summary>
        Private ordemVisualizacaoField As Integer
        
        Private ordemVisualizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element of tipoDocumentoED at Order 17, with no flag.
        ''' </summary>
        Private siglaField As String
        
        ''' <summary>
        ''' Order 0 through 17 sets tipoDocumentoED's element sequence. As in editalED, every
        ''' serialized member needs a number once any has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set
                Me.codEventoField = value
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short code at Order 1. It is sent only with codGddTipoNotifSpecified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoNotif() As Short
            Get
                Return Me.codGddTipoNotifField
            End Get
            Set
                Me.codGddTipoNotifField = value
                Me.RaisePropertyChanged("codGddTipoNotif")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoNotifSpecified() As Boolean
            Get
                Return Me.codGddTipoNotifFieldSpecified
            End Get
            Set
                Me.codGddTipoNotifFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoNotifSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reassigning raises one notification. Changes inside the nested object are not reported
        ''' here.
        ''' </summary>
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
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Date element written in dateTime form. The Kind of the stored value controls any zone
        ''' suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicioGeracao() As Date
            Get
                Return Me.dtInicioGeracaoField
            End Get
            Set
                Me.dtInicioGeracaoField = value
                Me.RaisePropertyChanged("dtInicioGeracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioGeracaoSpecified() As Boolean
            Get
                Return Me.dtInicioGeracaoFieldSpecified
            End Get
            Set
                Me.dtInicioGeracaoFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioGeracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 integer. It is omitted unless folhaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property folha() As Integer
            Get
                Return Me.folhaField
            End Get
            Set
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' First of the consecutive string indicator elements, ordered 7 through 13.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAr() As String
            Get
                Return Me.indArField
            End Get
            Set
                Me.indArField = value
                Me.RaisePropertyChanged("indAr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indArmazenar() As String
            Get
                Return Me.indArmazenarField
            End Get
            Set
                Me.indArmazenarField = value
                Me.RaisePropertyChanged("indArmazenar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indEbct() As String
            Get
                Return Me.indEbctField
            End Get
            Set
                Me.indEbctField = value
                Me.RaisePropertyChanged("indEbct")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indEdital() As String
            Get
                Return Me.indEditalField
            End Get
            Set
                Me.indEditalField = value
                Me.RaisePropertyChanged("indEdital")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indOficio() As String
            Get
                Return Me.indOficioField
            End Get
            Set
                Me.indOficioField = value
                Me.RaisePropertyChanged("indOficio")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14 integer with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDocumento() As Integer
            Get
                Return Me.nroIntTipoDocumentoField
            End Get
            Set
                Me.nroIntTipoDocumentoField = value
                Me.RaisePropertyChanged("nroIntTipoDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDocumentoSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocumentoFieldSpecified
            End Get
            Set
                Me.nroIntTipoDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16 integer paired with ordemVisualizacaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property ordemVisualizacao() As Integer
            Get
                Return Me.ordemVisualizacaoField
            End Get
            Set
                Me.ordemVisualizacaoField = value
                Me.RaisePropertyChanged("ordemVisualizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ordemVisualizacaoSpecified() As Boolean
            Get
                Return Me.ordemVisualizacaoFieldSpecified
            End Get
            Set
                Me.ordemVisualizacaoFieldSpecified = value
                Me.RaisePropertyChanged("ordemVisualizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously in each setter. With none attached, raising the event has no
        ''' effect.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new event-args object on each call, carrying only the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The response type for geraRequerimentosGpd declares no properties, so it serializes as an
    ''' empty element. On read, any child elements the service sends are skipped rather than stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class geraRequerimentosGpdResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for the geraRequerimentosGpd operation. Its single child element, arg0,
    ''' carries the entry being submitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class geraRequerimentosGpd
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference with no flag. Nothing omits arg0 from the request entirely.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        ''' <summary>
        ''' Order 0 is the only position used. Adding a member requires its own Order number
        ''' matching the position the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given. Later changes inside the processoPenalidadeED
                ' raise no notification on this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, RaiseEvent does nothing. Otherwise handlers run synchronously
        ''' when arg0 is assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The only caller is the arg0 setter. It passes just the property name, matching the other
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
