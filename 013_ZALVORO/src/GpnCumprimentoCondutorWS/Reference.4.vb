' Defines objects that carry data to and from an XML service: a request wrapper with one argument,
' a response wrapper with one result, and records describing a penalty-process compliance and a
' calculated suspension. Each class keeps its data in private fields behind public properties. The
' XmlElement Order values on those properties fix the sequence of child elements that
' XmlSerializer writes and expects. Most value-type properties are paired with an XmlIgnore'd
' Specified flag that decides whether the element appears at all, so callers must set both the
' value and its flag. Every setter raises PropertyChanged with the property's name, so bound views
' or other listeners can follow edits.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Partial Public Class cumprimentoProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for codIndiv. It holds 0 until assigned or deserialized, and that 0 is
        ''' only written when codIndivFieldSpecified is True.
        ''' </summary>
        Private codIndivField As Integer
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean member named after a property plus "Specified" as that
        ''' property's presence switch. While it is False the element is skipped on output. When
        ''' reading, the serializer sets it True if the element was present.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long maps to a 64-bit XML integer, so identifiers beyond Integer range survive the round
        ''' trip.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified partner. Leaving them as Nothing
        ''' simply omits their element.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date fields begin at the default Date value, which is only transmitted when the matching
        ''' Specified flag is set.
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
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        Private nroIntCumprimentoProcField As Integer
        
        Private nroIntCumprimentoProcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested record that is serialized as a child element containing its own fields, or left
        ''' out when Nothing.
        ''' </summary>
        Private penaResultanteField As penaCnhED
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' Plain string with no presence flag: Nothing omits the element, any other value is
        ''' written as its text.
        ''' </summary>
        Private statusAtualField As String
        
        ''' <summary>
        ''' Short maps to an XML short, so only values from -32768 to 32767 fit.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order:=0 makes this the first child element. The Order values in this class run 0 to 14
        ''' and must stay unique, so adding a property means choosing a number that keeps the
        ''' intended sequence. The Unqualified form writes the child element without a namespace,
        ''' while the type itself uses the namespace in its XmlType attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                ' Assigning the number does not touch codIndivSpecified. Unless the caller also
                ' sets that flag to True, the value is dropped from the outgoing XML.
                Me.codIndivField = value
                ' Fires on every assignment, even when the new value equals the old one, since
                ' nothing compares them first.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the document. The serializer only consults it to decide
        ''' whether codIndiv is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' The flag reports its change under its own name, so a listener sees the value and
                ' its presence as two separate notifications.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places this right after codIndiv. As with the other numeric members, it is
        ''' written only while codProcessoPenalidadeSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nested object written as a child element holding its own properties; assigning Nothing
        ''' removes the element from the output.
        ''' </summary>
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
        
        ''' <summary>
        ''' Session data travels as a nested element in position 3, and it is omitted when Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlSerializer writes a Date as XML dateTime text, so both the time part and the Kind of
        ''' the assigned value affect what is sent.
        ''' </summary>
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
        ''' Must be set True alongside dthFinalSuspCnh, or the date is never serialized.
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
        
        ''' <summary>
        ''' Order 5 follows the final date at Order 4, so in the XML the suspension's end appears
        ''' before its start.
        ''' </summary>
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
        
        ''' <summary>
        ''' Like the other dates, this one is sent only when dthInterrompeSpecified is True, and its
        ''' default value is otherwise ignored.
        ''' </summary>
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
        ''' Order 7 precedes novaDthInicioCumprimento at Order 8, so the new end date is written
        ''' before the new start date. Swapping these numbers would change the element sequence the
        ''' other side expects.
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
        
        ''' <summary>
        ''' Presence switch for novaDthFimCumprimento; on deserialization it reads True only if that
        ''' element arrived.
        ''' </summary>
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
        
        ''' <summary>
        ''' Second of the pair of new dates. Each date has its own Specified flag, so one can be
        ''' sent without the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Integer at position 9, which appears in the XML only while nroIntCumprCondutorSpecified
        ''' is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 10 sits directly after nroIntCumprCondutor. It has its own presence flag that is
        ''' independent of that one.
        ''' </summary>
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
        ''' Nested record at position 11 with no presence flag; Nothing leaves it out.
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
        ''' The property has the same name as its type. Because the element name comes from the
        ''' property, the child element is also called processoPenalidadeED.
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
        
        ''' <summary>
        ''' Free-text status with no presence flag, written whenever it is not Nothing.
        ''' </summary>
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
        ''' Last element in this class. Its Short value is sent only when tpSituacaoSpecified is
        ''' True.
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
        
        ''' <summary>
        ''' Closes the flag pattern for this class: each value-type property here has a matching
        ''' Specified member, and none of the reference-typed ones do.
        ''' </summary>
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
        ''' Stays without subscribers until a handler is attached. This is the member that satisfies
        ''' INotifyPropertyChanged for binding.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise the notification as well. RaiseEvent does nothing
        ''' when no handler is attached, so setters cost little without listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates new event arguments that carry the literal name passed by the
            ' setter. Renaming a property without updating that string would make listeners watch
            ' a name that never changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Partial Public Class listaDetalhesCumprimentoCondutorResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single result object. XmlSerializer writes it as a child element named return.
        ''' </summary>
        Private returnField As detalhesCumprimentoCondutorED
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return so the property can carry exactly
        ''' the element name return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As detalhesCumprimentoCondutorED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification uses the plain name "return" without brackets, which matches
                ' the property name as listeners see it.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Partial Public Class listaDetalhesCumprimentoCondutor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single argument of the request, which is written as the child element arg0.
        ''' </summary>
        Private arg0Field As cumprimentoCondutorED
        
        ''' <summary>
        ''' Order:=0 on the only property still pins it as the first and only child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cumprimentoCondutorED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing the argument object raises the notification. Changes made inside the
                ' nested object raise only that object's own events.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Partial Public Class logExecucaoRotinaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No data properties are declared in this class, so the event and RaisePropertyChanged are
        ''' its only members, which lets it be handled like its siblings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Partial Public Class cumprimentoCalculadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same identifier as in cumprimentoProcessoED, but this class keeps its own copy along
        ''' with its own presence flag.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Embeds a full cumprimentoProcessoED record. Serializing this object writes all of that
        ''' record's elements nested inside this one's element.
        ''' </summary>
        Private cumprimentoProcessoAtivoEDField As cumprimentoProcessoED
        
        Private dataFinalSuspensaoField As Date
        
        Private dataFinalSuspensaoFieldSpecified As Boolean
        
        Private dataInicioSuspensaoField As Date
        
        Private dataInicioSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ind* members are strings rather than Booleans, so whatever text arrives is kept as
        ''' is. None of them has a Specified flag, and Nothing omits the element.
        ''' </summary>
        Private indCassacaoField As String
        
        Private indExamesField As String
        
        Private indPrazoIndeterminadoField As String
        
        Private indSuspensaoField As String
        
        ''' <summary>
        ''' Nested log record at Order 9; Nothing leaves the element out.
        ''' </summary>
        Private logExecucaoRotinaEDField As logExecucaoRotinaED
        
        ''' <summary>
        ''' An enum field that is never assigned holds the numeric value 0. That value is only
        ''' written when motivoCumprimentoFieldSpecified is True.
        ''' </summary>
        Private motivoCumprimentoField As codigoMotivoCumprimentoEnum
        
        Private motivoCumprimentoFieldSpecified As Boolean
        
        Private nroIntCumprCondutorField As Integer
        
        Private nroIntCumprCondutorFieldSpecified As Boolean
        
        ''' <summary>
        ''' The year, month and day counts are independent integers. Nothing here combines them or
        ''' checks their ranges, so for example 0 years, 14 months and 45 days is stored and sent
        ''' exactly as given.
        ''' </summary>
        Private qtdAnoSuspensaoField As Integer
        
        Private qtdAnoSuspensaoFieldSpecified As Boolean
        
        Private qtdDiaSuspensaoField As Integer
        
        Private qtdDiaSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count of days served. It is kept apart from the three duration parts, and no code
        ''' relates it to them.
        ''' </summary>
        Private qtdDiasCumpridosField As Integer
        
        Private qtdDiasCumpridosFieldSpecified As Boolean
        
        Private qtdMesSuspensaoField As Integer
        
        Private qtdMesSuspensaoFieldSpecified As Boolean
        
        Private situacaoSuspensaoField As codigoSituacaoSuspensaoEnum
        
        Private situacaoSuspensaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 for each class, so positions here are independent of
        ''' cumprimentoProcessoED even where field names repeat.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' Integer at position 1, written only when codTpProcPenlSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Nested record at position 2 with no presence flag; Nothing leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cumprimentoProcessoAtivoED() As cumprimentoProcessoED
            Get
                Return Me.cumprimentoProcessoAtivoEDField
            End Get
            Set
                Me.cumprimentoProcessoAtivoEDField = value
                Me.RaisePropertyChanged("cumprimentoProcessoAtivoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 puts the final suspension date before the start date at Order 4 in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dataFinalSuspensao() As Date
            Get
                Return Me.dataFinalSuspensaoField
            End Get
            Set
                Me.dataFinalSuspensaoField = value
                Me.RaisePropertyChanged("dataFinalSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFinalSuspensaoSpecified() As Boolean
            Get
                Return Me.dataFinalSuspensaoFieldSpecified
            End Get
            Set
                Me.dataFinalSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataFinalSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the final date, the value is transmitted only if dataInicioSuspensaoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataInicioSuspensao() As Date
            Get
                Return Me.dataInicioSuspensaoField
            End Get
            Set
                Me.dataInicioSuspensaoField = value
                Me.RaisePropertyChanged("dataInicioSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSuspensaoSpecified() As Boolean
            Get
                Return Me.dataInicioSuspensaoFieldSpecified
            End Get
            Set
                Me.dataInicioSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' First of four string indicators at Orders 5 to 8. Each is sent whenever it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indCassacao() As String
            Get
                Return Me.indCassacaoField
            End Get
            Set
                Me.indCassacaoField = value
                Me.RaisePropertyChanged("indCassacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indExames() As String
            Get
                Return Me.indExamesField
            End Get
            Set
                Me.indExamesField = value
                Me.RaisePropertyChanged("indExames")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indPrazoIndeterminado() As String
            Get
                Return Me.indPrazoIndeterminadoField
            End Get
            Set
                Me.indPrazoIndeterminadoField = value
                Me.RaisePropertyChanged("indPrazoIndeterminado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set
                Me.indSuspensaoField = value
                Me.RaisePropertyChanged("indSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' The property takes its type's name, so the child element is named logExecucaoRotinaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property logExecucaoRotinaED() As logExecucaoRotinaED
            Get
                Return Me.logExecucaoRotinaEDField
            End Get
            Set
                Me.logExecucaoRotinaEDField = value
                Me.RaisePropertyChanged("logExecucaoRotinaED")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes an enum as its member's name, not its number. Reading text that
        ''' matches no member makes deserialization throw an InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoCumprimento() As codigoMotivoCumprimentoEnum
            Get
                Return Me.motivoCumprimentoField
            End Get
            Set
                Me.motivoCumprimentoField = value
                Me.RaisePropertyChanged("motivoCumprimento")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for motivoCumprimento. Without it, an unset enum would still be sent as
        ''' whatever member has value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property motivoCumprimentoSpecified() As Boolean
            Get
                Return Me.motivoCumprimentoFieldSpecified
            End Get
            Set
                Me.motivoCumprimentoFieldSpecified = value
                Me.RaisePropertyChanged("motivoCumprimentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at position 11, which is written only while nroIntCumprCondutorSpecified is
        ''' True.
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
        ''' Years come first at Order 12. Each duration part has its own presence flag, so any
        ''' subset of years, days and months can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property qtdAnoSuspensao() As Integer
            Get
                Return Me.qtdAnoSuspensaoField
            End Get
            Set
                Me.qtdAnoSuspensaoField = value
                Me.RaisePropertyChanged("qtdAnoSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAnoSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdAnoSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdAnoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdAnoSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Days sit at Order 13, before qtdDiasCumpridos at 14 and months at 15, so the three
        ''' duration parts are not adjacent in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property qtdDiaSuspensao() As Integer
            Get
                Return Me.qtdDiaSuspensaoField
            End Get
            Set
                Me.qtdDiaSuspensaoField = value
                Me.RaisePropertyChanged("qtdDiaSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiaSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdDiaSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdDiaSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiaSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits between the day and month counts because of its Order value. The value is sent only
        ''' when qtdDiasCumpridosSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdDiasCumpridos() As Integer
            Get
                Return Me.qtdDiasCumpridosField
            End Get
            Set
                Me.qtdDiasCumpridosField = value
                Me.RaisePropertyChanged("qtdDiasCumpridos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiasCumpridosSpecified() As Boolean
            Get
                Return Me.qtdDiasCumpridosFieldSpecified
            End Get
            Set
                Me.qtdDiasCumpridosFieldSpecified = value
                Me.RaisePropertyChanged("qtdDiasCumpridosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Months come last among the duration parts at Order 15. A value of 0 is still written if
        ''' the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdMesSuspensao() As Integer
            Get
                Return Me.qtdMesSuspensaoField
            End Get
            Set
                Me.qtdMesSuspensaoField = value
                Me.RaisePropertyChanged("qtdMesSuspensao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMesSuspensaoSpecified() As Boolean
            Get
                Return Me.qtdMesSuspensaoFieldSpecified
            End Get
            Set
                Me.qtdMesSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("qtdMesSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element at Order 16, an enum written by member name. It is omitted unless
        ''' situacaoSuspensaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property situacaoSuspensao() As codigoSituacaoSuspensaoEnum
            Get
                Return Me.situacaoSuspensaoField
            End Get
            Set
                Me.situacaoSuspensaoField = value
                Me.RaisePropertyChanged("situacaoSuspensao")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag without assigning situacaoSuspensao sends whichever member has numeric
        ''' value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSuspensaoSpecified() As Boolean
            Get
                Return Me.situacaoSuspensaoFieldSpecified
            End Get
            Set
                Me.situacaoSuspensaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSuspensaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event instead of sharing a base class, so subscribing to a
        ''' parent object does not report changes inside its nested records.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same helper appears in every class here, and each setter passes it its property's
        ''' name as a literal string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
