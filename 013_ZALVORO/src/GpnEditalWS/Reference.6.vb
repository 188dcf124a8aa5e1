' Defines four XML message types for a web service: a penalty process type carrying a flat list of
' allegation links, the link record pairing an allegation with a process type, the allegation
' itself, and a stage carrying a list of flow events. Each property setter stores into its private
' backing field and then raises PropertyChanged with its own name, so observers see every write,
' including those XmlSerializer makes while reading a message. Each optional number, date or enum
' travels with a companion Specified flag that decides whether its element is written at all. The
' Order values fix the element sequence on the wire, so moving properties around in source changes
' nothing, while editing an Order value changes the message layout.
Option Strict On
Option Explicit On


Namespace GpnEditalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the penalty process type; strings and object references start as
        ''' Nothing and each value-type field has a Specified partner starting False, so a freshly
        ''' constructed instance serializes no elements until callers assign strings or objects or
        ''' raise Specified flags.
        ''' </summary>
        Private abreviaturaField As String
        
        ''' <summary>
        ''' Holds the caller's array reference itself, not a copy, so edits to the array's items
        ''' after assignment show up here without any PropertyChanged event; it stays Nothing until
        ''' assigned or until a read finds at least one matching element.
        ''' </summary>
        Private alegacaoTipoPenalidadeEDListaField() As alegacaoTipoPenalidadeED
        
        Private clienteRespField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767; an incoming value outside that range cannot be parsed into
        ''' this field, so the whole read fails instead of truncating.
        ''' </summary>
        Private codGddFatoField As Short
        
        ''' <summary>
        ''' Partner of codGddFato: XmlSerializer writes that element only while this is True and
        ''' sets it True when the element appears in input, so a zero value with the flag False is
        ''' absent from the message, while zero with the flag True is sent as 0.
        ''' </summary>
        Private codGddFatoFieldSpecified As Boolean
        
        Private codPrimeiroEventoField As Integer
        
        Private codPrimeiroEventoFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private codigoTipoProcessoPenalidadeEnumField As codigoTipoProcessoPenalidadeEnum
        
        Private codigoTipoProcessoPenalidadeEnumFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private dthInicioInstauracaoField As Date
        
        Private dthInicioInstauracaoFieldSpecified As Boolean
        
        Private indAtivoField As String
        
        Private indCassacaoField As String
        
        Private indReterCnhField As String
        
        Private nroIntPenaCnhDefaultField As Integer
        
        Private nroIntPenaCnhDefaultFieldSpecified As Boolean
        
        Private setorRespField As String
        
        Private siglaField As String
        
        Private tpInstauracaoField As Short
        
        Private tpInstauracaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                ' Plain read of the stored string with no trimming or validation; a Nothing value
                ' here means the element was absent or never set.
                Return Me.abreviaturaField
            End Get
            Set
                ' The field is written before the event fires, so a handler reading abreviatura
                ' back sees the new value; the event fires even when the new value equals the old
                ' one.
                Me.abreviaturaField = value
                ' The literal name must match the property name exactly, since listeners filter on
                ' it; renaming the property without editing this string leaves listeners waiting
                ' on a name that is never raised.
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("alegacaoTipoPenalidadeEDLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property alegacaoTipoPenalidadeEDLista() As alegacaoTipoPenalidadeED()
            Get
                ' Because the attribute is XmlElement rather than XmlArray, each item becomes a
                ' sibling alegacaoTipoPenalidadeEDLista element with no wrapper; IsNullable true
                ' writes a Nothing item as an empty element marked xsi:nil, while a Nothing array
                ' writes no elements at all.
                Return Me.alegacaoTipoPenalidadeEDListaField
            End Get
            Set
                ' Replacing the array raises one event; changing one item inside the existing
                ' array raises none, so observers that need item-level changes must subscribe to
                ' each item's own PropertyChanged.
                Me.alegacaoTipoPenalidadeEDListaField = value
                Me.RaisePropertyChanged("alegacaoTipoPenalidadeEDLista")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddFato() As Short
            Get
                ' Returns the stored number whether or not codGddFatoSpecified is set, so a zero
                ' here may mean either an explicit zero or an absent element.
                Return Me.codGddFatoField
            End Get
            Set
                ' Setting the value leaves codGddFatoSpecified untouched; a caller that sets only
                ' this property keeps the value in memory but the element is still omitted from
                ' the outgoing XML.
                Me.codGddFatoField = value
                Me.RaisePropertyChanged("codGddFato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddFatoSpecified() As Boolean
            Get
                Return Me.codGddFatoFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the message itself; it only steers whether the
                ' sibling element is emitted, and its own event lets observers track presence
                ' separately from value.
                Me.codGddFatoFieldSpecified = value
                Me.RaisePropertyChanged("codGddFatoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codPrimeiroEvento() As Integer
            Get
                Return Me.codPrimeiroEventoField
            End Get
            Set
                ' Example: codPrimeiroEvento = 42 with codPrimeiroEventoSpecified = True writes an
                ' element holding 42 in fifth place (Order 4); with the flag False the element is
                ' skipped and the remaining elements keep their relative order.
                Me.codPrimeiroEventoField = value
                Me.RaisePropertyChanged("codPrimeiroEvento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codPrimeiroEventoSpecified() As Boolean
            Get
                Return Me.codPrimeiroEventoFieldSpecified
            End Get
            Set
                ' Reset this to False to drop codPrimeiroEvento from the next message without
                ' clearing the stored number.
                Me.codPrimeiroEventoFieldSpecified = value
                Me.RaisePropertyChanged("codPrimeiroEventoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                ' This code is stored apart from the codTpProcPenl on each link record in
                ' alegacaoTipoPenalidadeEDLista; no setter copies one into the other, so callers
                ' keep them matching themselves.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                ' Same presence rule as codGddFatoSpecified: only True makes codTpProcPenl appear
                ' in output.
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codigoTipoProcessoPenalidadeEnum() As codigoTipoProcessoPenalidadeEnum
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumField
            End Get
            Set
                ' XmlSerializer writes an enum by member name rather than its number, so an
                ' incoming name the enum does not define makes the read fail.
                Me.codigoTipoProcessoPenalidadeEnumField = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoTipoProcessoPenalidadeEnumSpecified() As Boolean
            Get
                Return Me.codigoTipoProcessoPenalidadeEnumFieldSpecified
            End Get
            Set
                ' While this is False the enum element is omitted, so the field's default, the
                ' member whose value is zero, reaches the receiver only when this flag is True.
                Me.codigoTipoProcessoPenalidadeEnumFieldSpecified = value
                Me.RaisePropertyChanged("codigoTipoProcessoPenalidadeEnumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' A reference member without IsNullable, so Nothing produces no element rather
                ' than an xsi:nil marker; the same controlePropriedadesOrg type appears on all
                ' four classes, each instance holding its own reference.
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nested objects do not inherit this session object; a sessionED set here is not
                ' visible through the list items unless it is also assigned on each of them.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descricao() As String
            Get
                ' A Nothing string omits the element while an empty string writes an empty
                ' element, so the receiver can tell the two apart.
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthInicioInstauracao() As Date
            Get
                ' Written as an xs:dateTime value; the Kind of the stored Date decides whether a
                ' UTC marker, a local offset or no zone appears in the text.
                Return Me.dthInicioInstauracaoField
            End Get
            Set
                Me.dthInicioInstauracaoField = value
                Me.RaisePropertyChanged("dthInicioInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioInstauracaoSpecified() As Boolean
            Get
                ' Date is a value type with no Nothing state, so this flag is the only way to
                ' express an absent start date.
                Return Me.dthInicioInstauracaoFieldSpecified
            End Get
            Set
                ' Left False, the date is not sent even if dthInicioInstauracao holds a real
                ' value; the field's default of Date.MinValue is sent only if a caller raises this
                ' flag.
                Me.dthInicioInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' The indicator strings carry no length or allowed-value check here; whatever is
                ' assigned is written verbatim after XML escaping.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set
                ' Stored independently of indAtivo and indReterCnh; nothing ties the three
                ' indicators together.
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntPenaCnhDefault() As Integer
            Get
                Return Me.nroIntPenaCnhDefaultField
            End Get
            Set
                ' Integer covers -2147483648 to 2147483647; the presence rule is the same as for
                ' codGddFato, via nroIntPenaCnhDefaultSpecified.
                Me.nroIntPenaCnhDefaultField = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefault")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenaCnhDefaultSpecified() As Boolean
            Get
                Return Me.nroIntPenaCnhDefaultFieldSpecified
            End Get
            Set
                ' Without this flag set True a default penalty count of 0 is indistinguishable
                ' from no value, since the element is then omitted.
                Me.nroIntPenaCnhDefaultFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenaCnhDefaultSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                ' sigla and abreviatura are separate strings; setting one does not fill the other.
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tpInstauracao() As Short
            Get
                Return Me.tpInstauracaoField
            End Get
            Set
                ' Another Short, so the -32768 to 32767 bound and the tpInstauracaoSpecified
                ' presence rule both apply.
                Me.tpInstauracaoField = value
                Me.RaisePropertyChanged("tpInstauracao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Handlers run synchronously on whichever thread performs the assignment, including the
        ''' thread running an XmlSerializer read, so UI handlers must marshal themselves.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter of this class; Protected lets a derived type raise the same event
        ''' for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed; the
            ' sender is always this instance, not the nested object a listener may have expected.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Link record between an allegation and a process type: alegacaoED and
        ''' tipoProcessoPenalidadeED hold full nested objects, while nroIntAlegacao and
        ''' codTpProcPenl repeat their keys as plain numbers, and nothing here keeps the two forms
        ''' in agreement.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' Controls whether codTpProcPenl is written in this record; it is separate from the parent
        ''' process type's flag of the same name.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' alegacaoED also has an indJulgamentoRevelia; the two strings are stored separately and
        ''' may differ.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes a tree, so if this points at a process type whose
        ''' alegacaoTipoPenalidadeEDLista contains this same record, serializing either object meets
        ''' a circular reference and throws InvalidOperationException; this member must be Nothing
        ''' or a different instance when sending.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                ' Returns the nested allegation object itself, so edits made through it change
                ' this record's data without raising this class's PropertyChanged.
                Return Me.alegacaoEDField
            End Get
            Set
                Me.alegacaoEDField = value
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                ' Numeric key of the process type, readable even when tipoProcessoPenalidadeED is
                ' Nothing; whether it is sent depends on codTpProcPenlSpecified.
                Return Me.codTpProcPenlField
            End Get
            Set
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                ' Assigning the key here does not update alegacaoED.nroIntAlegacao, so a record
                ' can carry two different allegation numbers.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                ' Presence flag for nroIntAlegacao; the same number without the flag set is
                ' dropped from output.
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                ' Identifier of the link record itself, separate from the allegation and process
                ' type keys it joins.
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                ' Set True together with nroIntAlegacaoTpPenalidade, otherwise the record is sent
                ' without its own identifier.
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                ' Assigning this replaces the whole nested object and raises one event; it does
                ' not add this record to that object's alegacaoTipoPenalidadeEDLista.
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each link record has its own event, so listeners on a parent process type are not told
        ''' about changes made inside a list item.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other classes: field first, then a synchronous event carrying
            ' the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Partial Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields of the allegation itself: free text in alegacao, parecer and resumo, two
        ''' indicator strings, and one optional number.
        ''' </summary>
        Private alegacaoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indAtivoField As String
        
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntAlegacao; left False, the allegation is sent with no numeric
        ''' key.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                ' Long free text is escaped on output, so characters such as angle brackets
                ' round-trip unchanged.
                Return Me.alegacaoField
            End Get
            Set
                Me.alegacaoField = value
                Me.RaisePropertyChanged("alegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' Independent of the indAtivo on tipoProcessoPenalidadeED and etapaED; each object
                ' keeps its own indicator.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indJulgamentoRevelia() As String
            Get
                Return Me.indJulgamentoReveliaField
            End Get
            Set
                Me.indJulgamentoReveliaField = value
                Me.RaisePropertyChanged("indJulgamentoRevelia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntAlegacao() As Integer
            Get
                Return Me.nroIntAlegacaoField
            End Get
            Set
                ' This number is read by nothing in these classes; matching it to the link
                ' record's nroIntAlegacao is left to callers.
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property parecer() As String
            Get
                Return Me.parecerField
            End Get
            Set
                ' A Nothing value omits the parecer element while an empty string sends an empty
                ' one.
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                Return Me.resumoField
            End Get
            Set
                ' Stored and sent as-is, with no length limit checked on this side.
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        ''' <summary>
        ''' Observers of an allegation must subscribe here directly; changes are not forwarded to
        ''' any link record that holds this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is the allegation instance, and the argument carries only the property name,
            ' never the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://edital.gpn.det.teltalix.com/")>  _
    Partial Public Class etapaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stage record carrying a numeric code, a description, an indicator, and a flat list of
        ''' flow events.
        ''' </summary>
        Private codEtapaField As Integer
        
        ''' <summary>
        ''' Presence flag for codEtapa; without it a stage with code 0 and a stage with no code
        ''' produce the same message.
        ''' </summary>
        Private codEtapaFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds the caller's array reference; like alegacaoTipoPenalidadeEDLista, items are
        ''' written as repeated sibling elements, with Nothing items as xsi:nil and a Nothing array
        ''' as no elements.
        ''' </summary>
        Private eventoFluxoPenalidadeListaField() As eventoFluxoPenalidadeED
        
        Private indAtivoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                ' Setting the code does not raise codEtapaSpecified; both must be set for the code
                ' to be sent.
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEtapaSpecified() As Boolean
            Get
                Return Me.codEtapaFieldSpecified
            End Get
            Set
                Me.codEtapaFieldSpecified = value
                Me.RaisePropertyChanged("codEtapaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("eventoFluxoPenalidadeLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property eventoFluxoPenalidadeLista() As eventoFluxoPenalidadeED()
            Get
                ' Order 4 places the repeated eventoFluxoPenalidadeLista elements after descricao
                ' and before indAtivo in the output.
                Return Me.eventoFluxoPenalidadeListaField
            End Get
            Set
                ' Replacing the array raises one event for the whole list; edits to existing items
                ' raise none here.
                Me.eventoFluxoPenalidadeListaField = value
                Me.RaisePropertyChanged("eventoFluxoPenalidadeLista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' Last element of the stage (Order 5); a Nothing value simply ends the stage
                ' element without it.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised after every setter of this class, including during deserialization, so handlers
        ''' should tolerate bursts of events while a message is read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs any attached handlers in order on the calling thread; an exception from a
            ' handler propagates out of the property setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
