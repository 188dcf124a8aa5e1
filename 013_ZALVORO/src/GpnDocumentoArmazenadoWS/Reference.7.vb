' Defines four XML data classes that XmlSerializer reads and writes in one XML namespace. Two of
' them carry only argument elements: arg0 and arg1, or arg0 alone. The other two carry record
' fields, and rgpnInfracaoED nests an array of rgpnProcVincCassacaoED. Each property setter stores
' its value in a private backing field and then raises PropertyChanged with the property's own
' name, so listeners see every assignment. Element order in the XML comes from the Order values.
' Each value-type member that may be absent is paired with an XxxSpecified Boolean, which the
' serializer checks before writing and sets when reading; a caller must set both the value and its
' flag for an optional number or date to be sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class pesquisaNotificacaoEntregaCNH
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the first of two argument elements, written as arg0 before arg1 because of Order 0
        ''' and 1. Both members are reference types with no Specified flag, so assigning Nothing
        ''' leaves that element out of the XML instead of writing an empty one.
        ''' </summary>
        Private arg0Field As notificacaoEntregaCnhED
        
        ''' <summary>
        ''' Second argument element. It is written after arg0 no matter which one is assigned first,
        ''' because the serializer follows Order and not assignment order.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notificacaoEntregaCnhED
            Get
                ' Returns the stored reference itself, so changes made through it to the nested
                ' object's own properties raise that object's events, not this one's.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored first and the event is raised second, so a PropertyChanged
                ' handler that reads arg0 already sees the new value. The event fires on every
                ' assignment, including one that repeats the current reference.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                ' As with arg0, storing happens before notifying. Handlers run synchronously on
                ' the thread that assigns, before Set returns.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so data binding can follow edits. RaiseEvent does
        ''' nothing when no handler is attached, so the class works with no subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through this routine with its property name as a string literal.
        ''' The string must match the property name exactly, e.g. "arg1", because binding engines
        ''' compare it by text; renaming a property without updating the literal leaves listeners
        ''' watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class rgpnProcVincCassacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record written as 16 elements in Order 0 to 15, seven of them value types paired with a
        ''' Specified flag. Instances appear as items of rgpnInfracaoED.listaProcVincCassacao and
        ''' are serialized inside that element. String members have no flag: Nothing omits the
        ''' element, while an empty string writes an empty element.
        ''' </summary>
        Private abreviaturaField As String
        
        Private clientePosseField As String
        
        Private codProcessoFormatadoField As String
        
        ''' <summary>
        ''' Long value type, so it can never be Nothing. A value of 0 cannot be told apart from "not
        ''' set" without the companion flag below.
        ''' </summary>
        Private codProcessoVincField As Long
        
        ''' <summary>
        ''' False by default, so a new instance omits codProcessoVinc from the XML even after a
        ''' value is assigned. For example, codProcessoVinc = 42 with this flag still False sends no
        ''' codProcessoVinc element at all.
        ''' </summary>
        Private codProcessoVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, holding -32768 to 32767. A larger Integer assigned here fails conversion with
        ''' OverflowException before the setter runs.
        ''' </summary>
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference type without a Specified flag, so it is omitted when Nothing.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Uses the same sessionED type as rgpnInfracaoED.dadosSessao, so both records serialize
        ''' that member with one shape.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descrLocalField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. It is written only when dthImpedimentoSpecified is True, so
        ''' an unset date never reaches the XML as that minimum value unless the flag is set.
        ''' </summary>
        Private dthImpedimentoField As Date
        
        Private dthImpedimentoFieldSpecified As Boolean
        
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthLibImpedimentoField As Date
        
        Private dthLibImpedimentoFieldSpecified As Boolean
        
        Private motivoLibImpedimentoField As String
        
        ''' <summary>
        ''' Long paired with nroReqFieldSpecified. It follows the same rule as codProcessoVinc: the
        ''' flag alone decides whether the element is written.
        ''' </summary>
        Private nroReqField As Long
        
        Private nroReqFieldSpecified As Boolean
        
        Private nroRequerimentoFormatadoField As String
        
        Private setorPosseField As String
        
        ''' <summary>
        ''' Short code. No range check is made here, and any Short value is stored and serialized as
        ''' given.
        ''' </summary>
        Private situacaoVincField As Short
        
        Private situacaoVincFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property clientePosse() As String
            Get
                Return Me.clientePosseField
            End Get
            Set
                Me.clientePosseField = value
                Me.RaisePropertyChanged("clientePosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codProcessoFormatado() As String
            Get
                Return Me.codProcessoFormatadoField
            End Get
            Set
                Me.codProcessoFormatadoField = value
                Me.RaisePropertyChanged("codProcessoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codProcessoVinc() As Long
            Get
                Return Me.codProcessoVincField
            End Get
            Set
                ' Assigning the value does not change codProcessoVincSpecified. The two are
                ' independent, and forgetting the flag silently drops the value from outgoing XML.
                Me.codProcessoVincField = value
                Me.RaisePropertyChanged("codProcessoVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoVincSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it
                ' with codProcessoVinc through the member-name-plus-Specified naming rule, so
                ' renaming either property breaks the pairing.
                Return Me.codProcessoVincFieldSpecified
            End Get
            Set
                ' On deserialization the serializer sets this to True when a codProcessoVinc
                ' element is present. Reading it tells whether the received value was actually
                ' sent or is just the default 0.
                Me.codProcessoVincFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoVincSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                ' Stores the Short and notifies. Remember to set codServSpecified to True as well,
                ' or codServ is left out.
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                ' Raises its own PropertyChanged with "codServSpecified", separate from the
                ' value's event, so a binding can react to presence changes on their own.
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The reference is stored as given. Setting Nothing later drops the element from
                ' the next serialization.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Shares its type with the other record's session member. Assigning one sessionED
                ' instance to both records lets them share that object, and a change made through
                ' one is visible through the other.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descrLocal() As String
            Get
                Return Me.descrLocalField
            End Get
            Set
                Me.descrLocalField = value
                Me.RaisePropertyChanged("descrLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthImpedimento() As Date
            Get
                Return Me.dthImpedimentoField
            End Get
            Set
                ' XmlSerializer writes Date as xs:dateTime, and the Kind of the value decides the
                ' text: Utc adds Z, Local adds the local offset, and Unspecified adds no offset.
                ' Mixing kinds across the three dates here gives inconsistent offsets.
                Me.dthImpedimentoField = value
                Me.RaisePropertyChanged("dthImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpedimentoSpecified() As Boolean
            Get
                Return Me.dthImpedimentoFieldSpecified
            End Get
            Set
                ' Must be True for dthImpedimento to be written. A received element sets this flag
                ' when read.
                Me.dthImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthImpedimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                ' Same Date handling as dthImpedimento, and it depends on dthInstauracaoSpecified
                ' for presence.
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInstauracaoSpecified() As Boolean
            Get
                Return Me.dthInstauracaoFieldSpecified
            End Get
            Set
                Me.dthInstauracaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInstauracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthLibImpedimento() As Date
            Get
                Return Me.dthLibImpedimentoField
            End Get
            Set
                ' Third optional date. Its Specified flag is checked separately, so any of the
                ' three dates can be sent without the others.
                Me.dthLibImpedimentoField = value
                Me.RaisePropertyChanged("dthLibImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLibImpedimentoSpecified() As Boolean
            Get
                Return Me.dthLibImpedimentoFieldSpecified
            End Get
            Set
                Me.dthLibImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthLibImpedimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property motivoLibImpedimento() As String
            Get
                Return Me.motivoLibImpedimentoField
            End Get
            Set
                ' String element at Order 11, written between dthLibImpedimento and nroReq
                ' whatever its value.
                Me.motivoLibImpedimentoField = value
                Me.RaisePropertyChanged("motivoLibImpedimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroReq() As Long
            Get
                Return Me.nroReqField
            End Get
            Set
                ' Long element at Order 12. nroRequerimentoFormatado is a separate string element,
                ' and this class keeps no link between the two.
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroReqSpecified() As Boolean
            Get
                Return Me.nroReqFieldSpecified
            End Get
            Set
                Me.nroReqFieldSpecified = value
                Me.RaisePropertyChanged("nroReqSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroRequerimentoFormatado() As String
            Get
                Return Me.nroRequerimentoFormatadoField
            End Get
            Set
                ' The string is stored as given, with no formatting check. Any text, including
                ' Nothing, is accepted.
                Me.nroRequerimentoFormatadoField = value
                Me.RaisePropertyChanged("nroRequerimentoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property setorPosse() As String
            Get
                Return Me.setorPosseField
            End Get
            Set
                Me.setorPosseField = value
                Me.RaisePropertyChanged("setorPosse")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property situacaoVinc() As Short
            Get
                Return Me.situacaoVincField
            End Get
            Set
                ' Last element of the record, Order 15. It is sent only with situacaoVincSpecified
                ' True.
                Me.situacaoVincField = value
                Me.RaisePropertyChanged("situacaoVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoVincSpecified() As Boolean
            Get
                Return Me.situacaoVincFieldSpecified
            End Get
            Set
                ' Last flag-notify pair in this class. Every property here, flags included, raises
                ' PropertyChanged on set.
                Me.situacaoVincFieldSpecified = value
                Me.RaisePropertyChanged("situacaoVincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event contract as the other classes in this namespace. Each class declares its own
        ''' event, so listeners must subscribe per instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created per raise. The sender is Me, so a handler
            ' shared across several records can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class rgpnInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record written as 24 elements in Order 0 to 23, with ten value-type members paired with
        ''' Specified flags. It also contains a repeated element of nested rgpnProcVincCassacaoED
        ''' records at Order 13.
        ''' </summary>
        Private artigoCtbField As String
        
        ''' <summary>
        ''' Short paired with a flag. A separate string element at Order 7 travels next to it, and
        ''' the class keeps the two consistent in no way.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, optional through codInfrFieldSpecified. Value 0 with the flag True is sent as an
        ''' explicit 0.
        ''' </summary>
        Private codInfrField As Long
        
        Private codInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer, holding -2147483648 to 2147483647. It is sent only when codOatFieldSpecified is
        ''' True.
        ''' </summary>
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Stored as an Integer and not as a Date, so no conversion or validation takes place. The
        ''' number is serialized exactly as assigned when dataFieldSpecified is True.
        ''' </summary>
        Private dataField As Integer
        
        Private dataFieldSpecified As Boolean
        
        Private descricaoField As String
        
        Private descricaoGddMotCancInfrField As String
        
        ''' <summary>
        ''' Only Date member of this record. It defaults to Date.MinValue and is written only with
        ''' its flag set.
        ''' </summary>
        Private dthLimReativacaoField As Date
        
        Private dthLimReativacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no flag. Nothing omits the element, and any text is passed through
        ''' unchecked.
        ''' </summary>
        Private ehRenainfField As String
        
        ''' <summary>
        ''' Integer, kept apart from data and paired with its own flag, so either one can be sent
        ''' without the other.
        ''' </summary>
        Private horaField As Integer
        
        Private horaFieldSpecified As Boolean
        
        Private indReutilizadaField As String
        
        ''' <summary>
        ''' SByte, holding -128 to 127. Converting a larger value such as 200 into it throws
        ''' OverflowException under VB's default checked conversions, before the setter runs.
        ''' </summary>
        Private indSitField As SByte
        
        Private indSitFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of nested records. Because XmlElement is applied to an array, each item is written
        ''' as its own sibling element named listaProcVincCassacao directly inside this record, with
        ''' no wrapping list element. For example, two items give two consecutive
        ''' listaProcVincCassacao elements between indSit and local.
        ''' </summary>
        Private listaProcVincCassacaoField() As rgpnProcVincCassacaoED
        
        Private localField As String
        
        Private marcaVeicField As String
        
        Private municipioLocalField As String
        
        Private nsuAinfrField As String
        
        Private orgaoFiscalizadorField As String
        
        Private placaVeicField As String
        
        ''' <summary>
        ''' Integer, optional through its flag. A negative number is not rejected here.
        ''' </summary>
        Private pontuacaoField As Integer
        
        Private pontuacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer with its own Specified flag. It is serialized like any other optional number,
        ''' and this class gives it no ordering role.
        ''' </summary>
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, like indSit, with the same -128 to 127 range and its own presence flag.
        ''' </summary>
        Private tipoResponsField As SByte
        
        Private tipoResponsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Final element, Order 23. A string with no flag, so Nothing omits it.
        ''' </summary>
        Private ufLocalField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property artigoCtb() As String
            Get
                ' Plain getter, typical of this class. No getter in this file computes or
                ' validates anything.
                Return Me.artigoCtbField
            End Get
            Set
                Me.artigoCtbField = value
                Me.RaisePropertyChanged("artigoCtb")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codInfr() As Long
            Get
                Return Me.codInfrField
            End Get
            Set
                ' The setter does not check the value. Validation, if any, has to happen before
                ' assignment.
                Me.codInfrField = value
                Me.RaisePropertyChanged("codInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codInfrSpecified() As Boolean
            Get
                Return Me.codInfrFieldSpecified
            End Get
            Set
                Me.codInfrFieldSpecified = value
                Me.RaisePropertyChanged("codInfrSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codOat() As Integer
            Get
                Return Me.codOatField
            End Get
            Set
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
            Set
                Me.codOatFieldSpecified = value
                Me.RaisePropertyChanged("codOatSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property data() As Integer
            Get
                Return Me.dataField
            End Get
            Set
                ' Assigning data does not set dataSpecified. Both must be set for the number to
                ' appear in the XML.
                Me.dataField = value
                Me.RaisePropertyChanged("data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataSpecified() As Boolean
            Get
                Return Me.dataFieldSpecified
            End Get
            Set
                Me.dataFieldSpecified = value
                Me.RaisePropertyChanged("dataSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricaoGddMotCancInfr() As String
            Get
                Return Me.descricaoGddMotCancInfrField
            End Get
            Set
                Me.descricaoGddMotCancInfrField = value
                Me.RaisePropertyChanged("descricaoGddMotCancInfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLimReativacao() As Date
            Get
                Return Me.dthLimReativacaoField
            End Get
            Set
                ' Date setter. Kind handling on output is the same as for the dates in
                ' rgpnProcVincCassacaoED.
                Me.dthLimReativacaoField = value
                Me.RaisePropertyChanged("dthLimReativacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimReativacaoSpecified() As Boolean
            Get
                Return Me.dthLimReativacaoFieldSpecified
            End Get
            Set
                Me.dthLimReativacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLimReativacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ehRenainf() As String
            Get
                Return Me.ehRenainfField
            End Get
            Set
                Me.ehRenainfField = value
                Me.RaisePropertyChanged("ehRenainf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property hora() As Integer
            Get
                Return Me.horaField
            End Get
            Set
                Me.horaField = value
                Me.RaisePropertyChanged("hora")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property horaSpecified() As Boolean
            Get
                Return Me.horaFieldSpecified
            End Get
            Set
                Me.horaFieldSpecified = value
                Me.RaisePropertyChanged("horaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indReutilizada() As String
            Get
                Return Me.indReutilizadaField
            End Get
            Set
                Me.indReutilizadaField = value
                Me.RaisePropertyChanged("indReutilizada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indSit() As SByte
            Get
                Return Me.indSitField
            End Get
            Set
                Me.indSitField = value
                Me.RaisePropertyChanged("indSit")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSitSpecified() As Boolean
            Get
                Return Me.indSitFieldSpecified
            End Get
            Set
                ' Flag for indSit. It is True after reading XML that contained an indSit element,
                ' and False otherwise.
                Me.indSitFieldSpecified = value
                Me.RaisePropertyChanged("indSitSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaProcVincCassacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=13)>  _
        Public Property listaProcVincCassacao() As rgpnProcVincCassacaoED()
            Get
                ' Returns the live array. Editing an item in it, or replacing one slot, raises no
                ' PropertyChanged here.
                Return Me.listaProcVincCassacaoField
            End Get
            Set
                ' PropertyChanged fires only when the whole array reference is replaced. With
                ' IsNullable True, a Nothing slot inside the array is written as an element marked
                ' xsi:nil="true" rather than skipped, so item count and position are kept.
                Me.listaProcVincCassacaoField = value
                Me.RaisePropertyChanged("listaProcVincCassacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property local() As String
            Get
                Return Me.localField
            End Get
            Set
                Me.localField = value
                Me.RaisePropertyChanged("local")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property marcaVeic() As String
            Get
                Return Me.marcaVeicField
            End Get
            Set
                Me.marcaVeicField = value
                Me.RaisePropertyChanged("marcaVeic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property municipioLocal() As String
            Get
                Return Me.municipioLocalField
            End Get
            Set
                Me.municipioLocalField = value
                Me.RaisePropertyChanged("municipioLocal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nsuAinfr() As String
            Get
                Return Me.nsuAinfrField
            End Get
            Set
                Me.nsuAinfrField = value
                Me.RaisePropertyChanged("nsuAinfr")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property orgaoFiscalizador() As String
            Get
                Return Me.orgaoFiscalizadorField
            End Get
            Set
                Me.orgaoFiscalizadorField = value
                Me.RaisePropertyChanged("orgaoFiscalizador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property placaVeic() As String
            Get
                Return Me.placaVeicField
            End Get
            Set
                Me.placaVeicField = value
                Me.RaisePropertyChanged("placaVeic")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property pontuacao() As Integer
            Get
                Return Me.pontuacaoField
            End Get
            Set
                ' Stores the score without clamping. The value reaches the XML only if
                ' pontuacaoSpecified is True.
                Me.pontuacaoField = value
                Me.RaisePropertyChanged("pontuacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pontuacaoSpecified() As Boolean
            Get
                Return Me.pontuacaoFieldSpecified
            End Get
            Set
                Me.pontuacaoFieldSpecified = value
                Me.RaisePropertyChanged("pontuacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                ' Same store-then-notify order as every setter. A handler reading rowNum sees the
                ' new value.
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rowNumSpecified() As Boolean
            Get
                Return Me.rowNumFieldSpecified
            End Get
            Set
                Me.rowNumFieldSpecified = value
                Me.RaisePropertyChanged("rowNumSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tipoRespons() As SByte
            Get
                Return Me.tipoResponsField
            End Get
            Set
                ' SByte setter. An out-of-range value never gets here, because conversion fails
                ' first.
                Me.tipoResponsField = value
                Me.RaisePropertyChanged("tipoRespons")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoResponsSpecified() As Boolean
            Get
                Return Me.tipoResponsFieldSpecified
            End Get
            Set
                Me.tipoResponsFieldSpecified = value
                Me.RaisePropertyChanged("tipoResponsSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property ufLocal() As String
            Get
                Return Me.ufLocalField
            End Get
            Set
                Me.ufLocalField = value
                Me.RaisePropertyChanged("ufLocal")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event per instance. Subscribing to a rgpnInfracaoED does not relay changes made
        ''' inside the records held in listaProcVincCassacao.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised on the caller's thread. A bound UI listener may need the
            ' assignment made on its own thread.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class listaRGPNInfracaoEDPorCodProcessoPenalidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries one argument element, arg0, at Order 0. With Nothing assigned, the serialized
        ''' wrapper element is written with no arg0 child.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference and notifies with "arg0". The nested object's own edits are
                ' not reported through this class.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Event required by INotifyPropertyChanged. It is raised only from arg0's setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification pattern as the other three classes. The sender is this wrapper and
            ' the property name is always "arg0".
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
