' Defines XML-serializable data classes for a SOAP-style web service: an event record linked to a
' penalty process type, an audit block of inclusion and update stamps, and a wrapper around a
' single argument. Each class keeps its values in private fields behind properties. Every setter
' stores the value and then raises PropertyChanged, so bound listeners hear of each assignment.
' Value-type members are paired with Boolean Specified flags: the XmlSerializer reads a flag to
' decide whether to write the element, and sets it when the element is read. Element sequence on
' the wire follows the Order values, and the event record nests the audit block and other record
' types.
Namespace GpnTipoProcessoPenalidadeEventoWS
    ''' <remarks/>
    <Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoProcessoPenalidadeEventoAssociaED))> _
    Public Class tipoProcessoPenalidadeEventoED
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing value for codEvento. As an Integer it defaults to 0, so a real 0 and "never set"
        ''' can only be told apart through codEventoFieldSpecified.
        ''' </summary>
        Private codEventoField As Integer

        ''' <summary>
        ''' The serializer reads this flag through codEventoSpecified. While it is False, the
        ''' codEvento element is left out even if the field holds a value. A caller that sets
        ''' codEvento = 42 without setting the flag sends no 42 at all.
        ''' </summary>
        Private codEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Same value-plus-flag pairing as codEvento. After deserialization,
        ''' codTpProcPenlFieldSpecified is True only when the incoming XML carried the element.
        ''' </summary>
        Private codTpProcPenlField As Integer

        Private codTpProcPenlFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed members like this one have no Specified partner. Nothing is simply
        ''' omitted from the output, and a missing element leaves the field Nothing after reading.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        Private eventoEDField As eventoED

        ''' <summary>
        ''' Held as Short, so the range is -32768 to 32767. A caller assigning a larger Integer
        ''' overflows at the assignment, before this class sees it.
        ''' </summary>
        Private folhaField As Short

        Private folhaFieldSpecified As Boolean

        ''' <summary>
        ''' indAtivo and indHistorico are free strings. Nothing in this class restricts them to
        ''' particular codes or lengths.
        ''' </summary>
        Private indAtivoField As String

        Private indHistoricoField As String

        Private nroIntTipoDocField As Integer

        Private nroIntTipoDocFieldSpecified As Boolean

        Private nroIntTpProcEveField As Integer

        Private nroIntTpProcEveFieldSpecified As Boolean

        ''' <summary>
        ''' Booleans need their Specified flag too. Without it, an explicit False and an absent
        ''' element both read back as False.
        ''' </summary>
        Private temDocumentoArmazenadoField As Boolean

        Private temDocumentoArmazenadoFieldSpecified As Boolean

        Private temRotaField As Boolean

        Private temRotaFieldSpecified As Boolean

        Private tipoDocumentoEDField As tipoDocumentoED

        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property codEvento() As Integer
            Get
                Return Me.codEventoField
            End Get
            Set(ByVal value As Integer)
                ' The value is stored before the event is raised, so a handler reading codEvento
                ' sees the new value. The event fires even when the value did not change.
                Me.codEventoField = value
                ' Binding listeners match on this literal. If the property is renamed without
                ' updating the string, change notification breaks silently.
                Me.RaisePropertyChanged("codEvento")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codEventoSpecified() As Boolean
            Get
                Return Me.codEventoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' The flag raises its own notification, separate from codEvento's, so a listener
                ' watching only codEvento does not hear when the flag flips.
                Me.codEventoFieldSpecified = value
                Me.RaisePropertyChanged("codEventoSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codTpProcPenl() As Integer
            Get
                ' Order 1 places this element right after codEvento. Every serialized member here
                ' carries an Order, so a new member needs a distinct Order too, or the
                ' XmlSerializer rejects the type.
                Return Me.codTpProcPenlField
            End Get
            Set(ByVal value As Integer)
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codTpProcPenlFieldSpecified = value
                Me.RaisePropertyChanged("codTpProcPenlSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                ' Returns the stored reference to the audit block, so a caller editing its members
                ' changes this record's data. Those inner edits raise PropertyChanged on the audit
                ' block, not on this record.
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedadesOrg)
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' The session object is replaced wholesale by the setter, with no merging of old
                ' and new contents.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property eventoED() As eventoED
            Get
                ' Nothing here keeps the nested eventoED consistent with codEvento. Both are
                ' stored and serialized independently, so a caller changing one should decide
                ' whether the other must follow.
                Return Me.eventoEDField
            End Get
            Set(ByVal value As eventoED)
                Me.eventoEDField = value
                Me.RaisePropertyChanged("eventoED")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property folha() As Short
            Get
                Return Me.folhaField
            End Get
            Set(ByVal value As Short)
                ' The Short reaches the field unchanged; no range or sign check is applied in the
                ' setter.
                Me.folhaField = value
                Me.RaisePropertyChanged("folha")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property folhaSpecified() As Boolean
            Get
                Return Me.folhaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Leaving folhaSpecified False after setting folha drops the element from the
                ' output, and the value stays only in memory.
                Me.folhaFieldSpecified = value
                Me.RaisePropertyChanged("folhaSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set(ByVal value As String)
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property indHistorico() As String
            Get
                Return Me.indHistoricoField
            End Get
            Set(ByVal value As String)
                Me.indHistoricoField = value
                Me.RaisePropertyChanged("indHistorico")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntTipoDoc() As Integer
            Get
                ' nroIntTipoDoc and the nested tipoDocumentoED are independent members. Setting
                ' one neither fills nor validates the other.
                Return Me.nroIntTipoDocField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDocField = value
                Me.RaisePropertyChanged("nroIntTipoDoc")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoDocSpecified() As Boolean
            Get
                Return Me.nroIntTipoDocFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDocFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDocSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property nroIntTpProcEve() As Integer
            Get
                Return Me.nroIntTpProcEveField
            End Get
            Set(ByVal value As Integer)
                ' Because RaiseEvent runs handlers synchronously, a slow or throwing handler
                ' delays or aborts this setter after the field has already been assigned.
                Me.nroIntTpProcEveField = value
                Me.RaisePropertyChanged("nroIntTpProcEve")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTpProcEveSpecified() As Boolean
            Get
                Return Me.nroIntTpProcEveFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTpProcEveFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcEveSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property temDocumentoArmazenado() As Boolean
            Get
                Return Me.temDocumentoArmazenadoField
            End Get
            Set(ByVal value As Boolean)
                ' After deserialization, check temDocumentoArmazenadoSpecified before relying on
                ' this value, since an absent element and an explicit False both read back as
                ' False.
                Me.temDocumentoArmazenadoField = value
                Me.RaisePropertyChanged("temDocumentoArmazenado")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property temDocumentoArmazenadoSpecified() As Boolean
            Get
                Return Me.temDocumentoArmazenadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.temDocumentoArmazenadoFieldSpecified = value
                Me.RaisePropertyChanged("temDocumentoArmazenadoSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property temRota() As Boolean
            Get
                Return Me.temRotaField
            End Get
            Set(ByVal value As Boolean)
                ' temRota follows the same value-plus-flag rule. Both the value and
                ' temRotaSpecified must be set for True to reach the wire.
                Me.temRotaField = value
                Me.RaisePropertyChanged("temRota")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property temRotaSpecified() As Boolean
            Get
                Return Me.temRotaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.temRotaFieldSpecified = value
                Me.RaisePropertyChanged("temRotaSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property tipoDocumentoED() As tipoDocumentoED
            Get
                Return Me.tipoDocumentoEDField
            End Get
            Set(ByVal value As tipoDocumentoED)
                ' The setter does not check whether this matches nroIntTipoDoc.
                Me.tipoDocumentoEDField = value
                Me.RaisePropertyChanged("tipoDocumentoED")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set(ByVal value As tipoProcessoPenalidadeED)
                ' As the last element, at Order 14, this nested record is written after all scalar
                ' members of the event record.
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' Declared with Implements, so code holding the object as INotifyPropertyChanged
        ''' subscribes to this same event. VB's RaiseEvent does nothing when no handler is attached,
        ''' so setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class and any subclass can raise the notification. Each call
        ''' allocates a new PropertyChangedEventArgs carrying the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a handler shared between several records can tell which
            ' instance changed.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")> _
    Public Class controlePropriedadesOrg
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A Date defaults to its minimum value, so ctrDthAtuFieldSpecified decides whether a real
        ''' update timestamp is sent. The serializer writes the value in xs:dateTime form.
        ''' </summary>
        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        ''' <summary>
        ''' Inclusion timestamp, paired with its own flag. Inclusion and update stamps are set and
        ''' serialized separately; nothing here orders one relative to the other.
        ''' </summary>
        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' The address and origin strings are stored as given, with no format check. Nothing leaves
        ''' them out of the XML.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' User identifiers are Long values. Each has a Specified flag, so an unset identifier and
        ''' 0 can be told apart on the wire.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set(ByVal value As Date)
                ' Assigning a timestamp does not set ctrDthAtuSpecified. Both must be set for the
                ' update time to be written.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set(ByVal value As Date)
                ' Same storing-then-notifying order as the other setters. Handlers see the new
                ' inclusion time.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set(ByVal value As String)
                ' As with all string members of this block, Nothing is omitted from the XML and an
                ' empty string is written as an empty element.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set(ByVal value As String)
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set(ByVal value As String)
                ' Order 4 fixes this element's position between the address strings and the user
                ' identifiers.
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set(ByVal value As String)
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set(ByVal value As Long)
                ' Stores the updating user's identifier. ctrUsuAtuSpecified must also be True for
                ' it to be serialized.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set(ByVal value As Long)
                ' Stores the including user's identifier. Like the other audit members, it is kept
                ' as given and never derived from the update fields.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This is an independent event for the audit block. Subscribing to the outer event record
        ''' does not deliver notifications raised here.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class has its own copy of this helper. A change in how notifications are raised
        ''' must be repeated in all three classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <remarks/>
    <Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tipoprocessopenalidadeevento.gpn.det.teltalix.com/")> _
    Public Class listaFluxoTipoProcessoPenalidade
        Implements Global.System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The wrapper's single element. As a reference type it has no Specified flag, and Nothing
        ''' produces a wrapper with no arg0 element.
        ''' </summary>
        Private arg0Field As tipoProcessoPenalidadeED

        ''' <remarks/>
        <Global.System.Xml.Serialization.XmlElementAttribute(Form:=Global.System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As tipoProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As tipoProcessoPenalidadeED)
                ' Replacing arg0 raises arg0 once. Edits made later inside the held record are not
                ' reported through this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' The wrapper's own change event. It carries notifications for arg0 only.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged with the wrapper as sender, in the same way as the other two
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
