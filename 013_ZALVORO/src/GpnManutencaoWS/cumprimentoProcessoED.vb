' Data record for one penalty-fulfilment entry, exchanged with a maintenance service through
' XmlSerializer. Each property has a private backing field. Every setter stores the value and then
' raises PropertyChanged with the property's name, so data-bound views refresh. Value-type
' properties are paired with an XmlIgnore'd Specified flag that decides whether the element is
' written at all. Reference-type properties have no flag and are omitted when Nothing. The Order
' values 0 to 14 fix the element sequence the serializer writes and expects.
Option Strict Off
Option Explicit On


Namespace GpnManutencaoWS

    ''' <summary>
    ''' Serializable permits binary or remoting serialization. XmlType puts the type in the
    ''' service's namespace so the serializer matches incoming elements. DesignerCategory "code"
    ''' stops Visual Studio from opening the class in a designer.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://manutencao.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for codIndiv. It defaults to 0, but that 0 is only sent when
        ''' codIndivFieldSpecified is True.
        ''' </summary>
        Private codIndivField As Integer

        ''' <summary>
        ''' Presence flag for codIndiv. When it is False the serializer omits the element, which
        ''' lets the service tell "not sent" apart from the value 0.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean

        Private codProcessoPenalidadeField As Long

        Private codProcessoPenalidadeFieldSpecified As Boolean

        ''' <summary>
        ''' A reference type with no presence flag. A value of Nothing omits the element, and a
        ''' non-Nothing value is serialized as a nested element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' A Date field that defaults to Date.MinValue. It reaches the XML only when its flag is
        ''' True.
        ''' </summary>
        Private dthFinalSuspCnhField As Date

        Private dthFinalSuspCnhFieldSpecified As Boolean

        Private dthInicioSuspCnhField As Date

        Private dthInicioSuspCnhFieldSpecified As Boolean

        Private dthInterrompeField As Date

        Private dthInterrompeFieldSpecified As Boolean

        Private novaDthFimCumprimentoField As Date

        Private novaDthFimCumprimentoFieldSpecified As Boolean

        Private novaDthInicioCumprimentoField As Date

        Private novaDthInicioCumprimentoFieldSpecified As Boolean

        ''' <summary>
        ''' This and the next integer field follow the same value-plus-flag pattern, and neither is
        ''' sent until its flag is set.
        ''' </summary>
        Private nroIntCumprCondutorField As Integer

        Private nroIntCumprCondutorFieldSpecified As Boolean

        Private nroIntCumprimentoProcField As Integer

        Private nroIntCumprimentoProcFieldSpecified As Boolean

        Private penaResultanteField As penaCnhED

        Private processoPenalidadeEDField As processoPenalidadeED

        ''' <summary>
        ''' Status text with no flag. Nothing omits the element, while an empty string is still
        ''' written as an element.
        ''' </summary>
        Private statusAtualField As String

        ''' <summary>
        ''' Situation code held as a 16-bit Short, with a range of -32768 to 32767. It has its own
        ''' presence flag below.
        ''' </summary>
        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 makes this the first child element. The serializer requires every serialized
        ''' member to carry an Order once any member does, so a new property needs the next free
        ''' number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                ' Assigning a value does not set codIndivSpecified. For example, setting codIndiv
                ' = 5 while leaving the flag False still sends no codIndiv element, so callers
                ' must set both.
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer reads it by the name pattern
        ''' member plus Specified when writing, and sets it to True when reading if the element was
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' Flag changes also raise PropertyChanged, under their own names, so bindings can
                ' react to presence as well as value.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoPenalidadeSpecified() As Boolean
            Get
                Return Me.codProcessoPenalidadeFieldSpecified
            End Get
            Set
                Me.codProcessoPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoPenalidadeSpecified")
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthFinalSuspCnh() As Date
            Get
                Return Me.dthFinalSuspCnhField
            End Get
            Set
                Me.dthFinalSuspCnhField = value
                Me.RaisePropertyChanged("dthFinalSuspCnh")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for the suspension end date. It is False by default, so the date is
        ''' omitted until a caller sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalSuspCnhSpecified() As Boolean
            Get
                Return Me.dthFinalSuspCnhFieldSpecified
            End Get
            Set
                Me.dthFinalSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalSuspCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthInicioSuspCnh() As Date
            Get
                Return Me.dthInicioSuspCnhField
            End Get
            Set
                Me.dthInicioSuspCnhField = value
                Me.RaisePropertyChanged("dthInicioSuspCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSuspCnhSpecified() As Boolean
            Get
                Return Me.dthInicioSuspCnhFieldSpecified
            End Get
            Set
                Me.dthInicioSuspCnhFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSuspCnhSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInterrompe() As Date
            Get
                Return Me.dthInterrompeField
            End Get
            Set
                Me.dthInterrompeField = value
                Me.RaisePropertyChanged("dthInterrompe")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInterrompeSpecified() As Boolean
            Get
                Return Me.dthInterrompeFieldSpecified
            End Get
            Set
                Me.dthInterrompeFieldSpecified = value
                Me.RaisePropertyChanged("dthInterrompeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' New fulfilment end date. Like the other dates, it needs novaDthFimCumprimentoSpecified
        ''' set to True to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property novaDthFimCumprimento() As Date
            Get
                Return Me.novaDthFimCumprimentoField
            End Get
            Set
                Me.novaDthFimCumprimentoField = value
                Me.RaisePropertyChanged("novaDthFimCumprimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthFimCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthFimCumprimentoFieldSpecified
            End Get
            Set
                Me.novaDthFimCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthFimCumprimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property novaDthInicioCumprimento() As Date
            Get
                Return Me.novaDthInicioCumprimentoField
            End Get
            Set
                Me.novaDthInicioCumprimentoField = value
                Me.RaisePropertyChanged("novaDthInicioCumprimento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property novaDthInicioCumprimentoSpecified() As Boolean
            Get
                Return Me.novaDthInicioCumprimentoFieldSpecified
            End Get
            Set
                Me.novaDthInicioCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("novaDthInicioCumprimentoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntCumprCondutor() As Integer
            Get
                Return Me.nroIntCumprCondutorField
            End Get
            Set
                Me.nroIntCumprCondutorField = value
                Me.RaisePropertyChanged("nroIntCumprCondutor")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprCondutorSpecified() As Boolean
            Get
                Return Me.nroIntCumprCondutorFieldSpecified
            End Get
            Set
                Me.nroIntCumprCondutorFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprCondutorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntCumprimentoProc() As Integer
            Get
                Return Me.nroIntCumprimentoProcField
            End Get
            Set
                Me.nroIntCumprimentoProcField = value
                Me.RaisePropertyChanged("nroIntCumprimentoProc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCumprimentoProcSpecified() As Boolean
            Get
                Return Me.nroIntCumprimentoProcFieldSpecified
            End Get
            Set
                Me.nroIntCumprimentoProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCumprimentoProcSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A nested penalty record with no presence flag. It is serialized as its own element when
        ''' not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaResultante() As penaCnhED
            Get
                Return Me.penaResultanteField
            End Get
            Set
                Me.penaResultanteField = value
                Me.RaisePropertyChanged("penaResultante")
            End Set
        End Property

        ''' <summary>
        ''' The property name matches its type name. Inside the class, processoPenalidadeED refers
        ''' to the property, while the As clause still resolves to the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property statusAtual() As String
            Get
                Return Me.statusAtualField
            End Get
            Set
                Me.statusAtualField = value
                Me.RaisePropertyChanged("statusAtual")
            End Set
        End Property

        ''' <summary>
        ''' The last element, at Order 14, followed by its flag. A new element added after it would
        ''' need Order 15.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised after every property assignment, including ones that do not change the value.
        ''' Listeners therefore cannot assume that an event means a real change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The single point that raises the event, and it is Protected so subclasses can notify
        ''' too. In Visual Basic, RaiseEvent with no subscribers does nothing, so no null check is
        ''' needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
