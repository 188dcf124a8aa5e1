' Defines two XML data records: an edital record and a stored-document record. XmlSerializer reads
' and writes each record's members as unqualified child elements, in the fixed sequence given by
' each property's Order value. Every value-type member except marcarSegundaVia has a partner
' Specified flag marked XmlIgnore. The serializer writes the value only when that flag is True,
' and sets the flag to True when it reads the element, so callers must set both the value and the
' flag. Each setter stores its backing field and then calls RaisePropertyChanged, which raises
' INotifyPropertyChanged.PropertyChanged with the property's name. A stored-document record nests
' a whole editalED, and both records carry a sessionED and a tipoDocumentoED.
Option Strict Off
Option Explicit On

Namespace GpnCondutorWS
    
    ''' <summary>
    ''' Holds an edital's identifiers, codes, dates, counters and an optional processoPenalidadeED
    ''' list. XmlTypeAttribute binds the type to the service's XML namespace, while the Unqualified
    ''' form on each member leaves the child elements without a namespace. Orders run from 0 to 24
    ''' with no gaps. If any serialized member has an Order, XmlSerializer requires one on every
    ''' element member, so a new member needs one too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so a default 0 and a received 0 look the same here; only
        ''' anoEditalFieldSpecified tells them apart.
        ''' </summary>
        Private anoEditalField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance leaves anoEdital out of the XML until a caller sets
        ''' anoEditalSpecified to True.
        ''' </summary>
        Private anoEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String needs no Specified partner, because Nothing already means absent and
        ''' XmlSerializer then writes no element for it.
        ''' </summary>
        Private arquivoPublicacaoField As String
        
        Private clientePublicacaoField As String
        
        Private codEditalFormatadoField As String
        
        ''' <summary>
        ''' The Short code defaults to 0, and whether it was sent is known only from
        ''' codGddMotGeracaoEditalFieldSpecified.
        ''' </summary>
        Private codGddMotGeracaoEditalField As Short
        
        Private codGddMotGeracaoEditalFieldSpecified As Boolean
        
        Private codGddSituacEditalField As Short
        
        Private codGddSituacEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' This nested session object is written as a child element at Order 6 with its own members
        ''' inside; a value of Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to Date.MinValue, so code should test the matching Specified flag
        ''' instead of comparing against that default to learn whether a date was sent.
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
        ''' Backs the repeated processoPenalidadeLista elements. Both Nothing and an empty array
        ''' produce no such elements on output.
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
        ''' This Boolean has a Specified partner, so an absent value can be told apart from an
        ''' explicit False.
        ''' </summary>
        Private situacaoAtualField As Boolean
        
        Private situacaoAtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The field's type and the property below share the name tipoDocumentoED. Its element is
        ''' the last one written for an edital, at Order 24.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoEdital() As Integer
            Get
                ' Returns the stored year as it is. Nothing here checks that anoEditalSpecified is
                ' True, so an absent value reads back as 0.
                Return Me.anoEditalField
            End Get
            Set
                ' Setting the value leaves anoEditalFieldSpecified unchanged. For example, setting
                ' anoEdital to 3 while anoEditalSpecified stays False still sends no anoEdital
                ' element.
                Me.anoEditalField = value
                ' Raises PropertyChanged on every assignment, even when the new value equals the
                ' old one. The literal must match the property name for bound listeners to update
                ' the right member.
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoEditalSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the
                ' Specified suffix on the anoEdital name.
                Return Me.anoEditalFieldSpecified
            End Get
            Set
                ' During deserialization, XmlSerializer sets this flag to True when an anoEdital
                ' element is present, so consumers can check it after reading.
                Me.anoEditalFieldSpecified = value
                ' Changing only the flag still notifies listeners, under the name
                ' anoEditalSpecified.
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arquivoPublicacao() As String
            Get
                ' May return Nothing when the element was absent from the received XML.
                Return Me.arquivoPublicacaoField
            End Get
            Set
                ' Assigning Nothing here drops the arquivoPublicacao element from the next
                ' serialization.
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
                ' Holds the code text exactly as received; this class does no formatting or
                ' parsing of it.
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
                ' Returns 0 both when the code was absent and when 0 was sent;
                ' codGddMotGeracaoEditalSpecified tells which.
                Return Me.codGddMotGeracaoEditalField
            End Get
            Set
                ' Must be followed by setting codGddMotGeracaoEditalSpecified to True, or the code
                ' stays off the wire.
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
                ' Clearing this flag is how a caller withholds a code it has already assigned,
                ' without resetting the value.
                Me.codGddMotGeracaoEditalFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotGeracaoEditalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddSituacEdital() As Short
            Get
                ' Element at Order 5, just after codGddMotGeracaoEdital. The serializer emits
                ' elements in Order sequence regardless of the order in which properties were
                ' assigned.
                Return Me.codGddSituacEditalField
            End Get
            Set
                ' Like the other Short codes, the value travels only when
                ' codGddSituacEditalSpecified is True.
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
                ' Returns the shared reference, not a copy, so changes made through it alter the
                ' session carried by this edital.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Only the reference is replaced. Changes made later inside the sessionED object
                ' raise no PropertyChanged on this edital.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataFim() As Date
            Get
                ' Reads back Date.MinValue when no dataFim element arrived.
                Return Me.dataFimField
            End Get
            Set
                ' The Date is stored as given; this class does not check that dataFim falls on or
                ' after dataInicio.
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
                ' Set this to True together with dataFim; otherwise the end date is silently left
                ' out of the request.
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
                ' Order 8 places dataInicio after dataFim in the XML, even though the names
                ' suggest the opposite order.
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
                ' XmlSerializer sets this flag to True only when a dataInicio element was read.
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
                ' Cancellation timestamp; XmlSerializer writes the full date and time as a
                ' dateTime value.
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
                ' Leaving this False keeps dthCancelamento out of the XML even after a timestamp
                ' has been assigned.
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
                ' Order 10 follows dthCancelamento; the dth* elements appear in alphabetical order
                ' of their names.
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
                ' The flag, not the stored Date, decides whether dthConfirmacao is written.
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
                ' Stored without any comparison against dthGeracao or dthPublicacao.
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
                ' Defaults to False, like every Specified flag in this class.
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
                ' Generation timestamp, at Order 12.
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
                ' After a read, True means a dthGeracao element was present.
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
                ' Order 13; localPublicacao at Order 14 follows it directly.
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
                ' Must be True for dthPublicacao to be sent.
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
                ' A String with no flag, so it is written whenever it is not Nothing, including
                ' when it is an empty string.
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
                ' Internal edital number. The same field name also exists on
                ' documentoArmazenadoED, where the two records are serialized independently.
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
                ' When False, nroIntEdital is neither sent nor trusted after a read.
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
                ' Integer type-document number at Order 16. It is kept separately from the
                ' tipoDocumentoED object at Order 24, and nothing here keeps the two in agreement.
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
                ' Controls the output of nroIntTipoDoc in the same way as the other flags.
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
                ' Free text; a value of Nothing omits the element.
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                ' Returns the array itself, so changing an element in place raises no
                ' PropertyChanged.
                Return Me.processoPenalidadeListaField
            End Get
            Set
                ' With XmlElementAttribute on an array, each item becomes its own
                ' processoPenalidadeLista element directly inside the edital, with no wrapper
                ' element. IsNullable lets a Nothing entry appear as an element marked nil.
                Me.processoPenalidadeListaField = value
                ' Only replacing the whole array notifies listeners; assigning into an existing
                ' slot does not.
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
                ' The count is stored as given; nothing here ties it to the length of
                ' processoPenalidadeLista.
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
                ' Needs to be True for qtdGerada to be written, even when the count is nonzero.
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
                ' Another counter that is not derived from any list in this class.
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
                ' Becomes True after reading a qtdResumidaProcessos element.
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
                ' Sequence number at Order 21; its default of 0 is sent only if seqEditalSpecified
                ' is True.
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
                ' Same rule as the other flags: the value and the flag must be set together.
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
                ' A String code, so it needs no flag; Nothing omits it.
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
                ' Setting situacaoAtual to False does not by itself send false. A False is sent
                ' only when situacaoAtualSpecified is also True.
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
                ' Together with situacaoAtual this gives three states: absent, true and false.
                Me.situacaoAtualFieldSpecified = value
                Me.RaisePropertyChanged("situacaoAtualSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                ' May be Nothing when the element was missing from the received XML.
                Return Me.tipoDocumentoEDField
            End Get
            Set
                ' Replaces the reference only. Changes made inside the tipoDocumentoED object
                ' raise no event on this edital.
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Backs INotifyPropertyChanged. Subscribers get the sender and the property name passed in
        ''' by each setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter in this class calls this helper. It is Protected so that a derived class can
        ''' raise the same event for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, VB's RaiseEvent does nothing. A fresh
            ' PropertyChangedEventArgs is built on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class documentoArmazenadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Describes a stored document and its print, inclusion, replacement and exclusion
        ''' timestamps, with links to an editalED and an informacaoPostalED. It follows the same
        ''' Order, Specified and notification rules as editalED, with Orders running from 0 to 17.
        ''' </summary>
        Private codGddSitDocArmazenadoField As Short
        
        Private codGddSitDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Long code, paired with codUsuImpFieldSpecified like the other value types.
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
        
        ''' <summary>
        ''' Embeds a whole editalED object, including its own session and any penalty list, rather
        ''' than only its number.
        ''' </summary>
        Private editalEDField As editalED
        
        Private idRepositorioField As Long
        
        Private idRepositorioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, so there is no Specified flag; a value of Nothing omits indImpresso.
        ''' </summary>
        Private indImpressoField As String
        
        Private informacaoPostalEDField As informacaoPostalED
        
        ''' <summary>
        ''' The only value-type field without a Specified partner. Its element is always written,
        ''' and a default instance sends false.
        ''' </summary>
        Private marcarSegundaViaField As Boolean
        
        Private nroIntDocArmazenadoField As Integer
        
        Private nroIntDocArmazenadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept separately from editalEDField.nroIntEdital, and nothing here keeps the two equal.
        ''' </summary>
        Private nroIntEditalField As Integer
        
        Private nroIntEditalFieldSpecified As Boolean
        
        Private nroIntInfPostalField As Integer
        
        Private nroIntInfPostalFieldSpecified As Boolean
        
        Private nroIntTipoDocField As Integer
        
        Private nroIntTipoDocFieldSpecified As Boolean
        
        Private siglaOrgImpField As String
        
        Private tipoDocumentoEDField As tipoDocumentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddSitDocArmazenado() As Short
            Get
                ' Returns 0 when no situation code arrived; check codGddSitDocArmazenadoSpecified
                ' to tell the cases apart.
                Return Me.codGddSitDocArmazenadoField
            End Get
            Set
                ' Stores the code without setting the flag, so the caller must also set
                ' codGddSitDocArmazenadoSpecified.
                Me.codGddSitDocArmazenadoField = value
                Me.RaisePropertyChanged("codGddSitDocArmazenado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSitDocArmazenadoSpecified() As Boolean
            Get
                Return Me.codGddSitDocArmazenadoFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this flag to True when it reads a codGddSitDocArmazenado
                ' element.
                Me.codGddSitDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("codGddSitDocArmazenadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codUsuImp() As Long
            Get
                Return Me.codUsuImpField
            End Get
            Set
                ' Stored as a Long; the full 64-bit range is accepted without checks.
                Me.codUsuImpField = value
                Me.RaisePropertyChanged("codUsuImp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codUsuImpSpecified() As Boolean
            Get
                Return Me.codUsuImpFieldSpecified
            End Get
            Set
                ' Leaving this False omits codUsuImp even when it is nonzero.
                Me.codUsuImpFieldSpecified = value
                Me.RaisePropertyChanged("codUsuImpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The same sessionED instance can be shared with the nested editalED, since only
                ' references are stored.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthExclusao() As Date
            Get
                Return Me.dthExclusaoField
            End Get
            Set
                ' Exclusion timestamp; it is written only when dthExclusaoSpecified is True.
                Me.dthExclusaoField = value
                Me.RaisePropertyChanged("dthExclusao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthImp() As Date
            Get
                Return Me.dthImpField
            End Get
            Set
                ' Print timestamp at Order 4. Nothing links it to indImpresso or codUsuImp.
                Me.dthImpField = value
                Me.RaisePropertyChanged("dthImp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpSpecified() As Boolean
            Get
                Return Me.dthImpFieldSpecified
            End Get
            Set
                ' Set this to True together with dthImp.
                Me.dthImpFieldSpecified = value
                Me.RaisePropertyChanged("dthImpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                ' Inclusion timestamp; it defaults to Date.MinValue until it is assigned.
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                ' When False after a read, the dthInclusao value received nothing from the XML.
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthSubstituicao() As Date
            Get
                Return Me.dthSubstituicaoField
            End Get
            Set
                ' Replacement timestamp at Order 6, just before the nested edital.
                Me.dthSubstituicaoField = value
                Me.RaisePropertyChanged("dthSubstituicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSubstituicaoSpecified() As Boolean
            Get
                Return Me.dthSubstituicaoFieldSpecified
            End Get
            Set
                ' Governs whether dthSubstituicao is written.
                Me.dthSubstituicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthSubstituicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property editalED() As editalED
            Get
                ' The property name matches its type name, so inside this class editalED can refer
                ' to either the type or this member.
                Return Me.editalEDField
            End Get
            Set
                ' Swapping in another edital raises one PropertyChanged here. Changes made inside
                ' the nested edital raise events only on that object.
                Me.editalEDField = value
                Me.RaisePropertyChanged("editalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property idRepositorio() As Long
            Get
                Return Me.idRepositorioField
            End Get
            Set
                ' Repository id stored as a Long, with no range checks.
                Me.idRepositorioField = value
                Me.RaisePropertyChanged("idRepositorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idRepositorioSpecified() As Boolean
            Get
                Return Me.idRepositorioFieldSpecified
            End Get
            Set
                ' Must be True for idRepositorio to reach the XML.
                Me.idRepositorioFieldSpecified = value
                Me.RaisePropertyChanged("idRepositorioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indImpresso() As String
            Get
                Return Me.indImpressoField
            End Get
            Set
                ' Free-form string; this class applies no fixed set of values to it.
                Me.indImpressoField = value
                Me.RaisePropertyChanged("indImpresso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                ' A nested postal-information object; a value of Nothing omits the element.
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property marcarSegundaVia() As Boolean
            Get
                Return Me.marcarSegundaViaField
            End Get
            Set
                ' No flag goes with this Boolean, so assigning False still emits a
                ' marcarSegundaVia element containing false.
                Me.marcarSegundaViaField = value
                Me.RaisePropertyChanged("marcarSegundaVia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntDocArmazenado() As Integer
            Get
                Return Me.nroIntDocArmazenadoField
            End Get
            Set
                ' Internal number of the stored document at Order 12.
                Me.nroIntDocArmazenadoField = value
                Me.RaisePropertyChanged("nroIntDocArmazenado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocArmazenadoSpecified() As Boolean
            Get
                Return Me.nroIntDocArmazenadoFieldSpecified
            End Get
            Set
                ' Leaving this False omits nroIntDocArmazenado, which can leave the receiver
                ' without the document's number.
                Me.nroIntDocArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocArmazenadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntEdital() As Integer
            Get
                Return Me.nroIntEditalField
            End Get
            Set
                ' Edital number carried separately from the nested editalED at Order 7.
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
                ' Follows the same flag rule as the other nro* fields.
                Me.nroIntEditalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEditalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntInfPostal() As Integer
            Get
                Return Me.nroIntInfPostalField
            End Get
            Set
                ' Postal-information number, kept separately from the informacaoPostalED object at
                ' Order 10.
                Me.nroIntInfPostalField = value
                Me.RaisePropertyChanged("nroIntInfPostal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfPostalSpecified() As Boolean
            Get
                Return Me.nroIntInfPostalFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this flag to True when it reads a nroIntInfPostal element.
                Me.nroIntInfPostalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfPostalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntTipoDoc() As Integer
            Get
                Return Me.nroIntTipoDocField
            End Get
            Set
                ' Type-document number, stored apart from the tipoDocumentoED object at Order 17.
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
                ' Must be True for nroIntTipoDoc to be written.
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property siglaOrgImp() As String
            Get
                Return Me.siglaOrgImpField
            End Get
            Set
                ' A String with no flag; a value of Nothing omits the element.
                Me.siglaOrgImpField = value
                Me.RaisePropertyChanged("siglaOrgImp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                ' Last element in this record's sequence.
                Return Me.tipoDocumentoEDField
            End Get
            Set
                ' Replaces only the reference; nothing is copied.
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Same contract as in editalED. Each record has its own event, so listeners subscribe per
        ''' instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter of this class with that property's exact name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds new event arguments on each call, and does nothing when no listener is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
