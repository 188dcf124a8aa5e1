' Defines the data objects that XmlSerializer reads and writes in an XML web service exchange.
' Request wrappers carry their payload in properties named arg0 and arg1, and replies with no
' content map to empty classes. propriedadesLista and ordem describe a list request made of sort
' entries plus two integer values. Every class keeps its values in private backing fields, and
' every setter first stores the value and then raises PropertyChanged with the property's own
' name. The Order numbers on the element attributes fix the sequence of child elements on the
' wire. Most value-type members of recolhimentoED are paired with XxxSpecified flags that decide
' whether the element is written, so callers must set both the value and its flag.
Option Strict On
Option Explicit On


Namespace GpnProcessoPenalidadeWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sort entries, written as repeated sibling "ordenacao" elements with no wrapping element
        ''' around them. Because IsNullable is True, a Nothing entry inside the array is written as
        ''' an element marked xsi:nil instead of being dropped, so the element count matches the
        ''' array length.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Has no Specified companion, so the element is always serialized; an instance that never
        ''' sets it sends 0.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Always serialized like primeiro, at Order 2 right after it; for example, assigning 5
        ''' writes a quantidade element with text 5, and leaving it unset writes 0.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the stored array reference itself, so replacing an element through it
                ' changes this object without raising PropertyChanged; only assigning a whole new
                ' array notifies listeners.
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                ' The event fires after the field is updated, so a handler that reads ordenacao
                ' sees the new array. It fires on every assignment, even when the same value is
                ' assigned again.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                ' Same store-then-notify order as the other setters; the name passed must match
                ' the property name exactly for bound listeners to react.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                ' Raised on every assignment, including repeated assignments of the same number.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so instances used only for
        ''' serialization need no subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this helper with its property name as a string literal.
        ''' Renaming a property without updating that literal makes listeners receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this instance, so one handler attached to several objects can tell
            ' which of them changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Boolean without a Specified flag, so it is always written; an entry that never sets it
        ''' is sent as false.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Written at Order 1, after crescente. A Nothing value leaves the element out entirely,
        ''' because IsNullable is not set on this member.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                ' The event follows the field write, so listeners observe the stored value.
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                ' The property name is passed as a literal and must stay in step with the property
                ' declaration.
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' The same event pattern as propriedadesLista; each class declares its own event and
        ''' helper instead of sharing a base class, because every class inherits directly from
        ''' Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class solicitaEmissaoNotificaoPostalResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares no properties, so the reply element maps to an object that carries no data. The
        ''' event exists only to satisfy INotifyPropertyChanged, and no code in this class raises
        ''' it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for the same shape as the other classes; no member of this class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class solicitaEmissaoNotificaoPostal
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single payload of this request. If it is left as Nothing, the arg0 element is
        ''' omitted from the request rather than sent empty.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 raises the event, but changes made inside the referenced object
                ' do not raise it here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class confirmaTermoDesistenciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Another reply with no content; deserializing it yields an object whose only member is
        ''' this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class recolhimentoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized only while codIndivSpecified is True. For example, codIndiv = 42 with the
        ''' flag False sends no codIndiv element. A reply lacking the element leaves 0 here with the
        ''' flag False.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' During deserialization XmlSerializer sets this to True when the codIndiv element is
        ''' present, so it distinguishes a received 0 from an absent value.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member with no Specified flag; Nothing omits the element, and any other
        ''' value is written at Order 1.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' Also has no flag; whether it is written depends only on it being non-Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String kept as text, so leading zeros or letters survive; Nothing omits the element.
        ''' </summary>
        Private nroDoctoField As String
        
        ''' <summary>
        ''' Long, so it holds values beyond the Integer range; it is sent only when
        ''' nroFormCnhSpecified is True.
        ''' </summary>
        Private nroFormCnhField As Long
        
        Private nroFormCnhFieldSpecified As Boolean
        
        Private nroIntRecolhimentoField As Integer
        
        Private nroIntRecolhimentoFieldSpecified As Boolean
        
        Private orgacoDoctoField As String
        
        Private posseAtualField As String
        
        Private samdDoctoField As Integer
        
        Private samdDoctoFieldSpecified As Boolean
        
        Private samdRecField As Integer
        
        Private samdRecFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte ranges from -128 to 127. Under Option Strict an Integer must be converted
        ''' explicitly with CSByte, and a value such as 200 throws OverflowException at that
        ''' conversion.
        ''' </summary>
        Private tpDoctoField As SByte
        
        Private tpDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short ranges from -32768 to 32767 and, like tpDocto, needs an explicit narrowing
        ''' conversion from Integer under Option Strict.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                ' Assigning codIndiv does not set codIndivSpecified, so a caller that sets only
                ' the value sends nothing; both assignments are needed.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Setting the flag leaves codIndivField untouched; clearing it hides the stored
                ' value from the serializer without erasing it.
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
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
        Public Property nroDocto() As String
            Get
                Return Me.nroDoctoField
            End Get
            Set
                Me.nroDoctoField = value
                Me.RaisePropertyChanged("nroDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                Me.nroFormCnhField = value
                ' Like the other paired members, writing the value does not mark it as present.
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFormCnhSpecified() As Boolean
            Get
                Return Me.nroFormCnhFieldSpecified
            End Get
            Set
                Me.nroFormCnhFieldSpecified = value
                Me.RaisePropertyChanged("nroFormCnhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntRecolhimento() As Integer
            Get
                Return Me.nroIntRecolhimentoField
            End Get
            Set
                Me.nroIntRecolhimentoField = value
                ' Sent only while nroIntRecolhimentoSpecified is True; otherwise the Integer stays
                ' at its stored value but is not transmitted.
                Me.RaisePropertyChanged("nroIntRecolhimento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRecolhimentoSpecified() As Boolean
            Get
                Return Me.nroIntRecolhimentoFieldSpecified
            End Get
            Set
                Me.nroIntRecolhimentoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRecolhimentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property orgacoDocto() As String
            Get
                Return Me.orgacoDoctoField
            End Get
            Set
                Me.orgacoDoctoField = value
                ' Strings in this class have no Specified flags, so Nothing is the only way to
                ' leave them out.
                Me.RaisePropertyChanged("orgacoDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                ' Same rule as orgacoDocto: a non-Nothing value is always written at its Order
                ' slot, and an empty string still produces an element.
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdDocto() As Integer
            Get
                Return Me.samdDoctoField
            End Get
            Set
                Me.samdDoctoField = value
                Me.RaisePropertyChanged("samdDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdDoctoSpecified() As Boolean
            Get
                Return Me.samdDoctoFieldSpecified
            End Get
            Set
                Me.samdDoctoFieldSpecified = value
                Me.RaisePropertyChanged("samdDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property samdRec() As Integer
            Get
                Return Me.samdRecField
            End Get
            Set
                Me.samdRecField = value
                ' Paired with samdRecSpecified in the same way as samdDocto; each flag controls
                ' only its own element.
                Me.RaisePropertyChanged("samdRec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdRecSpecified() As Boolean
            Get
                Return Me.samdRecFieldSpecified
            End Get
            Set
                Me.samdRecFieldSpecified = value
                Me.RaisePropertyChanged("samdRecSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpDocto() As SByte
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                ' Changing tpDocto does not touch tpDoctoSpecified, so a cleared flag still
                ' suppresses a newly assigned value.
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                ' The last element in Order 11; a receiver that expects this sequence relies on
                ' the Order numbers above staying contiguous and unchanged.
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' One event serves all twenty-two properties here; handlers tell them apart by the
        ''' PropertyName in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter with a name literal, including the XxxSpecified flags, so
        ''' listeners also hear about flag changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class confirmaTermoDesistencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first, at Order 0; if it is Nothing, the arg0 element is missing from the
        ''' request.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        ''' <summary>
        ''' Written second, at Order 1. Swapping the Order values would change the element sequence
        ''' the service receives.
        ''' </summary>
        Private arg1Field As recolhimentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Notifies after storing, matching every other setter in the namespace.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As recolhimentoED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Only replacing arg1 raises this event; edits inside the recolhimentoED object
                ' raise that object's own PropertyChanged instead.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here are separate from those on the contained arg0 and arg1 objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processopenalidade.gpn.det.teltalix.com/"),  _
     System.Serializable()>  _
    Partial Public Class setaValoresReavaliacaoNoControleInfracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A reply with no data, like the other response classes; its event is never raised because
        ''' the class defines no properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The helper is unused inside this class but keeps every type in the namespace with
            ' the same protected member.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
