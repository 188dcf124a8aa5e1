' Defines four XmlSerializer data classes. cumprimentoCondutorED is the largest record and nests a
' controlePropriedadesOrg and a sessionED; alteraCumprimentoCondutorResponse holds one
' cumprimentoCondutorED under a return element; listaCumprimentoProcesso holds one
' cumprimentoProcessoED under arg0. Every property setter stores its value and then raises
' PropertyChanged with the property's name. Value-type members are paired with an XmlIgnore'd
' Specified flag that decides whether the element is written. Reference-type members are written
' whenever they are not Nothing. Elements are written in the sequence given by each property's
' Order index.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnManutencaoWS
    
    ''' <summary>
    ''' Groups four Atu/Inc pairs: a Date, an IP string, an Org string and a Long user number. It is
    ''' written as the controlePropriedades child of cumprimentoCondutorED. XmlType puts the type in
    ''' the service's XML namespace, while Form Unqualified on each property writes the child
    ''' elements without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Date.MinValue (1 January 0001) until it is assigned or read from XML. That
        ''' value only means something when ctrDthAtuFieldSpecified is True.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Defaults to False. A new instance therefore leaves ctrDthAtu out of the XML even after
        ''' ctrDthAtu is assigned, until ctrDthAtuSpecified is also set to True.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified companion, because a reference type can signal absence
        ''' by itself: Nothing leaves the element out, and any other value is written.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long holds values up to 9,223,372,036,854,775,807. Its default of 0 can't be told apart
        ''' from a real 0 unless ctrUsuAtuFieldSpecified is checked.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 makes this the first child element. Once any member of a class carries Order,
        ''' XmlSerializer requires it on every serialized member, so a new property added here needs
        ''' its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Raises the event on every assignment, even when the new value equals the old
                ' one. The string must match the property name exactly, or listeners that filter
                ' by name stop seeing the change.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer matches the name pattern
        ''' &lt;member&gt;Specified: it reads the flag to decide whether to emit ctrDthAtu, and it
        ''' sets the flag to True when ctrDthAtu appears in incoming XML. For example, assigning
        ''' ctrDthAtu = Now and leaving this False sends no ctrDthAtu element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Changing the flag leaves ctrDthAtuField as it is, so setting it to False hides
                ' the date without resetting it.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same value-and-flag pairing as ctrDthAtu and is written second because of
        ''' Order:=1.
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
        ''' A Nothing value omits the element. No format check is made, so the text goes out exactly
        ''' as assigned.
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
        ''' Nothing is sent unless ctrUsuAtuSpecified is True. For example, ctrUsuAtu = 42 with the
        ''' flag False produces no element, and reading XML without this element leaves 0 and False.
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
        ''' Same Specified rule as ctrDthAtuSpecified, applied to ctrUsuAtu.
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
        ''' Written last, at Order:=7. Reordering these indexes changes the element sequence that
        ''' the receiving side parses.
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
        ''' If no handler is attached, RaiseEvent does nothing. Setters called by XmlSerializer
        ''' while it builds an object therefore run before any listener exists.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass can reuse the same event for its own properties. The sender
        ''' passed is always this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has a single arg0 element. If arg0 is Nothing, the wrapper is written as an element with no
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaCumprimentoProcesso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds only a reference to the assigned object.
        ''' </summary>
        Private arg0Field As cumprimentoProcessoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Only replacing arg0 raises this class's PropertyChanged. Changes made later
                ' inside the assigned cumprimentoProcessoED raise nothing here.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser instead of sharing a base type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds one cumprimentoCondutorED in an element named return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraCumprimentoCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As cumprimentoCondutorED
        
        ''' <summary>
        ''' Brackets let the keyword return be used as a property name. XmlSerializer still names
        ''' the element return, and the notification string uses the name without brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As cumprimentoCondutorED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Passes "return" without brackets, which is the name binding code sees for this
                ' property.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializes sixteen elements in Order 0 to 15. Ten are value types, each paired with a
    ''' Specified flag; four are strings; two are nested objects. Every member has to be set,
    ''' together with its flag where it has one, before the object is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Public Class cumprimentoCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short ranges from -32,768 to 32,767. Values are sent only while
        ''' codGddMotCancCumprFieldSpecified is True.
        ''' </summary>
        Private codGddMotCancCumprField As Short
        
        ''' <summary>
        ''' A False flag suppresses the element whatever codGddMotCancCumprField holds. On reading,
        ''' it tells a real 0 apart from a missing element.
        ''' </summary>
        Private codGddMotCancCumprFieldSpecified As Boolean
        
        Private codIndivKgid251Field As Integer
        
        Private codIndivKgid251FieldSpecified As Boolean
        
        ''' <summary>
        ''' Declared as Long, unlike the Integer codes nearby, so it holds values beyond
        ''' 2,147,483,647.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' When Nothing, the controlePropriedades element is omitted. When set, the nested object's
        ''' own Specified flags decide which of its children appear.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Written as dadosSessao at Order 4. Nothing omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like the other Date fields here, it defaults to Date.MinValue and is sent only with its
        ''' flag set. The Kind of the assigned Date decides whether a time-zone offset appears in
        ''' the written text.
        ''' </summary>
        Private dataEventoOrigemField As Date
        
        Private dataEventoOrigemFieldSpecified As Boolean
        
        Private dataRecolhimentoField As Date
        
        Private dataRecolhimentoFieldSpecified As Boolean
        
        Private dthLiberacaoField As Date
        
        Private dthLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string, so leading zeros or letters survive unchanged, which numeric types would not
        ''' preserve.
        ''' </summary>
        Private formRenachKgid161Field As String
        
        Private liberaCNHField As String
        
        Private motivoField As String
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private origemCumprimentoField As Short
        
        Private origemCumprimentoFieldSpecified As Boolean
        
        Private seqRecolheKgid553Field As Integer
        
        Private seqRecolheKgid553FieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept separate from tpSituacaoDescricaoField. Setting one never updates the other, so
        ''' callers that change the code must set the description themselves if it should match.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag. Nothing omits the element.
        ''' </summary>
        Private tpSituacaoDescricaoField As String
        
        ''' <summary>
        ''' Order:=0 writes this element first, ahead of the other fifteen.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancCumpr() As Short
            Get
                Return Me.codGddMotCancCumprField
            End Get
            Set
                Me.codGddMotCancCumprField = value
                Me.RaisePropertyChanged("codGddMotCancCumpr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancCumprSpecified() As Boolean
            Get
                Return Me.codGddMotCancCumprFieldSpecified
            End Get
            Set
                Me.codGddMotCancCumprFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancCumprSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codIndivKgid251() As Integer
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                Me.codIndivKgid251Field = value
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        
        ''' <summary>
        ''' Order 3 places the nested object between the numeric codes and the session data. Because
        ''' XmlSerializer writes elements in Order, moving it changes the layout the receiver reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
        ''' Assigning a new sessionED raises PropertyChanged for dadosSessao. Edits inside the
        ''' existing instance do not.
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
        ''' Written only when dataEventoOrigemSpecified is True. Incoming XML that lacks it leaves
        ''' Date.MinValue and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataEventoOrigem() As Date
            Get
                Return Me.dataEventoOrigemField
            End Get
            Set
                Me.dataEventoOrigemField = value
                Me.RaisePropertyChanged("dataEventoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified rule as the other flags: XmlIgnore'd, read when writing and set to True
        ''' when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEventoOrigemSpecified() As Boolean
            Get
                Return Me.dataEventoOrigemFieldSpecified
            End Get
            Set
                Me.dataEventoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("dataEventoOrigemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataRecolhimento() As Date
            Get
                Return Me.dataRecolhimentoField
            End Get
            Set
                Me.dataRecolhimentoField = value
                Me.RaisePropertyChanged("dataRecolhimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRecolhimentoSpecified() As Boolean
            Get
                Return Me.dataRecolhimentoFieldSpecified
            End Get
            Set
                Me.dataRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("dataRecolhimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Has the same pairing as the other dates. Assigning dthLiberacao = Now alone sends
        ''' nothing until dthLiberacaoSpecified = True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthLiberacao() As Date
            Get
                Return Me.dthLiberacaoField
            End Get
            Set
                Me.dthLiberacaoField = value
                Me.RaisePropertyChanged("dthLiberacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLiberacaoSpecified() As Boolean
            Get
                Return Me.dthLiberacaoFieldSpecified
            End Get
            Set
                Me.dthLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String element at Order 8. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property formRenachKgid161() As String
            Get
                Return Me.formRenachKgid161Field
            End Get
            Set
                Me.formRenachKgid161Field = value
                Me.RaisePropertyChanged("formRenachKgid161")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property liberaCNH() As String
            Get
                Return Me.liberaCNHField
            End Get
            Set
                Me.liberaCNHField = value
                Me.RaisePropertyChanged("liberaCNH")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivo() As String
            Get
                Return Me.motivoField
            End Get
            Set
                Me.motivoField = value
                Me.RaisePropertyChanged("motivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Its Integer default of 0 is ambiguous without nroIntCumprCondutorSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        
        ''' <summary>
        ''' Short value whose element depends on origemCumprimentoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property origemCumprimento() As Short
            Get
                Return Me.origemCumprimentoField
            End Get
            Set
                Me.origemCumprimentoField = value
                Me.RaisePropertyChanged("origemCumprimento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property origemCumprimentoSpecified() As Boolean
            Get
                Return Me.origemCumprimentoFieldSpecified
            End Get
            Set
                Me.origemCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("origemCumprimentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property seqRecolheKgid553() As Integer
            Get
                Return Me.seqRecolheKgid553Field
            End Get
            Set
                Me.seqRecolheKgid553Field = value
                Me.RaisePropertyChanged("seqRecolheKgid553")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolheKgid553Specified() As Boolean
            Get
                Return Me.seqRecolheKgid553FieldSpecified
            End Get
            Set
                Me.seqRecolheKgid553FieldSpecified = value
                Me.RaisePropertyChanged("seqRecolheKgid553Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Code held as Short, with presence tracked by tpSituacaoSpecified.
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
        ''' Last element, Order 15. A new property added after it needs Order 16 or higher to come
        ''' later in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpSituacaoDescricao() As String
            Get
                Return Me.tpSituacaoDescricaoField
            End Get
            Set
                Me.tpSituacaoDescricaoField = value
                Me.RaisePropertyChanged("tpSituacaoDescricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised separately for a value and for its Specified flag, so setting both fires two
        ''' notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call and passes this instance as the
        ''' sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
