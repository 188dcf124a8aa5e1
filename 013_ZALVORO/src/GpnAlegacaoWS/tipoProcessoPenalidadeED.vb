Option Strict Off
Option Explicit On

Namespace GpnAlegacaoWS
    
    ''' <summary>
    ''' Type of penalty process as exchanged with the service, in the same XML namespace as
    ''' sessionED. Its elements are serialized in Order 0 to 17.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://alegacao.gpn.det.teltalix.com/")>  _
    Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, which writes no abreviatura element. An empty string is different and
        ''' is written as an empty element. It is the first child element, at Order 0.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Each item is serialized with the alegacaoTipoPenalidadeED type's own rules.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        ''' <summary>
        ''' Written at Order 2, so in the output it follows every repeated
        ''' alegacaoTipoPenalidadeEDLista element rather than coming before them.
        ''' </summary>
        Private clienteRespField As String
        
        ''' <summary>
        ''' Short limits codGddFato and tpInstauracao to -32768 to 32767 and serializes them as
        ''' xs:short.
        ''' </summary>
        Private codGddFatoField As Short
        
        ''' <summary>
        ''' Starts False. When reading XML, the serializer sets it to True if a codGddFato element
        ''' was present, which is the only way to tell a received 0 from an absent value.
        ''' </summary>
        Private codGddFatoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer maps to xs:int, so the value ranges over -2147483648 to 2147483647. Without
        ''' codPrimeiroEventoFieldSpecified, its default 0 cannot be told apart from a value that
        ''' was never sent.
        ''' </summary>
        Private codPrimeiroEventoField As Integer
        
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as codPrimeiroEvento, written at Order 5 between
        ''' codPrimeiroEvento and the enum code.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only while codigoTipoProcessoPenalidadeEnumSpecified is True. Reading in a name
        ''' that has no member of the enum makes deserialization throw.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Starts False, so the enum field's zero default is not sent on a fresh instance. The
        ''' caller must set this flag after choosing a code.
        ''' </summary>
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed elements with no Specified flag are left out of the XML when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Carries a full sessionED, with that class's ordering and Specified rules applied inside
        ''' this element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Written at Order 9, right after the nested dadosSessao element. The setter applies no
        ''' length or content check.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Written as xs:dateTime only while dthInicioInstauracaoSpecified is True. Its Kind
        ''' decides the offset that is written.
        ''' </summary>
        Private dthInicioInstauracaoField As Date
        
        ''' <summary>
        ''' While False, the date field's default Date.MinValue is never written, so both the date
        ''' and this flag must be set for the element to be sent.
        ''' </summary>
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind... indicators are plain strings. Their content is not checked before sending.
        ''' </summary>
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        ''' <summary>
        ''' No range check is made on assignment. Any Int32 value is stored and, when flagged, sent
        ''' as is.
        ''' </summary>
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        Private setorRespField As String
        
        Private siglaField As String
        
        ''' <summary>
        ''' Starts at 0. Unless tpInstauracaoFieldSpecified is True, that 0 or any assigned value
        ''' stays in memory and is not sent.
        ''' </summary>
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Form Unqualified writes the child element without a namespace, even though the type
        ''' itself is in the service namespace. Every element here uses this setting, so a receiver
        ''' expecting qualified names would not match them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                ' The field is stored before the event is raised, so a handler that reads
                ' abreviatura already sees the new value. Every setter below follows the same
                ' store-then-notify order.
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Each item becomes its own repeated element with no wrapper. Nothing items are written as
        ''' xsi:nil, and a Nothing array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Returns the field's own array, not a copy, so items changed through the returned
                ' array raise no PropertyChanged.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' Only replacing the whole array raises a notification. Editing or swapping
                ' elements inside it goes unnoticed by listeners.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property clienteResp() As String
            Get
                Return Me.clienteRespField
            End Get
            Set
                Me.clienteRespField = value
                Me.RaisePropertyChanged("clienteResp")
            End Set
        End Property
        
        ''' <summary>
        ''' Once Order is used on one element member, XmlSerializer requires it on all of them, so a
        ''' new element needs its own Order value placed where it belongs in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                Return Me.codGddFatoField
            End Get
            Set
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with codGddFato by name. Assigning codGddFato alone leaves it out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                Me.codGddFatoFieldSpecified = value
                ' The flag raises its own notification under its own name, so a listener watching
                ' only codGddFato is not told when the element starts or stops being sent.
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no element name given, the XML element name is taken from the property name, so
        ''' renaming the property also renames the element the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codPrimeiroEvento() As Integer
            Get
                Return Me.codPrimeiroEventoField
            End Get
            Set
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads and writes it
        ''' through the name-based Specified pairing with codPrimeiroEvento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, codTpProcPenl = 0 with codTpProcPenlSpecified True writes an element
        ''' holding 0, while with the flag False no element appears. The flag, not the value,
        ''' decides presence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The enum is written as a member name, or as its XmlEnum name if one is set, rather than
        ''' as its number, so renaming an enum member changes what is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set
                ' Setting the value does not touch this flag, and setting the flag does not check
                ' the value, so the caller must keep the two in step.
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested complex element at Order 7. Its inner layout is decided by
        ''' controlePropriedadesOrg's own serialization attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Only the reference is stored, so later changes made inside that object raise no
                ' PropertyChanged on this instance.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The same holds for dadosSessao: swapping the sessionED raises a notification,
                ' while changes to its members do not.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthInicioInstauracao() As Date
            Get
                Return Me.dthInicioInstauracaoField
            End Get
            Set
                ' The Date is stored as given with no conversion, keeping whatever Kind the
                ' caller's value carries.
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set
                ' Toggling this flag alone switches the element on or off in the next
                ' serialization without changing the stored date.
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 starts the three indicator strings, which are written in the sequence indAtivo,
        ''' indCassacao, indReterCnh whenever they are not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property indReterCnh() As String
            Get
                Return Me.indReterCnhField
            End Get
            Set
                Me.indReterCnhField = value
                Me.RaisePropertyChanged("indReterCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while nroIntPenaCnhDefaultSpecified is True. Otherwise the element is omitted
        ''' even if a value was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set
                ' Assigning here leaves nroIntPenaCnhDefaultSpecified unchanged, so a value
                ' received with the flag True and then edited keeps being sent.
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 15, after nroIntPenaCnhDefault and before sigla.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property setorResp() As String
            Get
                Return Me.setorRespField
            End Get
            Set
                Me.setorRespField = value
                Me.RaisePropertyChanged("setorResp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' Last element in the sequence, at Order 17. Any element added after it needs a higher
        ''' Order value to stay at the end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this is True only when a tpInstauracao element arrived, because
        ''' the serializer builds a new instance whose flags start False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInstauracaoSpecified() As Boolean
            Get
                Return Me.tpInstauracaoFieldSpecified
            End Get
            Set
                Me.tpInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("tpInstauracaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised on every set, even when the new value equals the old one. Handlers run
        ''' synchronously on the thread doing the set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property-name strings must match the property names exactly, or name-bound listeners
        ''' miss changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. If
            ' a handler throws, the exception escapes the property setter after the field has
            ' already changed, leaving the new value in place.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
