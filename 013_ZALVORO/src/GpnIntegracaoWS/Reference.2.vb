' Defines XML-serializable data classes for a web-service integration. The first class is a record
' of sixteen ordered elements. The other classes are wrappers: some hold a single arg0 element,
' some hold a single return element, and two have no data members at all. Each wrapper element
' carries either that record or another record type. Every property setter stores into a private
' field and then raises PropertyChanged, so bound views or listeners see each change. Optional
' numeric elements follow the XmlSerializer Specified pattern: a value is written only when its
' companion Boolean is True, so callers must set both the value and the flag. After reading a
' document, the flag tells whether the element was present.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnIntegracaoWS
    
    ''' <summary>
    ''' These attributes make the class serializable, make the debugger step over its members, and
    ''' open it in code view instead of a designer. They also place its XML type in the service
    ''' namespace. Its child elements use the Unqualified form, so they are written without a
    ''' namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class kgpn002DCumprimentoPenaCondutorED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The nested session object is a reference type, so it needs no Specified flag. A value of
        ''' Nothing leaves the dadosSessao element out of the serialized XML, and an absent element
        ''' leaves this field Nothing after reading.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Short holds -32768 to 32767. A caller converting a wider number such as 40000 into it
        ''' gets an OverflowException before the setter ever runs.
        ''' </summary>
        Private k002CodEventoAtuField As Short
        
        ''' <summary>
        ''' This companion flag starts False. A freshly built object therefore omits
        ''' k002CodEventoAtu from the XML even after the value is assigned, until
        ''' k002CodEventoAtuSpecified is set True.
        ''' </summary>
        Private k002CodEventoAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer element paired with its own flag below. The value 0 alone cannot tell a real
        ''' zero from a missing element; only the flag can.
        ''' </summary>
        Private k002CodIndivField As Integer
        
        Private k002CodIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' String elements have no Specified flag. Whether the element is written depends only on
        ''' whether the reference is Nothing.
        ''' </summary>
        Private k002CtrCliAtuField As String
        
        Private k002CtrCliIncField As String
        
        ''' <summary>
        ''' The Atu and Inc members form parallel pairs, each with its own value and its own flag.
        ''' Setting one member of a pair changes nothing on the other.
        ''' </summary>
        Private k002CtrHmsAtuField As Integer
        
        Private k002CtrHmsAtuFieldSpecified As Boolean
        
        Private k002CtrHmsIncField As Integer
        
        Private k002CtrHmsIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is a 64-bit element, and it follows the same value-plus-flag pattern as the Integer
        ''' fields.
        ''' </summary>
        Private k002CtrOpeAtuField As Long
        
        Private k002CtrOpeAtuFieldSpecified As Boolean
        
        Private k002CtrOpeIncField As Long
        
        Private k002CtrOpeIncFieldSpecified As Boolean
        
        Private k002CtrSamdAtuField As Integer
        
        Private k002CtrSamdAtuFieldSpecified As Boolean
        
        Private k002CtrSamdIncField As Integer
        
        Private k002CtrSamdIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another string element without a flag. Nothing omits it from the output.
        ''' </summary>
        Private k002FormRenachField As String
        
        ''' <summary>
        ''' Integer element that is written at position 12 in the sequence, but only while its flag
        ''' below is True.
        ''' </summary>
        Private k002NroIntCumprPenaField As Integer
        
        Private k002NroIntCumprPenaFieldSpecified As Boolean
        
        Private k002SamdFimSuspField As Integer
        
        Private k002SamdFimSuspFieldSpecified As Boolean
        
        Private k002SeqRecolhField As Integer
        
        Private k002SeqRecolhFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127. For example, CSByte(200) throws OverflowException, so callers
        ''' converting from a wider type must check the range first.
        ''' </summary>
        Private k002SituacaoField As SByte
        
        Private k002SituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the stored reference itself. Changes made to the nested object through
                ' this reference raise no PropertyChanged here, because only replacing the
                ' reference goes through the setter.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stored exactly as given, with no validation and no Nothing check.
                Me.dadosSessaoField = value
                ' Raised on every assignment, even when the new value equals the old one. The
                ' string must match the property name exactly for bound listeners to recognise it,
                ' so renaming the property requires updating this literal too.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k002CodEventoAtu() As Short
            Get
                ' After reading a document that lacked this element, the getter returns 0, and
                ' only k002CodEventoAtuSpecified shows whether that zero is real.
                Return Me.k002CodEventoAtuField
            End Get
            Set
                ' Assigning the value does not change k002CodEventoAtuSpecified. A caller that
                ' sets 5 but leaves the flag False sends no element at all.
                Me.k002CodEventoAtuField = value
                Me.RaisePropertyChanged("k002CodEventoAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CodEventoAtuSpecified() As Boolean
            Get
                Return Me.k002CodEventoAtuFieldSpecified
            End Get
            Set
                ' When the serializer reads a document that contains k002CodEventoAtu, it sets
                ' this flag True. If the element is absent, the flag stays False and the value
                ' stays 0.
                Me.k002CodEventoAtuFieldSpecified = value
                ' The flag raises its own notification. Setting both the value and the flag
                ' therefore produces two PropertyChanged events, one per name.
                Me.RaisePropertyChanged("k002CodEventoAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k002CodIndiv() As Integer
            Get
                Return Me.k002CodIndivField
            End Get
            Set
                ' Example: setting k002CodIndiv to 42 and k002CodIndivSpecified to True writes the
                ' k002CodIndiv element with text 42. It appears after k002CodEventoAtu because its
                ' Order is 2.
                Me.k002CodIndivField = value
                Me.RaisePropertyChanged("k002CodIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CodIndivSpecified() As Boolean
            Get
                Return Me.k002CodIndivFieldSpecified
            End Get
            Set
                ' Clearing this flag after the value is set drops the element from the output, but
                ' the stored 42 is kept and can be sent again by setting the flag back to True.
                Me.k002CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k002CodIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k002CtrCliAtu() As String
            Get
                Return Me.k002CtrCliAtuField
            End Get
            Set
                ' No trimming or length check is applied. Whatever string is assigned here is
                ' serialized as given.
                Me.k002CtrCliAtuField = value
                Me.RaisePropertyChanged("k002CtrCliAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k002CtrCliInc() As String
            Get
                Return Me.k002CtrCliIncField
            End Get
            Set
                Me.k002CtrCliIncField = value
                Me.RaisePropertyChanged("k002CtrCliInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k002CtrHmsAtu() As Integer
            Get
                Return Me.k002CtrHmsAtuField
            End Get
            Set
                ' Integer value at Order 5. It is only written while k002CtrHmsAtuSpecified is
                ' True.
                Me.k002CtrHmsAtuField = value
                Me.RaisePropertyChanged("k002CtrHmsAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrHmsAtuSpecified() As Boolean
            Get
                Return Me.k002CtrHmsAtuFieldSpecified
            End Get
            Set
                Me.k002CtrHmsAtuFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrHmsAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k002CtrHmsInc() As Integer
            Get
                Return Me.k002CtrHmsIncField
            End Get
            Set
                ' This Inc value is kept separately from k002CtrHmsAtu and has its own flag at
                ' Order 6, so the two can be sent independently.
                Me.k002CtrHmsIncField = value
                Me.RaisePropertyChanged("k002CtrHmsInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrHmsIncSpecified() As Boolean
            Get
                Return Me.k002CtrHmsIncFieldSpecified
            End Get
            Set
                Me.k002CtrHmsIncFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrHmsIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k002CtrOpeAtu() As Long
            Get
                Return Me.k002CtrOpeAtuField
            End Get
            Set
                ' Long value at Order 7. Its range reaches about nine quintillion, but it still
                ' needs its flag set True before it is written.
                Me.k002CtrOpeAtuField = value
                Me.RaisePropertyChanged("k002CtrOpeAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrOpeAtuSpecified() As Boolean
            Get
                Return Me.k002CtrOpeAtuFieldSpecified
            End Get
            Set
                Me.k002CtrOpeAtuFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrOpeAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k002CtrOpeInc() As Long
            Get
                Return Me.k002CtrOpeIncField
            End Get
            Set
                ' Order 8 places this element after k002CtrOpeAtu. The serializer writes elements
                ' in Order sequence, not in the order the properties were assigned.
                Me.k002CtrOpeIncField = value
                Me.RaisePropertyChanged("k002CtrOpeInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrOpeIncSpecified() As Boolean
            Get
                Return Me.k002CtrOpeIncFieldSpecified
            End Get
            Set
                Me.k002CtrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrOpeIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k002CtrSamdAtu() As Integer
            Get
                Return Me.k002CtrSamdAtuField
            End Get
            Set
                ' Integer value at Order 9, governed by k002CtrSamdAtuSpecified like the other
                ' numeric fields.
                Me.k002CtrSamdAtuField = value
                Me.RaisePropertyChanged("k002CtrSamdAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrSamdAtuSpecified() As Boolean
            Get
                Return Me.k002CtrSamdAtuFieldSpecified
            End Get
            Set
                Me.k002CtrSamdAtuFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrSamdAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k002CtrSamdInc() As Integer
            Get
                Return Me.k002CtrSamdIncField
            End Get
            Set
                ' Order 10 value, written only when k002CtrSamdIncSpecified is True.
                Me.k002CtrSamdIncField = value
                Me.RaisePropertyChanged("k002CtrSamdInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002CtrSamdIncSpecified() As Boolean
            Get
                Return Me.k002CtrSamdIncFieldSpecified
            End Get
            Set
                Me.k002CtrSamdIncFieldSpecified = value
                Me.RaisePropertyChanged("k002CtrSamdIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k002FormRenach() As String
            Get
                Return Me.k002FormRenachField
            End Get
            Set
                ' String at Order 11. Being a reference type, it is written whenever it is not
                ' Nothing, with no flag needed.
                Me.k002FormRenachField = value
                Me.RaisePropertyChanged("k002FormRenach")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k002NroIntCumprPena() As Integer
            Get
                Return Me.k002NroIntCumprPenaField
            End Get
            Set
                ' Example: a document that contains this element with text 7 yields 7 here and
                ' sets k002NroIntCumprPenaSpecified True during reading.
                Me.k002NroIntCumprPenaField = value
                Me.RaisePropertyChanged("k002NroIntCumprPena")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002NroIntCumprPenaSpecified() As Boolean
            Get
                Return Me.k002NroIntCumprPenaFieldSpecified
            End Get
            Set
                Me.k002NroIntCumprPenaFieldSpecified = value
                Me.RaisePropertyChanged("k002NroIntCumprPenaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k002SamdFimSusp() As Integer
            Get
                Return Me.k002SamdFimSuspField
            End Get
            Set
                ' Order 13 value, written only when k002SamdFimSuspSpecified is True.
                Me.k002SamdFimSuspField = value
                Me.RaisePropertyChanged("k002SamdFimSusp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002SamdFimSuspSpecified() As Boolean
            Get
                Return Me.k002SamdFimSuspFieldSpecified
            End Get
            Set
                Me.k002SamdFimSuspFieldSpecified = value
                Me.RaisePropertyChanged("k002SamdFimSuspSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k002SeqRecolh() As Integer
            Get
                Return Me.k002SeqRecolhField
            End Get
            Set
                ' Order 14 value, written only when k002SeqRecolhSpecified is True.
                Me.k002SeqRecolhField = value
                Me.RaisePropertyChanged("k002SeqRecolh")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002SeqRecolhSpecified() As Boolean
            Get
                Return Me.k002SeqRecolhFieldSpecified
            End Get
            Set
                Me.k002SeqRecolhFieldSpecified = value
                Me.RaisePropertyChanged("k002SeqRecolhSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k002Situacao() As SByte
            Get
                Return Me.k002SituacaoField
            End Get
            Set
                ' Order 15, the last element of the sequence. Its SByte range is checked when a
                ' caller converts into it, not here.
                Me.k002SituacaoField = value
                Me.RaisePropertyChanged("k002Situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k002SituacaoSpecified() As Boolean
            Get
                Return Me.k002SituacaoFieldSpecified
            End Get
            Set
                ' Like every flag property, this one carries XmlIgnore, so it never appears as an
                ' element itself. It only decides whether k002Situacao is written.
                Me.k002SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k002SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance keeps its own handler list, so subscribing to one record does not notify
        ''' changes on another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter funnels through this method. It is Protected, so derived classes can raise
        ''' notifications for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, and a new event-args object is allocated on every call. When no
            ' handlers are attached, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class listaProcessosRecolhimentoCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record passed under a single child element named arg0. A value of Nothing leaves
        ''' that element out.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                ' Returns the same record reference that was assigned. Edits made to that record
                ' do not raise PropertyChanged on this wrapper.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class consultaProcessoIntegracaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Response wrapper whose only element is named return, holding the same record type that
        ''' consultaProcessoIntegracao sends as arg0.
        ''' </summary>
        Private returnField As kgpn001DProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As kgpn001DProcessoPenalidadeED
            Get
                ' The brackets escape the Visual Basic keyword, so the property and its XML
                ' element are both called return.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is the plain word return, without brackets, matching the
                ' element name.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class consultaProcessoIntegracao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request-side wrapper. Its arg0 record uses the same type that
        ''' consultaProcessoIntegracaoResponse returns.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class consultaCumprimentoCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the sixteen-element record defined at the top. After reading, its Specified flags
        ''' report which optional elements the reply contained.
        ''' </summary>
        Private returnField As kgpn002DCumprimentoPenaCondutorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As kgpn002DCumprimentoPenaCondutorED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class consultaCumprimentoCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Before sending, the caller must set the Specified flag on every numeric element of this
        ''' record that should be transmitted. Otherwise only the string elements and the session
        ''' object are written.
        ''' </summary>
        Private arg0Field As kgpn002DCumprimentoPenaCondutorED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn002DCumprimentoPenaCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraProcessoNamedQueryResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no data members, so it serializes to an empty element and carries no
        ''' values.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraProcessoNamedQuery
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Wrapper sending a single arg0 record under this element name. Nothing omits the record.
        ''' </summary>
        Private arg0Field As kgpn001DProcessoPenalidadeED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As kgpn001DProcessoPenalidadeED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://integracao.gpn.det.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Also has no data members, so it maps to an empty XML element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
