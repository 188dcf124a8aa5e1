' Defines the XML message shapes sent to and received from a remote service. The request wrappers
' altera, desativa and inclui each carry one motivoCancelamentoJulgamentoED in arg0. lista carries
' one in arg0 and a propriedadesLista in arg1; propriedadesLista holds an array of ordem entries
' plus two integers, so a lista request nests three levels of these types. Among the responses,
' consultaSimplesResponse and incluiResponse return one motivoCancelamentoJulgamentoED, while
' alteraResponse and desativaResponse carry nothing. controlePropriedadesOrg is a separate group
' of dates, strings and longs whose value-type members are paired with Specified flags. Every
' class follows one pattern: a private backing field, a public property whose setter stores the
' value and then raises PropertyChanged with the property's name, and an XmlElement Order that
' fixes the child element sequence.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnMotivoCancelamentoJulgamentoWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class altera
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0, Nothing until assigned; with no IsNullable on the element,
        ''' XmlSerializer writes no arg0 child while it is Nothing.
        ''' </summary>
        Private arg0Field As motivoCancelamentoJulgamentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoJulgamentoED
            Get
                ' Reads the field with no side effects and raises no event.
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the notification fires, so a handler that reads arg0
                ' sees the new value.
                Me.arg0Field = value
                ' Raised on every assignment, even when the same value is assigned again, because
                ' the setter does not compare old and new values.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' When XmlSerializer builds an instance from a reply, it calls the setters on a fresh
        ''' object with no subscribers, so nothing runs beyond the assignment. VB's RaiseEvent does
        ''' nothing when no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Subscribers tell properties apart only by the string passed in, so renaming a
            ' property also means updating the literal in its setter, or listeners stop matching.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' alteraResponse has no serialized members, so the reply it maps to has no child elements;
        ''' the event exists only to keep the same notification shape as the other classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private, so a derived class that adds properties can raise the
        ''' same event.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the reply payload; it stays Nothing if the reply element has no return
        ''' child.
        ''' </summary>
        Private returnField As motivoCancelamentoJulgamentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As motivoCancelamentoJulgamentoED
            Get
                ' The bracketed name [return] only escapes the VB keyword; the serialized element
                ' and the notified property name are both plain return.
                Return Me.returnField
            End Get
            Set
                ' Deserialization passes through this setter, so the notification also fires when
                ' a reply is read, though no one is subscribed at that point.
                Me.returnField = value
                ' The literal is "return" without brackets, matching the property name as
                ' reflection and binding see it.
                Me.RaisePropertyChanged("return")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class desativa
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as altera: one motivoCancelamentoJulgamentoED at Order 0. Only the wrapping
        ''' type and its XML name differ between the two requests.
        ''' </summary>
        Private arg0Field As motivoCancelamentoJulgamentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoJulgamentoED
            Get
                ' Returns whatever object was last assigned, or Nothing.
                Return Me.arg0Field
            End Get
            Set
                ' Assignment and notification follow the same order as in altera, store first and
                ' then notify.
                Me.arg0Field = value
                ' The property name string must match arg0 exactly for listeners that filter on
                ' it.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event. A handler attached to one request object hears
        ''' nothing from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always Me, so a shared handler can tell which instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class desativaResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' desativaResponse carries no data, like alteraResponse; reading it yields an object with
        ''' only the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No property in this class calls this method; it stays available to derived classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single argument of inclui, serialized as the arg0 child at Order 0.
        ''' </summary>
        Private arg0Field As motivoCancelamentoJulgamentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoJulgamentoED
            Get
                ' No validation is done here; a Nothing value simply leaves the element out of the
                ' request.
                Return Me.arg0Field
            End Get
            Set
                ' Any value, including Nothing, is accepted and stored unchanged.
                Me.arg0Field = value
                ' Fires after the store, as in every other setter here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Change notification for inclui, independent of the response type's event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event args carry only the name, not the old or new value; a handler reads the
            ' property again to get it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the object sent back for inclui. It is the same type as the request argument, but
        ''' a separate instance produced by deserialization.
        ''' </summary>
        Private returnField As motivoCancelamentoJulgamentoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As motivoCancelamentoJulgamentoED
            Get
                ' Returns Nothing when the reply had no return element.
                Return Me.returnField
            End Get
            Set
                ' Stores the deserialized or caller-assigned value with no checks.
                Me.returnField = value
                ' Uses the unbracketed name return, consistent with consultaSimplesResponse.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' Notification plumbing identical to the other response classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously on the thread that ran the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class lista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First argument of lista, written before arg1 because of Order 0.
        ''' </summary>
        Private arg0Field As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' Second argument of lista, holding the ordering entries and the two integers of
        ''' propriedadesLista; Order 1 places it after arg0.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As motivoCancelamentoJulgamentoED
            Get
                ' Returns the stored object as assigned.
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 does not touch arg1; the two arguments are set and notified
                ' separately.
                Me.arg0Field = value
                ' Only the arg0 name is reported, even though lista has two arguments.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' Returns Nothing if no propriedadesLista was assigned, and then no arg1 element
                ' is written.
                Return Me.arg1Field
            End Get
            Set
                ' Stores the reference; later changes made through that propriedadesLista raise
                ' its own PropertyChanged, not this class's.
                Me.arg1Field = value
                ' Notifies arg1 only when the whole object is replaced through this setter.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for lista's own two properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Carries the property name only.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class propriedadesLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each ordem in the array becomes its own repeated ordenacao element, because XmlElement
        ''' rather than XmlArray is applied to the property; there is no wrapping container element.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' An Integer with no Specified companion, so it is always written, as 0 when never set.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Always serialized as well, defaulting to 0; the order after ordenacao and primeiro is
        ''' fixed by Order 2.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' Returns the array itself, so changing an element in place alters what gets
                ' serialized without raising PropertyChanged here.
                Return Me.ordenacaoField
            End Get
            Set
                ' Only replacing the whole array through this setter triggers a notification.
                Me.ordenacaoField = value
                ' The name passed is ordenacao, the same as the element name given in the
                ' XmlElement attribute.
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                ' Returns 0 unless a value was assigned or read from XML.
                Return Me.primeiroField
            End Get
            Set
                ' Accepts any Integer, including negative values; no range check is made here.
                Me.primeiroField = value
                ' Notifies even when the new value equals the old one.
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                ' Returns 0 by default, and that 0 is sent since the element is never suppressed.
                Return Me.quantidadeField
            End Get
            Set
                ' No bounds are enforced; the value is passed through as given.
                Me.quantidadeField = value
                ' The notified name matches the property, quantidade.
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for this class's three properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same raising logic as every class in this namespace.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Boolean defaulting to False; with no Specified flag it is always written, so an unset
        ''' entry goes out as False.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Nothing means no propriedade element is written for this entry.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                ' Returns False unless set otherwise.
                Return Me.crescenteField
            End Get
            Set
                ' Stores the flag with no check.
                Me.crescenteField = value
                ' Raised for every assignment.
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                ' Returns the string exactly as stored; no trimming or case change happens here.
                Return Me.propriedadeField
            End Get
            Set
                ' Any string, or Nothing, is accepted.
                Me.propriedadeField = value
                ' Notifies under the name propriedade.
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        ''' <summary>
        ''' Each ordem in an array raises its own events; the array owner is not informed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender identifies which ordem entry changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs a Boolean member named XSpecified with member X. When the flag is
        ''' False the X element is skipped on write, and on read the flag is set True if the element
        ''' was present. So ctrDthAtu reaches the XML only when ctrDthAtuSpecified is also True.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings here have no Specified companion; a Nothing value is simply omitted, and any
        ''' other value is written.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' A Long with its own Specified flag. For example, setting ctrUsuAtu to 42 while
        ''' ctrUsuAtuSpecified stays False sends no element, and setting the flag True then sends
        ''' 42.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Returns Date.MinValue until assigned, which a reader cannot tell apart from a
                ' real value without checking ctrDthAtuSpecified.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Assigning the date does not set ctrDthAtuSpecified; callers must set both for
                ' the date to be written.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' The flag changes independently of the date value it controls.
                Me.ctrDthAtuFieldSpecified = value
                ' Raised under the flag's own name, separate from the ctrDthAtu notification.
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                ' Holds Date.MinValue by default, just like ctrDthAtu.
                Return Me.ctrDthIncField
            End Get
            Set
                ' Does not set ctrDthIncSpecified; both must be set for the element to be written.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                ' Setting the flag back to False suppresses the date on the next write while
                ' keeping its value in memory.
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                ' Returns Nothing when the element was absent from a reply.
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                ' Returns the stored string, or Nothing if it was never set.
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                ' No Specified flag is needed, because Nothing already means the element is
                ' absent.
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                ' Serialized at Order 5, after ctrOrgAtu.
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                ' Returns 0 by default; whether that 0 is sent depends on ctrUsuAtuSpecified.
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Changing the value leaves ctrUsuAtuSpecified as it was.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                ' Notifies under the flag's name, not ctrUsuAtu.
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                ' Returns 0 unless set; check ctrUsuIncSpecified to know whether a reply actually
                ' contained it.
                Return Me.ctrUsuIncField
            End Get
            Set
                ' The flag ctrUsuIncSpecified is not touched here.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                ' When this flag is True, even a stored 0 is written out as an element.
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event covers all twelve properties of controlePropriedadesOrg.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Only the name of the property that changed is carried in the event args.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
