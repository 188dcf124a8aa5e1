' Holds one edital record as a plain data object that XmlSerializer maps to and from XML in the
' namespace declared on the class, with editalArqPublicacaoED registered as an extra known type.
' Each value lives in a private backing field behind a property whose setter stores the value and
' then calls RaisePropertyChanged, so bound listeners see every assignment. Value-type members are
' paired with an XmlIgnore'd Specified flag that the serializer checks when writing and sets when
' reading. Reference members have no flag and are left out by being Nothing. Element order in the
' XML follows the Order numbers 0 to 24, not the order of the fields.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnEditalWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(editalArqPublicacaoED))>  _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for anoEdital. Like each Integer, Short, Date and Boolean field here, it
        ''' starts at its type's default (0 for Integer). It is written to XML only when its paired
        ''' Specified flag is True, so the value alone never decides that.
        ''' </summary>
        Private anoEditalField As Integer
        
        ''' <summary>
        ''' Presence flag for anoEdital. XmlSerializer follows the &lt;Name&gt;Specified convention:
        ''' when writing, it emits the element only if this flag is True, and when reading, it sets
        ''' the flag True once the element is found. Example: anoEdital = 7 with this left False
        ''' produces no anoEdital element at all.
        ''' </summary>
        Private anoEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner. A Nothing value makes the serializer skip the
        ''' element, while an empty string still writes an empty element.
        ''' </summary>
        Private arquivoPublicacaoField As String
        
        Private clientePublicacaoField As String
        
        Private codEditalFormatadoField As String
        
        ''' <summary>
        ''' Short, so it holds only -32768 to 32767. When reading, element text outside that range
        ''' makes deserialization fail instead of being truncated.
        ''' </summary>
        Private codGddMotGeracaoEditalField As Short
        
        Private codGddMotGeracaoEditalFieldSpecified As Boolean
        
        Private codGddSituacEditalField As Short
        
        Private codGddSituacEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested sessionED object, serialized as a child element. When it is Nothing the element
        ''' is omitted, and when the element is absent on reading it stays Nothing, so callers must
        ''' check for Nothing before using it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' If dataFimSpecified is False after reading, this still holds Date's default value rather
        ''' than a meaningful time, so check the flag before trusting it. Dates are written as
        ''' xs:dateTime text, including the time of day.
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
        
        ''' <summary>
        ''' The dth* fields use the same Date-plus-flag pairing. Each flag is independent, so one
        ''' timestamp may be present while another is absent.
        ''' </summary>
        Private dthGeracaoField As Date
        
        Private dthGeracaoFieldSpecified As Boolean
        
        Private dthPublicacaoField As Date
        
        Private dthPublicacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' localPublicacao, clientePublicacao and arquivoPublicacao are independent strings. None
        ''' is derived from another or checked against the others.
        ''' </summary>
        Private localPublicacaoField As String
        
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private observacaoField As String
        
        ''' <summary>
        ''' Array of processoPenalidadeED items. Because the property uses XmlElement rather than
        ''' XmlArray, each item is written as its own repeated processoPenalidadeLista element with
        ''' no wrapping element. A Nothing array writes none.
        ''' </summary>
        Private processoPenalidadeListaField() As processoPenalidadeED
        
        ''' <summary>
        ''' Counts are plain Integers with no range check, so negative values are stored and written
        ''' exactly as given.
        ''' </summary>
        Private qtdGeradaField As Integer
        
        Private qtdGeradaFieldSpecified As Boolean
        
        Private qtdResumidaProcessosField As Integer
        
        Private qtdResumidaProcessosFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqEdital and nroIntEdital are separate Integers, each with its own flag. Setting one
        ''' flag does not imply the other.
        ''' </summary>
        Private seqEditalField As Integer
        
        Private seqEditalFieldSpecified As Boolean
        
        Private siglaSistemaField As String
        
        ''' <summary>
        ''' Boolean with its own Specified flag, so three states can be expressed: absent, False and
        ''' True. situacaoAtual = True with the flag left False still writes nothing.
        ''' </summary>
        Private situacaoAtualField As Boolean
        
        Private situacaoAtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested tipoDocumentoED object, and the property has the same name as the type, which VB
        ''' allows. Like the other references, it is omitted when Nothing.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoEdital() As Integer
            Get
                ' Getters return the backing field as stored. Nothing is computed, defaulted or
                ' validated on read.
                Return Me.anoEditalField
            End Get
            Set
                ' No equality check comes before the notification, so assigning the same value
                ' again still raises PropertyChanged. XmlSerializer also goes through this setter
                ' while reading, so deserializing fires one event per element it reads.
                Me.anoEditalField = value
                ' The property name is passed as literal text, so a listener filtering by name
                ' must match this exact string, including case.
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoEditalSpecified() As Boolean
            Get
                ' Reads only the flag. It says nothing about whether anoEdital holds a value other
                ' than its default.
                Return Me.anoEditalFieldSpecified
            End Get
            Set
                ' Changing a Specified flag raises its own notification, separate from the
                ' value's. Setting both the value and its flag therefore raises two events, in
                ' whatever order the caller assigns them.
                Me.anoEditalFieldSpecified = value
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arquivoPublicacao() As String
            Get
                Return Me.arquivoPublicacaoField
            End Get
            Set
                ' The string is stored as given. No trimming, length check or format check happens
                ' here.
                Me.arquivoPublicacaoField = value
                Me.RaisePropertyChanged("arquivoPublicacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddMotGeracaoEdital() As Short
            Get
                Return Me.codGddMotGeracaoEditalField
            End Get
            Set
                ' The code is stored even while codGddMotGeracaoEditalSpecified is False. It
                ' simply is not emitted until the flag is set.
                Me.codGddMotGeracaoEditalField = value
                Me.RaisePropertyChanged("codGddMotGeracaoEdital")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only the reference is stored. Later changes inside that sessionED instance raise
                ' no event on this object.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataFim() As Date
            Get
                Return Me.dataFimField
            End Get
            Set
                ' dataFim and dataInicio are set independently, and nothing here checks that the
                ' end falls after the start.
                Me.dataFimField = value
                Me.RaisePropertyChanged("dataFim")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                ' The flag has no link to the value. Setting dthCancelamentoSpecified True while
                ' dthCancelamento is still at Date's default writes that default timestamp into
                ' the XML.
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set
                ' Example: nroIntEdital = 42 with nroIntEditalSpecified = True yields
                ' <nroIntEdital>42</nroIntEdital> without a namespace prefix, because Form is
                ' Unqualified. Order 15 places it right after localPublicacao.
                Me.nroIntEditalField = value
                Me.RaisePropertyChanged("nroIntEdital")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                ' Stored beside tipoDocumentoED but not kept in step with it. Each is set and
                ' serialized separately, so they can disagree.
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                ' Free text. The serializer escapes XML special characters such as < and & on
                ' output, so callers should not escape them beforehand.
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                ' Returns the array instance held internally. Callers who edit its elements change
                ' this object without any PropertyChanged event.
                Return Me.processoPenalidadeListaField
            End Get
            Set
                ' Only replacing the whole array raises the event. Setting one element of the
                ' current array in place does not.
                Me.processoPenalidadeListaField = value
                Me.RaisePropertyChanged("processoPenalidadeLista")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property qtdResumidaProcessos() As Integer
            Get
                Return Me.qtdResumidaProcessosField
            End Get
            Set
                ' Kept separate from the length of processoPenalidadeLista. Nothing here ties the
                ' two together, so a count of 3 can sit beside an array of any length.
                Me.qtdResumidaProcessosField = value
                Me.RaisePropertyChanged("qtdResumidaProcessos")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set
                ' tipoDocumentoED is Order 24, the last element written, so it always follows
                ' siglaSistema and situacaoAtual in the output.
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so binding code can watch the object. Each property
        ''' setter above raises this event after storing the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise the same event for their own properties through one
        ''' shared path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are harmless on an
            ' instance nobody listens to. The sender is always this instance, and a new
            ' PropertyChangedEventArgs is created on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
