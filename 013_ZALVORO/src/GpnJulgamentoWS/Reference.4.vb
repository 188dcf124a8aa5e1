' Defines five XML-serializable data classes that share one XML namespace: one without a
' controlePropriedadesOrg member and four that carry one. All five hold a sessionED reference.
' Each class keeps its values in private fields and exposes them through properties. Every setter
' stores the new value and then calls RaisePropertyChanged, which fires the INotifyPropertyChanged
' event so bound listeners can refresh. Integer, Long and SByte members are paired with an
' XmlIgnore Boolean "Specified" property. XmlSerializer reads that flag to decide whether to write
' the element, and sets it when the element is present on input. The Order values on each class
' fix the element sequence on the wire.
Option Strict On
Option Explicit On


Namespace GpnJulgamentoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Partial Public Class individuoKgid251ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session object held by reference, with no Specified flag. When it is Nothing,
        ''' XmlSerializer leaves the element out rather than writing an empty one.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Value-type element. Its zero default cannot be told apart from "not sent", so
        ''' k251CodIndivFieldSpecified below decides whether it goes out.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        ''' <summary>
        ''' Flag read by XmlSerializer for k251CodIndiv. While it is False the element is skipped
        ''' even if a number was assigned; on input it turns True only when the element is present.
        ''' </summary>
        Private k251CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long value that is serialized only when k251CpfFieldSpecified is True. For example,
        ''' assigning 123 to k251Cpf without setting the flag sends no k251Cpf element at all.
        ''' </summary>
        Private k251CpfField As Long
        
        ''' <summary>
        ''' Presence flag for k251Cpf, which the serializer handles like the other Specified fields.
        ''' </summary>
        Private k251CpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' String element with no flag: Nothing omits it, while an empty string is written as an
        ''' empty element.
        ''' </summary>
        Private k251IdentidadeField As String
        
        ''' <summary>
        ''' Signed byte limited to -128 through 127. A larger value assigned through a conversion
        ''' overflows at the caller, before it reaches this class.
        ''' </summary>
        Private k251MortoField As SByte
        
        ''' <summary>
        ''' Presence flag for k251Morto. It must be True for the SByte to appear in outgoing XML.
        ''' </summary>
        Private k251MortoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string element. Nothing means it is left out.
        ''' </summary>
        Private k251NomeField As String
        
        ''' <summary>
        ''' Long value gated by k251RegistroFieldSpecified below.
        ''' </summary>
        Private k251RegistroField As Long
        
        ''' <summary>
        ''' Presence flag for k251Registro. Assigning k251Registro never changes it.
        ''' </summary>
        Private k251RegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element. Its value is emitted only when the matching Specified flag is True.
        ''' </summary>
        Private k251SamdNascField As Integer
        
        ''' <summary>
        ''' Presence flag for k251SamdNasc.
        ''' </summary>
        Private k251SamdNascFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element gated by the flag below. It keeps its default of 0 until set.
        ''' </summary>
        Private k251SamdValidField As Integer
        
        ''' <summary>
        ''' Presence flag for k251SamdValid.
        ''' </summary>
        Private k251SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element. As with the others, 0 is indistinguishable from absent unless the flag
        ''' is read.
        ''' </summary>
        Private k251SituacaoField As Integer
        
        ''' <summary>
        ''' Presence flag for k251Situacao.
        ''' </summary>
        Private k251SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four string fields from here on have no Specified partner, so Nothing alone controls
        ''' whether each is emitted.
        ''' </summary>
        Private k251Uf1ahabField As String
        
        Private k251UfDominioField As String
        
        Private k251UfIdentField As String
        
        Private k251UfPguField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference itself. Changing members of the returned sessionED
                ' raises no PropertyChanged on this object.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is stored before notifying, so a handler that reads dadosSessao inside
                ' the event already sees the new value.
                Me.dadosSessaoField = value
                ' Raised on every assignment, including one that repeats the current value. The
                ' string must match the property name exactly for name-based binding to pick it
                ' up.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CodIndiv() As Integer
            Get
                ' Returns the stored number whether or not k251CodIndivSpecified is set. A caller
                ' reading it after deserialization should check the flag to tell 0 from missing.
                Return Me.k251CodIndivField
            End Get
            Set
                ' Assigning the value leaves k251CodIndivFieldSpecified untouched. Both properties
                ' must be set for the number to reach the XML.
                Me.k251CodIndivField = value
                ' Notifies under the value's name only. The Specified flag raises its own separate
                ' notification when it is set.
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML, while XmlSerializer still
                ' recognises the "Specified" suffix and consults it.
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                ' Setting this to False after a value was assigned suppresses the element without
                ' clearing the stored number.
                Me.k251CodIndivFieldSpecified = value
                ' Listeners watching presence must subscribe to the "k251CodIndivSpecified" name
                ' rather than "k251CodIndiv".
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251Cpf() As Long
            Get
                Return Me.k251CpfField
            End Get
            Set
                ' Stores the full 64-bit value. No range or format check is done here.
                Me.k251CpfField = value
                Me.RaisePropertyChanged("k251Cpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CpfSpecified() As Boolean
            Get
                Return Me.k251CpfFieldSpecified
            End Get
            Set
                ' Toggling this flag is the only way to include or drop k251Cpf from output.
                Me.k251CpfFieldSpecified = value
                Me.RaisePropertyChanged("k251CpfSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Identidade() As String
            Get
                Return Me.k251IdentidadeField
            End Get
            Set
                ' Any string, including Nothing or empty, is accepted as is.
                Me.k251IdentidadeField = value
                Me.RaisePropertyChanged("k251Identidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Morto() As SByte
            Get
                Return Me.k251MortoField
            End Get
            Set
                ' No range check beyond the SByte type itself.
                Me.k251MortoField = value
                Me.RaisePropertyChanged("k251Morto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251MortoSpecified() As Boolean
            Get
                Return Me.k251MortoFieldSpecified
            End Get
            Set
                ' Required alongside k251Morto for the value to be written.
                Me.k251MortoFieldSpecified = value
                Me.RaisePropertyChanged("k251MortoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                ' Stores the value. The paired Specified flag still decides whether it is written.
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k251SamdNasc() As Integer
            Get
                Return Me.k251SamdNascField
            End Get
            Set
                ' Integer is stored without validation.
                Me.k251SamdNascField = value
                Me.RaisePropertyChanged("k251SamdNasc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdNascSpecified() As Boolean
            Get
                Return Me.k251SamdNascFieldSpecified
            End Get
            Set
                Me.k251SamdNascFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdNascSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                ' Same pattern as k251SamdNasc: value and flag are set independently.
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k251Situacao() As Integer
            Get
                Return Me.k251SituacaoField
            End Get
            Set
                ' Stores the value. Output still depends on k251SituacaoSpecified.
                Me.k251SituacaoField = value
                Me.RaisePropertyChanged("k251Situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SituacaoSpecified() As Boolean
            Get
                Return Me.k251SituacaoFieldSpecified
            End Get
            Set
                Me.k251SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k251SituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k251Uf1ahab() As String
            Get
                Return Me.k251Uf1ahabField
            End Get
            Set
                ' The string setters from here to the end of this class carry no presence flag;
                ' Nothing alone omits the element.
                Me.k251Uf1ahabField = value
                Me.RaisePropertyChanged("k251Uf1ahab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k251UfDominio() As String
            Get
                Return Me.k251UfDominioField
            End Get
            Set
                Me.k251UfDominioField = value
                Me.RaisePropertyChanged("k251UfDominio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k251UfIdent() As String
            Get
                Return Me.k251UfIdentField
            End Get
            Set
                Me.k251UfIdentField = value
                Me.RaisePropertyChanged("k251UfIdent")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k251UfPgu() As String
            Get
                Return Me.k251UfPguField
            End Get
            Set
                Me.k251UfPguField = value
                Me.RaisePropertyChanged("k251UfPgu")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here receive the sender and the property name for every setter call on
        ''' this instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived partial or subclass code can raise notifications. The name is
        ''' passed through unchecked, so a misspelt name silently fails to match bindings.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached. Handlers run synchronously in the setter,
            ' so an exception from one surfaces at the assignment after the field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Partial Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-type element placed first in sequence (Order 0) for this class. Nothing omits
        ''' it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Session object by reference, written second in this class's element order.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Optional string element with no presence flag.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Kept as a string rather than a Boolean. The class places no restriction on its content.
        ''' </summary>
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer element that is written only when nroIntMotEncerrPenlFieldSpecified is True.
        ''' </summary>
        Private nroIntMotEncerrPenlField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntMotEncerrPenl. The value assigned alone is not enough to
        ''' serialize it.
        ''' </summary>
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte element, range -128 to 127, gated by the flag below.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        ''' <summary>
        ''' Presence flag for tpEncerramento.
        ''' </summary>
        Private tpEncerramentoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' Raised after the reference is stored. Edits made inside the referenced
                ' controlePropriedadesOrg do not trigger this event.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                ' Assigning 0 with the flag True writes the element with value 0; with the flag
                ' False, no element is written.
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                ' Lets a caller drop the element from output without resetting the number.
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                ' Stores the signed byte. Its presence is controlled separately by
                ' tpEncerramentoSpecified.
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance has its own event. Subscriptions are not shared between objects of this
        ''' class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers inline on the caller's thread. Nothing is raised if no one subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Partial Public Class tipoOrgaoOficialED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first element written for this type. Nothing leaves it out.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Optional string element. Nothing omits it, and an empty string writes an empty element.
        ''' </summary>
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Integer element gated by nroIntTipoOrgaoOficialFieldSpecified. Any new element property
        ''' added to this class also needs an Order value, or XmlSerializer rejects the type.
        ''' </summary>
        Private nroIntTipoOrgaoOficialField As Integer
        
        ''' <summary>
        ''' Presence flag, excluded from the XML by XmlIgnore and consulted by the serializer.
        ''' </summary>
        Private nroIntTipoOrgaoOficialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element in this class's sequence (Order 5). There is no presence flag, so Nothing
        ''' omits it.
        ''' </summary>
        Private siglaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As String
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTipoOrgaoOficial() As Integer
            Get
                Return Me.nroIntTipoOrgaoOficialField
            End Get
            Set
                ' The value and its Specified flag are independent. Both must be set to send the
                ' number.
                Me.nroIntTipoOrgaoOficialField = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoOrgaoOficialSpecified() As Boolean
            Get
                Return Me.nroIntTipoOrgaoOficialFieldSpecified
            End Get
            Set
                ' On input the serializer sets this True only when the element appears, so False
                ' after reading means the number stayed at 0 by default.
                Me.nroIntTipoOrgaoOficialFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoOrgaoOficialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same synchronous, no-handler-no-op behaviour as the other classes' helpers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Partial Public Class setorRespOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference element first in order for this class.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Integer element emitted only with its Specified flag set.
        ''' </summary>
        Private nroIntSetorRespOrgaoField As Integer
        
        Private nroIntSetorRespOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second gated integer in this class. Each integer has its own flag, so one can be sent
        ''' while the other is omitted.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntVara.
        ''' </summary>
        Private nroIntVaraFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntSetorRespOrgao() As Integer
            Get
                Return Me.nroIntSetorRespOrgaoField
            End Get
            Set
                ' Stored without validation. Notification follows the store.
                Me.nroIntSetorRespOrgaoField = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSetorRespOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntSetorRespOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntSetorRespOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSetorRespOrgaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' Setting nroIntVara does not mark it present. Set nroIntVaraSpecified as well.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                ' Raises under the Specified name, separate from the value's notification.
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers see the new value because every setter stores the field before calling this
            ' helper.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Partial Public Class autoridadeOrgaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class leads with a string element at Order 0, ahead of controlePropriedades.
        ''' Reordering the Order values changes the element sequence other parties expect.
        ''' </summary>
        Private cargoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Optional string element with no presence flag.
        ''' </summary>
        Private nomeField As String
        
        ''' <summary>
        ''' Integer element gated by nroIntAutoridadeOrgaoFieldSpecified.
        ''' </summary>
        Private nroIntAutoridadeOrgaoField As Integer
        
        Private nroIntAutoridadeOrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element with its own flag, which can be emitted without nroIntAutoridadeOrgao.
        ''' </summary>
        Private nroIntVaraField As Integer
        
        Private nroIntVaraFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
                ' Raised even when the same string is assigned again.
                Me.RaisePropertyChanged("cargo")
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
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntAutoridadeOrgao() As Integer
            Get
                Return Me.nroIntAutoridadeOrgaoField
            End Get
            Set
                ' For example, assigning 7 without setting nroIntAutoridadeOrgaoSpecified sends no
                ' element; setting the flag then writes 7.
                Me.nroIntAutoridadeOrgaoField = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoridadeOrgaoSpecified() As Boolean
            Get
                Return Me.nroIntAutoridadeOrgaoFieldSpecified
            End Get
            Set
                Me.nroIntAutoridadeOrgaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoridadeOrgaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntVara() As Integer
            Get
                Return Me.nroIntVaraField
            End Get
            Set
                ' Stores the value only. Presence is decided by nroIntVaraSpecified.
                Me.nroIntVaraField = value
                Me.RaisePropertyChanged("nroIntVara")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVaraSpecified() As Boolean
            Get
                Return Me.nroIntVaraFieldSpecified
            End Get
            Set
                ' Last flag in the class. It raises its own notification.
                Me.nroIntVaraFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVaraSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new event-args object per call and dispatches it synchronously. It does
            ' nothing when there are no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
