' Defines data types that XmlSerializer maps to and from child elements in one XML namespace, each
' also raising PropertyChanged so listeners see every assignment. valorCampoED holds a value in
' date, numeric or text form and can point at a campoAndamentoED; eventoED carries a
' controlePropriedadesOrg and is extended by eventoFluxoPenalidadeED, which the serializer accepts
' wherever an eventoED is declared. Each value-typed member has a companion Boolean ending in
' Specified that decides whether its element is written, and assigning the value never sets that
' flag, so callers must set both. Every setter stores the value first, then raises the
' notification.
Namespace GpnCondutorWS

    ''' <summary>
    ''' Carries one value in three independent slots, valorDth, valorNum and valorTxt; nothing here
    ''' stops more than one being filled, and each filled slot is written as its own element. The
    ''' class-level attributes make the debugger step over its members, open it in code view rather
    ''' than a designer, and place the type in the service's XML namespace.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class valorCampoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the nested campoAndamentoED as a separate object; assigning it does not update the
        ''' flat nroIntCampoAndamento number below, and the nested object has its own copy of that
        ''' number, so the two can disagree unless the caller keeps them in step.
        ''' </summary>
        Private campoAndamentoEDField As campoAndamentoED

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Value types cannot be Nothing, so an unset Integer is simply 0 and cannot by itself show
        ''' whether the number was supplied.
        ''' </summary>
        Private nroIntAndamentoField As Integer

        ''' <summary>
        ''' Paired with nroIntAndamentoField: XmlSerializer writes the number only while this is
        ''' True, and sets it to True when it reads the element, so False after deserializing means
        ''' the element was absent.
        ''' </summary>
        Private nroIntAndamentoFieldSpecified As Boolean

        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        Private nroIntValorCampoField As Integer

        Private nroIntValorCampoFieldSpecified As Boolean

        ''' <summary>
        ''' Starts at Date's default value; if valorDthSpecified is set True without assigning a
        ''' date, that default is what gets written.
        ''' </summary>
        Private valorDthField As Date

        Private valorDthFieldSpecified As Boolean

        ''' <summary>
        ''' A Long maps to a 64-bit XML integer, so any value in the full Long range round-trips.
        ''' </summary>
        Private valorNumField As Long

        Private valorNumFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed members need no Specified flag: XmlSerializer leaves out the element
        ''' while the field is Nothing and writes it as soon as a string, even an empty one, is
        ''' assigned.
        ''' </summary>
        Private valorTxtField As String

        ''' <summary>
        ''' Order fixes the position of each element inside the type's sequence, here 0 to 7;
        ''' XmlSerializer requires Order on every serialized member of a type once any has it, so a
        ''' new member must take the next free number. Unqualified form writes the child element
        ''' without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property campoAndamentoED() As campoAndamentoED
            Get
                Return Me.campoAndamentoEDField
            End Get
            Set
                ' Storing before raising matters: a handler that reads the property back from
                ' inside PropertyChanged sees the new value, not the old one.
                Me.campoAndamentoEDField = value
                Me.RaisePropertyChanged("campoAndamentoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Written only when nroIntAndamentoSpecified is True; a value of 0 with the flag set is
        ''' still sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntAndamento() As Integer
            Get
                Return Me.nroIntAndamentoField
            End Get
            Set
                Me.nroIntAndamentoField = value
                Me.RaisePropertyChanged("nroIntAndamento")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer finds it by its name, the
        ''' value property's name followed by Specified, so renaming either side silently breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAndamentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other Integer members, a 32-bit value whose element appears only when its
        ''' companion flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntValorCampo() As Integer
            Get
                Return Me.nroIntValorCampoField
            End Get
            Set
                Me.nroIntValorCampoField = value
                Me.RaisePropertyChanged("nroIntValorCampo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntValorCampoSpecified() As Boolean
            Get
                Return Me.nroIntValorCampoFieldSpecified
            End Get
            Set
                Me.nroIntValorCampoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntValorCampoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: assigning a date here while valorDthSpecified stays False produces no valorDth
        ''' element, so the receiver sees no date at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property valorDth() As Date
            Get
                Return Me.valorDthField
            End Get
            Set
                Me.valorDthField = value
                Me.RaisePropertyChanged("valorDth")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDthSpecified() As Boolean
            Get
                Return Me.valorDthFieldSpecified
            End Get
            Set
                Me.valorDthFieldSpecified = value
                Me.RaisePropertyChanged("valorDthSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Example: valorNum = 42 with valorNumSpecified = False sends nothing for this slot;
        ''' setting the flag True then writes 42. A deserialized message with no valorNum element
        ''' leaves 0 here and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property valorNum() As Long
            Get
                Return Me.valorNumField
            End Get
            Set
                Me.valorNumField = value
                Me.RaisePropertyChanged("valorNum")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorNumSpecified() As Boolean
            Get
                Return Me.valorNumFieldSpecified
            End Get
            Set
                Me.valorNumFieldSpecified = value
                Me.RaisePropertyChanged("valorNumSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element of the sequence, at position 7; a Nothing value leaves it out of the XML
        ''' entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property valorTxt() As String
            Get
                Return Me.valorTxtField
            End Get
            Set
                Me.valorTxtField = value
                Me.RaisePropertyChanged("valorTxt")
            End Set
        End Property

        ''' <summary>
        ''' Raised by every setter in the class, including assignments that do not change the stored
        ''' value, because no setter compares old and new.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Wraps the property name in the event arguments; RaiseEvent does nothing when no handler
        ''' is attached, so setters are cheap on unobserved objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a pair of records, one set ending in Atu and one ending in Inc, each with a Date, a
    ''' string ending in NroIp, a string ending in Org and a Long ending in Usu. Only the Date and
    ''' Long members have Specified flags; the four strings are written whenever they are not
    ''' Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Date and Long fields default to their type's zero value, which is written only if the
        ''' matching Specified flag is set.
        ''' </summary>
        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' No companion flag: an unassigned IP string is Nothing and its element is omitted.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' A Long with its own flag; setting ctrUsuAtu without ctrUsuAtuSpecified leaves it out of
        ''' the XML.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 to 7 here follows the Atu-then-Inc pairs within each kind of member, not the
        ''' order of the fields above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside ctrDthAtu for the date to be sent; reading a message sets it
        ''' True only when the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        ''' <summary>
        ''' Last of the four strings; like the others it carries no validation of its content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same notification helper as in the other types, repeated per class because each
        ''' implements INotifyPropertyChanged on its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' XmlInclude registers eventoFluxoPenalidadeED with the serializer, so a member typed eventoED
    ''' may hold the derived object and is then written with an xsi:type marker; without it
    ''' serializing such an instance fails. The derived class reuses this class's event and
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(eventoFluxoPenalidadeED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class eventoED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' codEtapa and codEvento are plain Integers guarded by Specified flags like the other
        ''' value members.
        ''' </summary>
        Private codEtapaField As Integer

        Private codEtapaFieldSpecified As Boolean

        Private codEventoField As Integer

        Private codEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a reference to a controlePropriedadesOrg, whose own Specified flags decide which
        ''' of its dates and numbers appear inside this element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Despite its name this member is serialized at position 4 like any other; only XmlIgnore
        ''' would keep it out of the XML, and it has none.
        ''' </summary>
        Private dataGeracaoRelatorioTransientField As Date

        Private dataGeracaoRelatorioTransientFieldSpecified As Boolean

        ''' <summary>
        ''' Free text written whenever it is not Nothing.
        ''' </summary>
        Private descricaoField As String

        Private dthEventoField As Date

        Private dthEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds an etapaED object; its link to the plain codEtapa number above is not enforced
        ''' here, so both are sent as given.
        ''' </summary>
        Private etapaEDField As etapaED

        ''' <summary>
        ''' Both indicator members are strings, so any text is accepted and sent unchanged.
        ''' </summary>
        Private indAtivoField As String

        Private indExecAutomaticaField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEtapa() As Integer
            Get
                Return Me.codEtapaField
            End Get
            Set
                Me.codEtapaField = value
                Me.RaisePropertyChanged("codEtapa")
            End Set
        End Property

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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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

        ''' <summary>
        ''' Written only while dataGeracaoRelatorioTransientSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataGeracaoRelatorioTransient() As Date
            Get
                Return Me.dataGeracaoRelatorioTransientField
            End Get
            Set
                Me.dataGeracaoRelatorioTransientField = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransient")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataGeracaoRelatorioTransientSpecified() As Boolean
            Get
                Return Me.dataGeracaoRelatorioTransientFieldSpecified
            End Get
            Set
                Me.dataGeracaoRelatorioTransientFieldSpecified = value
                Me.RaisePropertyChanged("dataGeracaoRelatorioTransientSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Example: a message without a dthEvento element leaves this at Date's default and
        ''' dthEventoSpecified False, so check the flag before trusting the date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its type etapaED, which VB allows; the element name
        ''' comes from the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property etapaED() As etapaED
            Get
                Return Me.etapaEDField
            End Get
            Set
                Me.etapaEDField = value
                Me.RaisePropertyChanged("etapaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Last element of the base sequence, at position 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indExecAutomatica() As String
            Get
                Return Me.indExecAutomaticaField
            End Get
            Set
                Me.indExecAutomaticaField = value
                Me.RaisePropertyChanged("indExecAutomatica")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so eventoFluxoPenalidadeED, which declares no event of its own, can raise
        ''' notifications through the base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Adds route and step details to eventoED. XmlSerializer writes the inherited elements first,
    ''' positions 0 to 9, then these, so its own Order values start again at 0 and only rank members
    ''' within this class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class eventoFluxoPenalidadeED
        Inherits eventoED

        ''' <summary>
        ''' A Short maps to a 16-bit XML integer, so values outside the Short range cannot be
        ''' carried here.
        ''' </summary>
        Private codGddResultOperField As Short

        Private codGddResultOperFieldSpecified As Boolean

        Private codigoEtapaRotaField As Integer

        Private codigoEtapaRotaFieldSpecified As Boolean

        ''' <summary>
        ''' Separate from the inherited codEvento: both are serialized as distinct elements, and
        ''' assigning one leaves the other unchanged.
        ''' </summary>
        Private codigoEventoField As Integer

        Private codigoEventoFieldSpecified As Boolean

        Private codigoEventoRotaField As Integer

        Private codigoEventoRotaFieldSpecified As Boolean

        Private descricaoEtapaField As String

        Private descricaoEtapaRotaField As String

        Private descricaoEventoRotaField As String

        ''' <summary>
        ''' Position 0 among the derived members only; in the XML it comes after indExecAutomatica
        ''' from the base class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddResultOper() As Short
            Get
                Return Me.codGddResultOperField
            End Get
            Set
                Me.codGddResultOperField = value
                ' Uses the inherited RaisePropertyChanged, so PropertyChanged listeners attached
                ' through the base type also see changes to these derived members.
                Me.RaisePropertyChanged("codGddResultOper")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddResultOperSpecified() As Boolean
            Get
                Return Me.codGddResultOperFieldSpecified
            End Get
            Set
                Me.codGddResultOperFieldSpecified = value
                Me.RaisePropertyChanged("codGddResultOperSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoEtapaRota() As Integer
            Get
                Return Me.codigoEtapaRotaField
            End Get
            Set
                Me.codigoEtapaRotaField = value
                Me.RaisePropertyChanged("codigoEtapaRota")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEtapaRotaSpecified() As Boolean
            Get
                Return Me.codigoEtapaRotaFieldSpecified
            End Get
            Set
                Me.codigoEtapaRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEtapaRotaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigoEvento() As Integer
            Get
                Return Me.codigoEventoField
            End Get
            Set
                Me.codigoEventoField = value
                Me.RaisePropertyChanged("codigoEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoSpecified() As Boolean
            Get
                Return Me.codigoEventoFieldSpecified
            End Get
            Set
                Me.codigoEventoFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codigoEventoRota() As Integer
            Get
                Return Me.codigoEventoRotaField
            End Get
            Set
                Me.codigoEventoRotaField = value
                Me.RaisePropertyChanged("codigoEventoRota")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoEventoRotaSpecified() As Boolean
            Get
                Return Me.codigoEventoRotaFieldSpecified
            End Get
            Set
                Me.codigoEventoRotaFieldSpecified = value
                Me.RaisePropertyChanged("codigoEventoRotaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The three description strings have no flags and are omitted while Nothing;
        ''' descricaoEtapa is separate from the inherited descricao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoEtapa() As String
            Get
                Return Me.descricaoEtapaField
            End Get
            Set
                Me.descricaoEtapaField = value
                Me.RaisePropertyChanged("descricaoEtapa")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoEtapaRota() As String
            Get
                Return Me.descricaoEtapaRotaField
            End Get
            Set
                Me.descricaoEtapaRotaField = value
                Me.RaisePropertyChanged("descricaoEtapaRota")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoEventoRota() As String
            Get
                Return Me.descricaoEventoRotaField
            End Get
            Set
                Me.descricaoEventoRotaField = value
                Me.RaisePropertyChanged("descricaoEventoRota")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes the field that a valorCampoED points at through its campoAndamentoED property, and
    ''' keeps its own dadosSessao reference and its own nroIntCampoAndamento, neither tied to those
    ''' of valorCampoED.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://condutor.gpn.det.teltalix.com/")>  _
    Public Class campoAndamentoED
        Implements System.ComponentModel.INotifyPropertyChanged

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private nomeField As String

        Private nroIntCampoAndamentoField As Integer

        Private nroIntCampoAndamentoFieldSpecified As Boolean

        ''' <summary>
        ''' SByte maps to a signed 8-bit XML integer, so only values from -128 to 127 can be held.
        ''' </summary>
        Private tpFormatoField As SByte

        Private tpFormatoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCampoAndamento() As Integer
            Get
                Return Me.nroIntCampoAndamentoField
            End Get
            Set
                Me.nroIntCampoAndamentoField = value
                Me.RaisePropertyChanged("nroIntCampoAndamento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCampoAndamentoSpecified() As Boolean
            Get
                Return Me.nroIntCampoAndamentoFieldSpecified
            End Get
            Set
                Me.nroIntCampoAndamentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCampoAndamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written at position 4 only when tpFormatoSpecified is True; an unset value reads as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpFormato() As SByte
            Get
                Return Me.tpFormatoField
            End Get
            Set
                Me.tpFormatoField = value
                Me.RaisePropertyChanged("tpFormato")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFormatoSpecified() As Boolean
            Get
                Return Me.tpFormatoFieldSpecified
            End Get
            Set
                Me.tpFormatoFieldSpecified = value
                Me.RaisePropertyChanged("tpFormatoSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the name the setter passes, which matches the property being
        ''' assigned.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
