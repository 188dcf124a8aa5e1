' Defines three XML-mapped data classes for XmlSerializer. rgpnInfracaoED holds an array of
' rgpnProcVincCassacaoED, and each of those holds one controlePropriedadesOrg, so the serializer
' walks that tree from root to leaf when writing and rebuilds it the same way when reading. Every
' property is a plain field accessor whose setter stores the value and then raises PropertyChanged
' with the property's own name. Each value-typed member is paired with an XmlIgnore'd ...Specified
' flag that decides whether its element appears, so callers must set both the value and the flag.
' The Order arguments, not the declaration order, fix the sequence of elements in the output.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' Root of the tree: scalar elements plus a nested dadosSessao and the repeated
    ''' listaProcVincCassacao items. XmlType puts the type in its namespace, while each child
    ''' element is written unqualified, as Form says on every member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class rgpnInfracaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String fields need no Specified flag: XmlSerializer writes nothing for a Nothing string
        ''' here, and because IsNullable is left at its default, no xsi:nil element appears either.
        ''' </summary>
        Private artigoCtbField As String
        
        ''' <summary>
        ''' Short limits this value to -32768..32767. A caller that converts a larger number with
        ''' CShort gets an OverflowException under VB's default integer checks.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        ''' <summary>
        ''' Starts False, so a freshly constructed instance writes no codGddMotCancInfr element
        ''' until this flag is set. Every ...FieldSpecified below has the same False default.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        Private codInfrField As Long
        
        Private codInfrFieldSpecified As Boolean
        
        Private codOatField As Integer
        
        Private codOatFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as a plain Integer with no parsing or range check, so any Int32 from -2147483648 to
        ''' 2147483647 passes through unchanged.
        ''' </summary>
        Private dataField As Integer
        
        Private dataFieldSpecified As Boolean
        
        Private descricaoField As String
        
        Private descricaoGddMotCancInfrField As String
        
        ''' <summary>
        ''' Defaults to Date.MinValue. While its flag is False that default never reaches the XML,
        ''' so the flag, not the date, tells an absent value from a real one.
        ''' </summary>
        Private dthLimReativacaoField As Date
        
        Private dthLimReativacaoFieldSpecified As Boolean
        
        Private ehRenainfField As String
        
        Private horaField As Integer
        
        Private horaFieldSpecified As Boolean
        
        Private indReutilizadaField As String
        
        ''' <summary>
        ''' SByte holds only -128..127. For example, CSByte(200) in the caller throws
        ''' OverflowException before the setter is ever reached.
        ''' </summary>
        Private indSitField As SByte
        
        Private indSitFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing until assigned. The setter keeps the caller's array reference, so later writes
        ''' into that array's slots show up here without raising PropertyChanged.
        ''' </summary>
        Private listaProcVincCassacaoField() As rgpnProcVincCassacaoED
        
        Private localField As String
        
        Private marcaVeicField As String
        
        Private municipioLocalField As String
        
        Private nsuAinfrField As String
        
        Private orgaoFiscalizadorField As String
        
        Private placaVeicField As String
        
        Private pontuacaoField As Integer
        
        Private pontuacaoFieldSpecified As Boolean
        
        Private rowNumField As Integer
        
        Private rowNumFieldSpecified As Boolean
        
        Private tipoResponsField As SByte
        
        Private tipoResponsFieldSpecified As Boolean
        
        Private ufLocalField As String
        
        ''' <summary>
        ''' The attribute gives no element name, so the element takes the property name. Renaming
        ''' this property, or any other property without an explicit name, changes the XML element
        ''' the other side receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property artigoCtb() As String
            Get
                Return Me.artigoCtbField
            End Get
            Set
                ' The field is updated first and the event fires on every assignment, even when
                ' the new value equals the old one, so listeners must tolerate repeats.
                Me.artigoCtbField = value
                ' This literal must match the property name exactly for listeners that look the
                ' property up by name, so a rename needs the string changed as well.
                Me.RaisePropertyChanged("artigoCtb")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
        ''' exact name codGddMotCancInfr + Specified: False omits the element on write, and reading
        ''' a document that contains the element sets it True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                ' Setting this raises its own notification, separate from the value's, so a caller
                ' that sets both the value and the flag triggers two events.
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: setting codInfr = 42 alone leaves codInfrSpecified False and nothing is
        ''' written. Only after codInfrSpecified = True does a codInfr element containing 42 appear,
        ''' in the Order 2 position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codInfr() As Long
            Get
                Return Me.codInfrField
            End Get
            Set
                Me.codInfrField = value
                Me.RaisePropertyChanged("codInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming codInfr without renaming this property silently breaks the pairing, because the
        ''' serializer matches the flag by name only.
        ''' </summary>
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
        
        ''' <summary>
        ''' Orders here run 0 to 23 without gaps. A new serialized member must also get an Order,
        ''' because XmlSerializer rejects a type where only some element members carry one. The
        ''' ...Specified properties are exempt, since XmlIgnore removes them from the mapping.
        ''' </summary>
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
        
        ''' <summary>
        ''' On read, an absent codOat element leaves codOat at 0 and this flag False. Code consuming
        ''' a response has to test the flag before treating a 0 as a real value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Serialized as a nested element through sessionED's own XML mapping. No flag governs its
        ''' presence; only the assigned value does.
        ''' </summary>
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
        
        ''' <summary>
        ''' Despite the name, this is an integer element; the setter does no date conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property data() As Integer
            Get
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("data")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other flags: without it, data is never written.
        ''' </summary>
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
        
        ''' <summary>
        ''' No DataType is given, so XmlSerializer writes this Date as a full xs:dateTime, time of
        ''' day included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthLimReativacao() As Date
            Get
                Return Me.dthLimReativacaoField
            End Get
            Set
                Me.dthLimReativacaoField = value
                Me.RaisePropertyChanged("dthLimReativacao")
            End Set
        End Property
        
        ''' <summary>
        ''' A reactivation date of Date.MinValue can only be told apart from "not sent" through this
        ''' flag.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored as free text rather than a Boolean, so whatever string arrives is kept verbatim
        ''' with no validation.
        ''' </summary>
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
        
        ''' <summary>
        ''' Like data, a raw Integer with no conversion or range check.
        ''' </summary>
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
        
        ''' <summary>
        ''' Controls only whether hora is written; it is independent of dataSpecified, so one can be
        ''' sent without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Free text; Nothing omits the element, while an empty string still writes an empty
        ''' element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 12 places indSit after indReutilizada on the wire.
        ''' </summary>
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
        
        ''' <summary>
        ''' A read document with indSit holding 0 sets this True, which distinguishes a sent 0 from
        ''' an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSitSpecified() As Boolean
            Get
                Return Me.indSitFieldSpecified
            End Get
            Set
                Me.indSitFieldSpecified = value
                Me.RaisePropertyChanged("indSitSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array with no XmlArray wrapper writes one listaProcVincCassacao element
        ''' per item directly inside the parent, at Order 13. IsNullable True writes a Nothing slot
        ''' as an xsi:nil element instead of dropping it, so item count and positions survive.
        ''' Because the element name is given explicitly, renaming the property leaves the XML name
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProcVincCassacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaProcVincCassacao() As rgpnProcVincCassacaoED()
            Get
                Return Me.listaProcVincCassacaoField
            End Get
            Set
                ' Items are not hooked: a change inside an rgpnProcVincCassacaoED raises that
                ' item's own PropertyChanged, not this record's.
                Me.listaProcVincCassacaoField = value
                Me.RaisePropertyChanged("listaProcVincCassacao")
            End Set
        End Property
        
        ''' <summary>
        ''' An unqualified element: it carries no namespace, even though the type itself is
        ''' namespaced by XmlType.
        ''' </summary>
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
        
        ''' <summary>
        ''' Kept separate from ufLocal and local; nothing here checks that the three agree.
        ''' </summary>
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
        
        ''' <summary>
        ''' No format check on this text; any string, including an empty one, is stored and sent as
        ''' given.
        ''' </summary>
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
        
        ''' <summary>
        ''' 0 is both the default and a storable value, so pontuacaoSpecified is the only way to
        ''' tell a sent 0 from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property pontuacao() As Integer
            Get
                Return Me.pontuacaoField
            End Get
            Set
                Me.pontuacaoField = value
                Me.RaisePropertyChanged("pontuacao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Integer with its own flag; nothing here assigns or renumbers it, so whatever the caller
        ''' sets is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property rowNum() As Integer
            Get
                Return Me.rowNumField
            End Get
            Set
                Me.rowNumField = value
                Me.RaisePropertyChanged("rowNum")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Another SByte, so values are confined to -128..127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tipoRespons() As SByte
            Get
                Return Me.tipoResponsField
            End Get
            Set
                Me.tipoResponsField = value
                Me.RaisePropertyChanged("tipoRespons")
            End Set
        End Property
        
        ''' <summary>
        ''' The flags are independent of one another: setting tipoResponsSpecified has no effect on
        ''' indSitSpecified, even though both members are SByte.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element, Order 23. A member added after it would take Order 24.
        ''' </summary>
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
        ''' Declared without custom accessors, so VB backs it with a delegate field. RaiseEvent does
        ''' nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can notify for members it adds. Handlers run synchronously on
        ''' the setter's thread, so an exception from a handler reaches the code that assigned the
        ''' property after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type of listaProcVincCassacao. It carries its own dadosSessao and a nested
    ''' controlePropriedades, with Order running 0 to 15.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class rgpnProcVincCassacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private abreviaturaField As String
        
        Private clientePosseField As String
        
        ''' <summary>
        ''' The formatted text and codProcessoVinc are stored independently; setting one never
        ''' updates the other.
        ''' </summary>
        Private codProcessoFormatadoField As String
        
        Private codProcessoVincField As Long
        
        Private codProcessoVincFieldSpecified As Boolean
        
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a controlePropriedadesOrg. Nothing omits the element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descrLocalField As String
        
        ''' <summary>
        ''' Each of the three dates here has its own flag, and no ordering between them is checked.
        ''' </summary>
        Private dthImpedimentoField As Date
        
        Private dthImpedimentoFieldSpecified As Boolean
        
        Private dthInstauracaoField As Date
        
        Private dthInstauracaoFieldSpecified As Boolean
        
        Private dthLibImpedimentoField As Date
        
        Private dthLibImpedimentoFieldSpecified As Boolean
        
        Private motivoLibImpedimentoField As String
        
        Private nroReqField As Long
        
        Private nroReqFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like codProcessoFormatado, kept separately from its numeric counterpart nroReq.
        ''' </summary>
        Private nroRequerimentoFormatadoField As String
        
        Private setorPosseField As String
        
        Private situacaoVincField As Short
        
        Private situacaoVincFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes this the first child element of each list item.
        ''' </summary>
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
        
        ''' <summary>
        ''' Long, so the full Int64 range is accepted without a check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codProcessoVinc() As Long
            Get
                Return Me.codProcessoVincField
            End Get
            Set
                Me.codProcessoVincField = value
                Me.RaisePropertyChanged("codProcessoVinc")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with codProcessoVinc by exact name; both names must change together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoVincSpecified() As Boolean
            Get
                Return Me.codProcessoVincFieldSpecified
            End Get
            Set
                Me.codProcessoVincFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoVincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, limited to -32768..32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, this keeps codServ out of the XML even when a nonzero value is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Writes a nested element whose children follow controlePropriedadesOrg's own Order
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Each item has its own dadosSessao, separate from the root record's; assigning one does
        ''' not fill the other.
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
        
        ''' <summary>
        ''' Without dthImpedimentoSpecified set to True, this date is never written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthImpedimento() As Date
            Get
                Return Me.dthImpedimentoField
            End Get
            Set
                Me.dthImpedimentoField = value
                Me.RaisePropertyChanged("dthImpedimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthImpedimentoSpecified() As Boolean
            Get
                Return Me.dthImpedimentoFieldSpecified
            End Get
            Set
                Me.dthImpedimentoFieldSpecified = value
                Me.RaisePropertyChanged("dthImpedimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:dateTime when its flag is True; Date.MinValue otherwise stays local.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthInstauracao() As Date
            Get
                Return Me.dthInstauracaoField
            End Get
            Set
                Me.dthInstauracaoField = value
                Me.RaisePropertyChanged("dthInstauracao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Setting this does not require or check dthImpedimento; the two dates are fully
        ''' independent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthLibImpedimento() As Date
            Get
                Return Me.dthLibImpedimentoField
            End Get
            Set
                Me.dthLibImpedimentoField = value
                Me.RaisePropertyChanged("dthLibImpedimento")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Plain text with no link to dthLibImpedimento, so either can be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property motivoLibImpedimento() As String
            Get
                Return Me.motivoLibImpedimentoField
            End Get
            Set
                Me.motivoLibImpedimentoField = value
                Me.RaisePropertyChanged("motivoLibImpedimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12 here: the numbering restarts for each class and is not shared with
        ''' rgpnInfracaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroReq() As Long
            Get
                Return Me.nroReqField
            End Get
            Set
                Me.nroReqField = value
                Me.RaisePropertyChanged("nroReq")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, True only if a nroReq element was present.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroRequerimentoFormatado() As String
            Get
                Return Me.nroRequerimentoFormatadoField
            End Get
            Set
                Me.nroRequerimentoFormatadoField = value
                Me.RaisePropertyChanged("nroRequerimentoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14; Nothing omits the element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short; like the other flagged members, it is written only when situacaoVincSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property situacaoVinc() As Short
            Get
                Return Me.situacaoVincField
            End Get
            Set
                Me.situacaoVincField = value
                Me.RaisePropertyChanged("situacaoVinc")
            End Set
        End Property
        
        ''' <summary>
        ''' The last flag in this class. Order 15 on situacaoVinc is the final element of an item.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoVincSpecified() As Boolean
            Get
                Return Me.situacaoVincFieldSpecified
            End Get
            Set
                Me.situacaoVincFieldSpecified = value
                Me.RaisePropertyChanged("situacaoVincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate event per instance: handlers attached to the parent record do not receive
        ''' this item's changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call, as in the root class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Leaf of the tree: eight values in Atu/Inc pairs with no code linking the two sets, Order 0
    ''' to 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date.MinValue by default, sent only when ctrDthAtuFieldSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String pair with no flags: Nothing omits each element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long values are paired with flags, unlike the string pairs beside them.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0: the first child inside the controlePropriedades element.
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
        ''' Matched by the exact name ctrDthAtu + Specified.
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
        
        ''' <summary>
        ''' Independent of ctrDthAtu; no check that one date precedes the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Must be set True for ctrDthInc to be written.
        ''' </summary>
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
        
        ''' <summary>
        ''' Free text; no format is checked.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 4 places this after both IP-text elements.
        ''' </summary>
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
        
        ''' <summary>
        ''' Long, so 0 and negative values are accepted as given.
        ''' </summary>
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
        
        ''' <summary>
        ''' A set value of 0 needs this True to be sent, since 0 is also the default.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 7: the last element of this class.
        ''' </summary>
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
        
        ''' <summary>
        ''' Independent of ctrUsuAtuSpecified; either can be sent alone.
        ''' </summary>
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
        
        ''' <summary>
        ''' Not forwarded to the owning rgpnProcVincCassacaoED, so listeners on the item miss
        ''' changes made here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same synchronous notify helper as in the other two classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
