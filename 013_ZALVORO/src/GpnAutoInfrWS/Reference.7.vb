' Three data shapes for a web service's XML messages: an allegation linked to a penalty-process
' type, the allegation itself, and a reason for cancelling a judgment. XmlSerializer reads and
' writes each public property as an unqualified child element, in the sequence fixed by its Order
' value. Each Integer element has a paired Boolean Specified property that the serializer consults
' before writing it and sets when reading it. Every setter stores the value and then raises
' PropertyChanged with the property's own name, so bound views see each change. The first class
' holds an instance of the second through its alegacaoED property, so one message can carry the
' allegation's full details.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnAutoInfrWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class alegacaoTipoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested allegation record, written as element 0; when it is Nothing, XmlSerializer leaves
        ''' the element out of the message.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so its default of 0 cannot mean absent;
        ''' codTpProcPenlFieldSpecified records whether the value is real.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' Starts False, so a new instance omits codTpProcPenl from its XML until a caller sets the
        ''' matching Specified property to True.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Free-text indicator with no values enforced here; whatever string is assigned is sent
        ''' unchanged.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Key of the linked allegation, carried alongside the nested alegacaoED object; nothing
        ''' here keeps the two in agreement.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Key of this allegation-to-penalty link, gated by
        ''' nroIntAlegacaoTpPenalidadeFieldSpecified like the other Integer fields.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested penalty-process-type record, written last as element 7.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                ' The new value is stored before the event fires, so a handler reading the
                ' property gets the value just assigned.
                Me.alegacaoEDField = value
                ' Fires on every assignment, even when the value equals the old one, so handlers
                ' must tolerate repeat notices.
                Me.RaisePropertyChanged("alegacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTpProcPenl() As Integer
            Get
                Return Me.codTpProcPenlField
            End Get
            Set
                ' Setting this alone does not put it in the XML: assigning 5 while
                ' codTpProcPenlSpecified stays False still omits the element, and the service
                ' receives no value.
                Me.codTpProcPenlField = value
                Me.RaisePropertyChanged("codTpProcPenl")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTpProcPenlSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML; XmlSerializer still reads it by name
                ' pattern when writing and sets it to True when the element is present on input.
                Return Me.codTpProcPenlFieldSpecified
            End Get
            Set
                ' Raises its own notice under the name "codTpProcPenlSpecified", separate from the
                ' one for the value.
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
                ' Returns the stored reference as is; Nothing here means the element is omitted on
                ' output.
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
                ' After reading a message without this element, the value stays 0 and
                ' nroIntAlegacaoSpecified stays False, which is how a caller tells absence from a
                ' real 0.
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                ' Must be set to True together with nroIntAlegacao when building a request, or the
                ' key is dropped from the outgoing XML.
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                ' Element 6 in the sequence; changing any Order number changes the element order
                ' the service expects.
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeField = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoTpPenalidadeSpecified() As Boolean
            Get
                ' Same pairing rule as the other flags: False on output means the key is not
                ' written, whatever its value.
                Return Me.nroIntAlegacaoTpPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntAlegacaoTpPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAlegacaoTpPenalidadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoPenalidadeED() As tipoProcessoPenalidadeED
            Get
                ' Returns the shared reference, so changes made through it are not reported by
                ' this class's event.
                Return Me.tipoProcessoPenalidadeEDField
            End Get
            Set
                ' Replacing the nested object raises an event here; changing its members only
                ' raises that object's own event.
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Public so binding code can subscribe; it has no handlers until something attaches one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single point through which every setter reports a change; the name passed must match the
        ''' property name exactly, because listeners compare against it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters
            ' work before anyone subscribes; handlers run on the thread that called the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class alegacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Allegation text, written as element 0; a Nothing value leaves the element out.
        ''' </summary>
        Private alegacaoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Active indicator kept as a string; no format is checked in this class.
        ''' </summary>
        Private indAtivoField As String
        
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' Presence flag for nroIntAlegacao, kept separately from the one in
        ''' alegacaoTipoPenalidadeED; setting one does not set the other.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                ' Plain field read, with no trimming or conversion, so the text goes out as
                ' assigned.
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
                ' Read as 0 when the element was missing; check nroIntAlegacaoSpecified before
                ' trusting it.
                Return Me.nroIntAlegacaoField
            End Get
            Set
                Me.nroIntAlegacaoField = value
                Me.RaisePropertyChanged("nroIntAlegacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAlegacaoSpecified() As Boolean
            Get
                ' Hidden from XML by XmlIgnore; it gates whether nroIntAlegacao is written.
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
                ' Opinion text, element 6; strings pass through without validation or length
                ' limits.
                Return Me.parecerField
            End Get
            Set
                Me.parecerField = value
                Me.RaisePropertyChanged("parecer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property resumo() As String
            Get
                ' Last element, Order 7; any new serialized property also needs an Order value,
                ' because XmlSerializer rejects a type that mixes ordered and unordered members.
                Return Me.resumoField
            End Get
            Set
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets a UI bound to an allegation refresh when any of its nine properties is reassigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called after the field assignment in each setter, so the event always reports a
            ' value already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfr.gpn.det.teltalix.com/")>  _
    Public Class motivoCancelamentoJulgamentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shares the same nested control and session types as the other two classes, but here they
        ''' come first as elements 0 and 1.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' Identifier of the cancellation reason; like the other Integer keys, 0 is only meaningful
        ''' when its Specified flag is True.
        ''' </summary>
        Private nroIntMotCancJulgField As Integer
        
        ''' <summary>
        ''' False by default, so a freshly built reason sends only its description, active flag and
        ''' nested objects until this is set.
        ''' </summary>
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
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
        Public Property nroIntMotCancJulg() As Integer
            Get
                ' After deserialization the value is 0 whenever the element was missing, so
                ' callers check nroIntMotCancJulgSpecified first.
                Return Me.nroIntMotCancJulgField
            End Get
            Set
                Me.nroIntMotCancJulgField = value
                Me.RaisePropertyChanged("nroIntMotCancJulg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancJulgSpecified() As Boolean
            Get
                ' XmlIgnore means this flag never appears in the XML; it only tells the serializer
                ' whether to write nroIntMotCancJulg.
                Return Me.nroIntMotCancJulgFieldSpecified
            End Get
            Set
                ' Reports the flag change under its own name, so listeners can tell it apart from
                ' a change to the key.
                Me.nroIntMotCancJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJulgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same contract as the event in the other two classes; handlers receive the instance and
        ''' the changed property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs on every call, including calls made by the
            ' serializer while it fills the object from XML.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
