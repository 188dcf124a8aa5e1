' Defines three XML-serializable data classes: motivoCancelamentoJulgamentoED, alegacaoED, and
' alegacaoTipoPenalidadeED, which links an alegacaoED to a tipoProcessoPenalidadeED. Each class
' keeps its state in private backing fields and exposes it through properties. Every setter stores
' the value and then raises PropertyChanged with the property's name, so observers see every
' assignment. XmlSerializer writes the elements, unqualified, in each property's Order sequence.
' It uses each Integer's companion Specified flag to decide whether that element is written out or
' was present on input.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosWS
    
    ''' <summary>
    ''' Holds one motivoCancelamentoJulgamento record as five ordered elements:
    ''' controlePropriedades, dadosSessao, descricao, indAtivo, then nroIntMotCancJulg. Because
    ''' every serialized property carries an Order, XmlSerializer requires any property added here
    ''' to have an Order value as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class motivoCancelamentoJulgamentoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as element 0. Null leaves the element out of the output, because these elements
        ''' are not declared nillable.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' The same dadosSessao element appears in all three classes, at a different Order position
        ''' in each.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so an unset value reads as 0. It cannot be told apart from
        ''' a real 0 without the Specified flag below.
        ''' </summary>
        Private nroIntMotCancJulgField As Integer
        
        ''' <summary>
        ''' XmlSerializer writes nroIntMotCancJulg only when this flag is True, and sets it True
        ''' when the element is read. For example, setting nroIntMotCancJulg to 42 and leaving this
        ''' False sends no element at all.
        ''' </summary>
        Private nroIntMotCancJulgFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back gets the new value.
                Me.controlePropriedadesField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value, because no equality check is made.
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
                Return Me.nroIntMotCancJulgField
            End Get
            Set
                ' Setting the number does not set nroIntMotCancJulgSpecified. Callers must set
                ' both for the value to reach the XML.
                Me.nroIntMotCancJulgField = value
                Me.RaisePropertyChanged("nroIntMotCancJulg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancJulgSpecified() As Boolean
            Get
                Return Me.nroIntMotCancJulgFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from the one for the
                ' number.
                Me.nroIntMotCancJulgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancJulgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements maps this event onto INotifyPropertyChanged, so binding code that knows only
        ''' the interface can subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed in must match the property name exactly. Listeners filter on it, so a
        ''' misspelled name silently fails to refresh bindings.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects created and filled
            ' only for serialization pay no cost.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class alegacaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Element 0 here, whereas controlePropriedades moves to position 1 in this class.
        ''' </summary>
        Private alegacaoField As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' This flag also exists on alegacaoTipoPenalidadeED. The two are independent fields, and
        ''' setting one never updates the other.
        ''' </summary>
        Private indJulgamentoReveliaField As String
        
        Private nroIntAlegacaoField As Integer
        
        ''' <summary>
        ''' Same rule as the other Specified flags: nroIntAlegacao is sent only when this is True.
        ''' When it is read, True means the element was present even if its value is 0.
        ''' </summary>
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private parecerField As String
        
        Private resumoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacao() As String
            Get
                Return Me.alegacaoField
            End Get
            Set
                ' The string is stored as given. Nothing is stored for empty or whitespace values;
                ' only a Nothing value causes the element to be left out.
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
                Return Me.nroIntAlegacaoFieldSpecified
            End Get
            Set
                ' Raising this notification lets a bound view react when the number switches
                ' between sent and omitted.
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
                ' Like every setter in these classes, it stores first and notifies second.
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
                Me.resumoField = value
                Me.RaisePropertyChanged("resumo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class alegacaoTipoPenalidadeED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as element 0. A Nothing value drops the whole nested alegacao from the output.
        ''' </summary>
        Private alegacaoEDField As alegacaoED
        
        ''' <summary>
        ''' Kept separately from tipoProcessoPenalidadeED; nothing here keeps the key and the nested
        ''' object in step.
        ''' </summary>
        Private codTpProcPenlField As Integer
        
        ''' <summary>
        ''' Governs only codTpProcPenl. The class has three such flags, each tied to one Integer.
        ''' </summary>
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private indJulgamentoReveliaField As String
        
        ''' <summary>
        ''' Independent of alegacaoED.nroIntAlegacao, so the two can disagree unless callers set
        ''' both.
        ''' </summary>
        Private nroIntAlegacaoField As Integer
        
        Private nroIntAlegacaoFieldSpecified As Boolean
        
        Private nroIntAlegacaoTpPenalidadeField As Integer
        
        ''' <summary>
        ''' With nroIntAlegacaoTpPenalidade at 7 and this False, the element is omitted. Setting it
        ''' True emits the value 7 at Order 6.
        ''' </summary>
        Private nroIntAlegacaoTpPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element 7, the last in the sequence. Its type comes from elsewhere in the namespace and
        ''' is serialized with its own rules.
        ''' </summary>
        Private tipoProcessoPenalidadeEDField As tipoProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property alegacaoED() As alegacaoED
            Get
                Return Me.alegacaoEDField
            End Get
            Set
                ' Replacing the nested object raises a notification only for this property.
                ' Changes made inside the old or new alegacaoED raise events only on that object's
                ' own PropertyChanged.
                Me.alegacaoEDField = value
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
                ' Read and written independently of alegacaoED.indJulgamentoRevelia, even though
                ' both carry the same element name.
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
        Public Property nroIntAlegacaoTpPenalidade() As Integer
            Get
                Return Me.nroIntAlegacaoTpPenalidadeField
            End Get
            Set
                ' Assigning the key alone leaves it unsent until
                ' nroIntAlegacaoTpPenalidadeSpecified is also set True.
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
                ' Stored by reference, so later edits to the assigned object show up when this
                ' class is serialized.
                Me.tipoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("tipoProcessoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser rather than sharing a base class, so each
        ''' must be changed separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected access lets derived classes raise notifications for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
