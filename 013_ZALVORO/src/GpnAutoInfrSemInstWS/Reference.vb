' Defines the data shapes exchanged with an XML web service, one record type per message,
' serialized by XmlSerializer. autoInfrSemInstED is the central record and nests a
' controlePropriedadesOrg and a sessionED. The small wrapper classes each carry one
' autoInfrSemInstED, either as the request argument arg0 or as the reply value return. Every
' value-type element has a Boolean XxxSpecified partner that decides whether the element is
' written and records whether it was read. Every setter stores its value and then raises
' PropertyChanged with the property's own name, so bound views see each change.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnAutoInfrSemInstWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class autoInfrSemInstED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for codIndivKgid251. Like every Long, Integer and Date field here, it
        ''' cannot hold Nothing, so its presence in the XML is tracked by the Boolean field that
        ''' follows it.
        ''' </summary>
        Private codIndivKgid251Field As Long
        
        ''' <summary>
        ''' Starts False, so a new object omits codIndivKgid251 from the XML even after a value is
        ''' assigned, until this flag is set True as well.
        ''' </summary>
        Private codIndivKgid251FieldSpecified As Boolean
        
        Private codOatKsit521Field As Integer
        
        Private codOatKsit521FieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference to the nested control record. When it is Nothing, XmlSerializer leaves the
        ''' element out, so it needs no Specified partner.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        ''' <summary>
        ''' The nested session record, written as element position 3. As with the other reference
        ''' fields, Nothing leaves the element out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String fields have no Specified partner because Nothing already means the element is
        ''' absent, while an empty string still produces an empty element.
        ''' </summary>
        Private descricaoTipoField As String
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue. An end time read back as that value together with
        ''' dthFimSpecified False means the reply had no dthFim element.
        ''' </summary>
        Private dthFimField As Date
        
        Private dthFimFieldSpecified As Boolean
        
        Private dthInicioField As Date
        
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to 0, so a 0 read here is ambiguous: only indAtivoFieldSpecified tells a
        ''' received 0 apart from an element that was never sent.
        ''' </summary>
        Private indAtivoField As Integer
        
        Private indAtivoFieldSpecified As Boolean
        
        Private justificativaField As String
        
        Private nomeCondutorField As String
        
        ''' <summary>
        ''' Numeric key of the record. Like the other numeric fields it is written only when
        ''' nroIntAutoInfrSemInstFieldSpecified is True.
        ''' </summary>
        Private nroIntAutoInfrSemInstField As Long
        
        Private nroIntAutoInfrSemInstFieldSpecified As Boolean
        
        Private nsuAinfrKsit521Field As String
        
        Private placaField As String
        
        Private tipoField As Integer
        
        Private tipoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndivKgid251() As Long
            Get
                Return Me.codIndivKgid251Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' codIndivKgid251 during the event already sees the new value.
                Me.codIndivKgid251Field = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' Handlers must tolerate repeated notifications, including those raised while
                ' XmlSerializer fills the object.
                Me.RaisePropertyChanged("codIndivKgid251")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivKgid251Specified() As Boolean
            Get
                ' XmlSerializer reads this while writing. False suppresses the codIndivKgid251
                ' element no matter what value the field holds.
                Return Me.codIndivKgid251FieldSpecified
            End Get
            Set
                ' Besides callers, XmlSerializer sets this to True when it reads a codIndivKgid251
                ' element, which lets callers check whether the reply carried the value.
                Me.codIndivKgid251FieldSpecified = value
                Me.RaisePropertyChanged("codIndivKgid251Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOatKsit521() As Integer
            Get
                Return Me.codOatKsit521Field
            End Get
            Set
                ' The Order values 0 to 13 on this class fix the element sequence in the XML. A
                ' new element needs its own Order, because XmlSerializer rejects a class where
                ' only some members have one.
                Me.codOatKsit521Field = value
                Me.RaisePropertyChanged("codOatKsit521")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOatKsit521Specified() As Boolean
            Get
                Return Me.codOatKsit521FieldSpecified
            End Get
            Set
                ' Assigning codOatKsit521 does not change this flag. Code that fills the record
                ' must set both, or the value is silently dropped from the request.
                Me.codOatKsit521FieldSpecified = value
                Me.RaisePropertyChanged("codOatKsit521Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the nested object raises an event here, but later changes made inside
                ' it raise events only on that object's own PropertyChanged. Subscribers to the
                ' old instance are not moved to the new one.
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
                ' Assigning Nothing removes the dadosSessao element from the next serialization.
                ' The event is still raised with the name dadosSessao.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoTipo() As String
            Get
                Return Me.descricaoTipoField
            End Get
            Set
                ' No validation is applied. Any string, including Nothing, is accepted, and the
                ' XML writer escapes markup characters on output.
                Me.descricaoTipoField = value
                Me.RaisePropertyChanged("descricaoTipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthFim() As Date
            Get
                Return Me.dthFimField
            End Get
            Set
                ' dthFimSpecified does not turn on by itself. For example, setting dthFim to some
                ' end time while dthFimSpecified stays False sends a request without dthFim, and
                ' the receiver sees no end time at all.
                Me.dthFimField = value
                Me.RaisePropertyChanged("dthFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimSpecified() As Boolean
            Get
                Return Me.dthFimFieldSpecified
            End Get
            Set
                ' Set this to True together with dthFim whenever the end time must reach the
                ' service. Set it back to False to stop sending the element without clearing the
                ' stored date.
                Me.dthFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                ' Follows the same rule as dthFim: dthInicioSpecified must also be True for the
                ' start time to appear in the XML, and it is written as element position 6.
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                ' After deserialization, False here means the reply had no start time, and
                ' dthInicio then holds Date.MinValue rather than real data.
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indAtivo() As Integer
            Get
                Return Me.indAtivoField
            End Get
            Set
                ' The indicator is an Integer, so the Specified flag is the only way to send an
                ' explicit 0 as opposed to sending nothing.
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAtivoSpecified() As Boolean
            Get
                Return Me.indAtivoFieldSpecified
            End Get
            Set
                ' Leaving this False while setting indAtivo means the service receives the record
                ' without any active indicator.
                Me.indAtivoFieldSpecified = value
                Me.RaisePropertyChanged("indAtivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property justificativa() As String
            Get
                Return Me.justificativaField
            End Get
            Set
                ' A free-text element written at position 8. Nothing omits the element entirely.
                Me.justificativaField = value
                Me.RaisePropertyChanged("justificativa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeCondutor() As String
            Get
                Return Me.nomeCondutorField
            End Get
            Set
                ' Like the other strings, no length or format check is made before the value goes
                ' into the XML.
                Me.nomeCondutorField = value
                Me.RaisePropertyChanged("nomeCondutor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntAutoInfrSemInst() As Long
            Get
                Return Me.nroIntAutoInfrSemInstField
            End Get
            Set
                ' When a record comes back from the service, a 0 here with
                ' nroIntAutoInfrSemInstSpecified False means the reply carried no number, not a
                ' number of 0.
                Me.nroIntAutoInfrSemInstField = value
                Me.RaisePropertyChanged("nroIntAutoInfrSemInst")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAutoInfrSemInstSpecified() As Boolean
            Get
                Return Me.nroIntAutoInfrSemInstFieldSpecified
            End Get
            Set
                ' Must be True alongside nroIntAutoInfrSemInst for the number to go out in a
                ' request, since the setter above does not change it.
                Me.nroIntAutoInfrSemInstFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAutoInfrSemInstSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nsuAinfrKsit521() As String
            Get
                Return Me.nsuAinfrKsit521Field
            End Get
            Set
                ' A string element, so it needs no Specified partner: Nothing omits it, and any
                ' other value is written as-is at position 11.
                Me.nsuAinfrKsit521Field = value
                Me.RaisePropertyChanged("nsuAinfrKsit521")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                ' Stored exactly as given, with no trimming or case change, and serialized at
                ' position 12.
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tipo() As Integer
            Get
                Return Me.tipoField
            End Get
            Set
                ' The last ordered element, at position 13. Like the other Integers, it is written
                ' only when tipoSpecified is True.
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                ' Follows the same rules as the other Specified flags: it is ignored as an element
                ' itself and only controls whether tipo is written or records that it was read.
                Me.tipoFieldSpecified = value
                Me.RaisePropertyChanged("tipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so instances can be bound to UI controls or observed
        ''' by other code. The event is not serialized.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. The name passed in must match the property name
        ''' exactly, since binding frameworks compare the string and a wrong name leaves bound views
        ''' stale.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call. In Visual Basic, RaiseEvent
            ' does nothing when no handler is attached, so setters work on unobserved objects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date of the update side of the control record. Each Date here, like each Long, has its
        ''' own Specified flag.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date of the inclusion side. The fields come in Inc/Atu pairs for dates, addresses,
        ''' organization and user, and each pair is written as separate elements.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings in this class, the address and organization fields, need no flag: Nothing omits
        ''' them from the XML.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' User value of the update side. As a Long, it is emitted only when
        ''' ctrUsuAtuFieldSpecified is True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Follows the same pattern as autoInfrSemInstED: store first, then notify.
                ' Elements are ordered 0 to 7 in this class.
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
                ' Must be set True for ctrDthAtu to be sent. A reply without the element leaves
                ' this False and the date at Date.MinValue.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' The inclusion date goes out only when ctrDthIncSpecified is also True, because
                ' this setter leaves that flag unchanged.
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
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Any string is accepted without parsing, and it is written at position 2.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                ' Written at position 4. Nothing leaves the element out.
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' Setting the user value alone does not send it. ctrUsuAtuSpecified must also be
                ' set.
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
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Same rule as ctrUsuAtu: ctrUsuIncSpecified controls whether this value is
                ' written.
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
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A separate event from the one on autoInfrSemInstED. Subscribing to the outer record does
        ''' not report changes made here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same helper pattern as in autoInfrSemInstED, repeated because each class declares
        ''' its own event.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class listaAutoInfrSemInst
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A request wrapper that holds exactly one record under the element name arg0, not a
        ''' collection, despite the class name.
        ''' </summary>
        Private arg0Field As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autoInfrSemInstED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning Nothing produces a wrapper element with no arg0 child.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A reply wrapper: the service's single result record arrives in the element named return.
        ''' </summary>
        Private returnField As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoInfrSemInstED
            Get
                Return Me.returnField
            End Get
            Set
                ' The brackets on [return] only escape the Visual Basic keyword. The XML element
                ' and the event name are both plain return.
                Me.returnField = value
                ' The string omits the brackets so it matches the name binding frameworks see for
                ' the property.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The request body for consulta: the record sent as arg0 carries whatever fields the query
        ''' needs, subject to the Specified rules.
        ''' </summary>
        Private arg0Field As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autoInfrSemInstED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Holds a reference, not a copy. Later changes to the same autoInfrSemInstED
                ' before serialization still appear in the request.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply to inclui. The returned record may carry values, such as
        ''' nroIntAutoInfrSemInst, whose Specified flags are set only if the reply included them.
        ''' </summary>
        Private returnField As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoInfrSemInstED
            Get
                Return Me.returnField
            End Get
            Set
                ' Set by XmlSerializer when it reads the reply, which also raises the event with
                ' the name return.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The request body for inclui. The new record goes in arg0, and its value-type fields
        ''' reach the service only with their Specified flags set.
        ''' </summary>
        Private arg0Field As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As autoInfrSemInstED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Same store-then-notify order as the other wrappers, so handlers see the new
                ' record.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/")>  _
    Public Class desativarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The reply to desativar, carrying one autoInfrSemInstED in the return element.
        ''' </summary>
        Private returnField As autoInfrSemInstED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As autoInfrSemInstED
            Get
                Return Me.returnField
            End Get
            Set
                ' If the reply has no return element, this property stays Nothing and no event is
                ' raised, because the setter is never called.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in every class here, a fresh event-args object is created per notification, and
            ' RaiseEvent is skipped when nobody listens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
