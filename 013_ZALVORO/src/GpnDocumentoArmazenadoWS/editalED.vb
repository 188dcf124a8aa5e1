' Holds one record that XmlSerializer reads from and writes to XML for a web service, with all of
' its data exposed as read-write properties. Each property stores its value in a private backing
' field, and each setter raises PropertyChanged with the property's own name. XmlSerializer writes
' the elements in the sequence given by their Order values, from 0 to 24. Each value-typed element
' (Integer, Short, Date, Boolean) has a companion Specified flag that decides whether it appears
' in the XML. The class does no validation, so the caller must fill in both the values and the
' flags before serializing.
Option Strict On
Option Explicit On


Namespace GpnDocumentoArmazenadoWS
    
    ''' <summary>
    ''' Serializable allows binary or remoting serialization of the fields, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType puts the type and its elements into
    ''' the service namespace. Because no element names are given except on processoPenalidadeLista,
    ''' each XML element is named exactly like its property, so renaming a property changes the wire
    ''' format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Public Class editalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A value-type field starts at 0 when the object is built, so an unset year and a real
        ''' zero look the same unless the paired Specified flag is checked.
        ''' </summary>
        Private anoEditalField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs a Boolean named after an element plus "Specified" with that element.
        ''' When the flag is False the element is left out on write, and on read the serializer sets
        ''' it True only if the element was present.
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
        ''' Reference-typed fields start as Nothing, and XmlSerializer omits a non-nullable element
        ''' whose value is Nothing. These fields need no Specified flag because Nothing already
        ''' means "absent".
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields default to DateTime.MinValue and are written as xs:dateTime. Without
        ''' dataFimSpecified set to True, even a real date here is never sent.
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
        ''' Each array entry is written as its own sibling element named processoPenalidadeLista,
        ''' with no wrapping container element. A Nothing array writes no such elements at all.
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
        ''' The default False cannot be told apart from an explicit False except through
        ''' situacaoAtualFieldSpecified, which also has to be True before a True value is sent.
        ''' </summary>
        Private situacaoAtualField As Boolean
        
        Private situacaoAtualFieldSpecified As Boolean
        
        ''' <summary>
        ''' The property that exposes this field has the same name as its type, so inside this class
        ''' an unqualified tipoDocumentoED refers to the property.
        ''' </summary>
        Private tipoDocumentoEDField As tipoDocumentoED
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires every serialized member to have one.
        ''' Changing a number reorders the emitted elements, and the new order must still match the
        ''' schema the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoEdital() As Integer
            Get
                Return Me.anoEditalField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' anoEdital back sees the new value.
                Me.anoEditalField = value
                Me.RaisePropertyChanged("anoEdital")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoEditalSpecified() As Boolean
            Get
                Return Me.anoEditalFieldSpecified
            End Get
            Set
                ' Setting anoEdital does not set this flag. For example, assigning anoEdital = 5
                ' while anoEditalSpecified stays False produces no anoEdital element, and the
                ' service receives nothing for it.
                Me.anoEditalFieldSpecified = value
                Me.RaisePropertyChanged("anoEditalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is written as an empty element, whereas Nothing omits the element, so
        ''' the two reach the service differently.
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
        ''' Declared as Short, so it holds only -32768 to 32767. A larger number in incoming XML
        ''' makes deserialization fail instead of being truncated.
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
                ' The PropertyChanged event for this flag is separate from the one for the value
                ' it governs. A listener interested in both must handle the two names.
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
        ''' Holds a nested sessionED object that is serialized in full as a child element. The same
        ''' instance can be shared with other objects, because the setter stores the reference as
        ''' given.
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
        ''' Written as xs:dateTime. The Kind of the assigned Date affects whether a time-zone offset
        ''' appears in the XML text.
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
        ''' This and the other dth* dates follow the same rule. A date the caller leaves at MinValue
        ''' is skipped only while its Specified flag is False, and if the flag is True, MinValue
        ''' itself is sent.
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
        
        ''' <summary>
        ''' Set automatically to True when the element is present in an incoming document, so after
        ''' reading, this flag reports whether the service sent a confirmation date.
        ''' </summary>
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
        ''' A plain string with no Specified flag, so leaving it as Nothing is the only way to omit
        ''' it.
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
        ''' Integer range applies: values beyond 2147483647 in incoming XML cause deserialization to
        ''' fail.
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
        ''' Free text goes out escaped by the XML writer, so characters such as &lt; or &amp; need
        ''' no manual handling here.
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
        ''' IsNullable makes a Nothing entry inside the array come out as an element marked
        ''' xsi:nil="true" instead of being dropped. As a result, an array of three items with one
        ''' Nothing still yields three elements. The setter keeps the caller's array reference, so
        ''' later edits to that array show up here without a PropertyChanged event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property processoPenalidadeLista() As processoPenalidadeED()
            Get
                Return Me.processoPenalidadeListaField
            End Get
            Set
                Me.processoPenalidadeListaField = value
                Me.RaisePropertyChanged("processoPenalidadeLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Has its own Specified flag like the other counts, so a count of 0 is sent only when
        ''' qtdGeradaSpecified is True.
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
        ''' Holds the value as given, with no check that it is positive or unique.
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
        ''' A string, like localPublicacao, with no Specified companion, so absence is expressed by
        ''' Nothing.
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
        ''' The element's position at Order 23 puts it after siglaSistema and before tipoDocumentoED
        ''' in the emitted sequence.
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
        ''' The last element in the sequence. When the property is Nothing it is omitted, and the
        ''' preceding elements are unaffected.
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
        ''' Implements the INotifyPropertyChanged contract used by data binding. When no handler is
        ''' attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a subclass can announce changes through the same event. The argument must
        ''' match the property name letter for letter, so renaming a property also means updating
        ''' the string its setter passes here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs on every assignment, even when the new value equals the old one, so listeners
            ' can receive repeated notifications. Each call builds a fresh
            ' PropertyChangedEventArgs with this object as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
