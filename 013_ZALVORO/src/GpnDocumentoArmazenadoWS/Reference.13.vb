Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnDocumentoArmazenadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/")>  _
    Partial Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Element order in the XML follows the Order values on the properties, 0 to 18, not the
        ''' order of these fields. Once any element of a type carries Order, XmlSerializer requires
        ''' it on all of them, so a new property needs its own Order value. Unqualified form writes
        ''' the child elements without the service namespace.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like every nested-object field in this class, this starts as Nothing. A Nothing value
        ''' writes no defesaRecursoED element, and a response that lacks the element leaves it
        ''' Nothing, so code that reads it must test for Nothing first.
        ''' </summary>
        Private defesaRecursoEDField As defesaRecursoED
        
        ''' <summary>
        ''' documentoArmazenadoED is also the argument type of the
        ''' confirmaImpressaoDocumentoArmazenado1 and obtemDocumentoArmazenado1 requests below, so
        ''' an object read from this field can be passed straight to either one.
        ''' </summary>
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' Order 3 puts documentoExternoED after documentoArmazenadoED (2) and before
        ''' efeitoSuspensivoED (4) whenever those elements are present, whatever order the fields
        ''' are declared in.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' To insert a new element between two existing ones, pick an unused Order value. If none
        ''' fits, renumber the later properties, which also moves their place in the output.
        ''' </summary>
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        ''' <summary>
        ''' Numbering starts at 0 with dadosSessao, so Order 5 makes
        ''' encerramentoProcessoPenalidadeED the sixth child element when all earlier ones are
        ''' present.
        ''' </summary>
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        ''' <summary>
        ''' impedimentosED goes out at Order 6, between encerramentoProcessoPenalidadeED and
        ''' informacaoPostalED.
        ''' </summary>
        Private impedimentosEDField As impedimentosED
        
        Private informacaoPostalEDField As informacaoPostalED
        
        ''' <summary>
        ''' julgamentoED is written at Order 8. The element just after it,
        ''' motivoCancelamentoJulgamentoED at 9, is a separate field and is not set or cleared along
        ''' with this one.
        ''' </summary>
        Private julgamentoEDField As julgamentoED
        
        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' motivoCancelamentoPenalidadeED is the last element before the three penaCnh elements,
        ''' which occupy Orders 11 to 13.
        ''' </summary>
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' Three fields share the penaCnhED type. Only the element names penaCnhCalmetecED, penaCnhED
        ''' and penaCnhJudicialED, taken from the property names, tell them apart in the XML, so
        ''' renaming a property changes which element it maps to.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        ''' <summary>
        ''' This is the middle one of the three penaCnhED fields, at Order 12, between
        ''' penaCnhCalmetecED (11) and penaCnhJudicialED (13).
        ''' </summary>
        Private penaCnhEDField As penaCnhED
        
        ''' <summary>
        ''' This field has the same type as the two above, so the compiler will not catch a value
        ''' stored in the wrong one of the three. Only the element name shows which one it is.
        ''' </summary>
        Private penaCnhJudicialEDField As penaCnhED
        
        ''' <summary>
        ''' processoPenalidadeManualED is written at Order 14, right after the last penaCnh element.
        ''' </summary>
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        ''' <summary>
        ''' recolhimentoCNHGpnED takes Order 15. Its property name, including its letter case, is
        ''' the element name, because the attribute gives no explicit name.
        ''' </summary>
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        ''' <summary>
        ''' renachED is the last nested object, at Order 16. Only tipoServicoGPD (17) and the
        ''' valorCampoLista items (18) follow it.
        ''' </summary>
        Private renachEDField As renachED
        
        ''' <summary>
        ''' A Nothing string here is left out of the XML rather than sent as an empty element.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' The array holds valorCampoED references. Each slot may be Nothing, and the IsNullable
        ''' setting on the property keeps such slots in the output.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns Nothing until a caller or the XML reader assigns the property.
                ' dadosSessao has Order 0, so when present it is the first child element.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' dadosSessao back during the event already sees the new value.
                Me.dadosSessaoField = Value
                ' The name string must equal the property name exactly. Listeners such as Windows
                ' Forms binding match on it, and nothing checks it at compile time.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                ' The stored reference is returned as is. Editing the returned object's own
                ' members does not go through this setter, so no PropertyChanged is raised here
                ' for such edits.
                Return Me.defesaRecursoEDField
            End Get
            Set
                ' Nothing is accepted without a check. It drops the defesaRecursoED element from
                ' the next serialized output.
                Me.defesaRecursoEDField = Value
                ' Raised only after the field holds Value. If these two lines were swapped, a
                ' handler would read the old value.
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                ' The getter does no work beyond reading the field, so repeated calls return the
                ' same object until the setter runs again.
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                ' Storing Value replaces the previous reference. The old documentoArmazenadoED
                ' object is not changed or cleared by this.
                Me.documentoArmazenadoEDField = Value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                ' Returns the reference held in documentoExternoEDField, which is Nothing when no
                ' element arrived in the response.
                Return Me.documentoExternoEDField
            End Get
            Set
                ' No validation happens here. Whatever the caller assigns is what the serializer
                ' writes at Order 3.
                Me.documentoExternoEDField = Value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                ' A caller that gets Nothing here cannot tell an omitted element from one that was
                ' never assigned, since both leave the field at its default.
                Return Me.efeitoSuspensivoEDField
            End Get
            Set
                ' Setting efeitoSuspensivoED changes only this element. None of the other eighteen
                ' properties is touched or notified.
                Me.efeitoSuspensivoEDField = Value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                ' Returns the stored encerramentoProcessoPenalidadeED, or Nothing if neither a
                ' caller nor the reader has set it.
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                ' Value is stored as given, and the event below follows immediately on the same
                ' thread.
                Me.encerramentoProcessoPenalidadeEDField = Value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impedimentosED() As impedimentosED
            Get
                ' The getter hands out the same reference each time, so two callers that read it
                ' share one impedimentosED object.
                Return Me.impedimentosEDField
            End Get
            Set
                ' Assigning Nothing here removes impedimentosED from the output. It does not write
                ' an empty element.
                Me.impedimentosEDField = Value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                ' informacaoPostalED is read back exactly as last stored, with no copy made.
                Return Me.informacaoPostalEDField
            End Get
            Set
                ' The setter runs both for caller assignments and while a response is being read
                ' into this object, so handlers attached at that time see each assignment.
                Me.informacaoPostalEDField = Value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property julgamentoED() As julgamentoED
            Get
                ' Returns julgamentoEDField. Reading it has no side effects and raises no event.
                Return Me.julgamentoEDField
            End Get
            Set
                ' julgamentoED and motivoCancelamentoJulgamentoED are set independently, and
                ' nothing here keeps them consistent with each other.
                Me.julgamentoEDField = Value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
            Get
                ' Nothing here means the motivoCancelamentoJulgamentoED element was absent or
                ' never assigned.
                Return Me.motivoCancelamentoJulgamentoEDField
            End Get
            Set
                ' The field is written first so that the value seen by handlers of the event below
                ' is the new one.
                Me.motivoCancelamentoJulgamentoEDField = Value
                Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                ' Returns the stored object directly. Changes to its members are not reported
                ' through this class's event.
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set
                ' Any motivoCancelamentoPenalidadeED, including Nothing, is accepted and later
                ' written at Order 10.
                Me.motivoCancelamentoPenalidadeEDField = Value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                ' Reads penaCnhCalmetecEDField only. The other two penaCnhED fields are not
                ' consulted.
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                ' Assigning the same penaCnhED object to this property and to penaCnhED is
                ' allowed. The serializer then writes its contents twice, under two element names.
                Me.penaCnhCalmetecEDField = Value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                ' The property name equals its type name, so inside the As clause penaCnhED names
                ' the class, while in element naming it names this property.
                Return Me.penaCnhEDField
            End Get
            Set
                ' Only penaCnhEDField changes. The Calmetec and Judicial fields keep their own
                ' values.
                Me.penaCnhEDField = Value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                ' Returns the object mapped to the penaCnhJudicialED element, at Order 13.
                Return Me.penaCnhJudicialEDField
            End Get
            Set
                ' The event name passed below is penaCnhJudicialED, not the shared type name, so
                ' listeners can tell the three penaCnhED properties apart.
                Me.penaCnhJudicialEDField = Value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                ' Returns Nothing until this element is assigned or read from a response.
                Return Me.processoPenalidadeManualEDField
            End Get
            Set
                ' processoPenalidadeManualEDField is replaced outright. The earlier object, if
                ' any, is simply no longer referenced from here.
                Me.processoPenalidadeManualEDField = Value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                ' The getter returns the stored recolhimentoCNHGpnED reference unchanged.
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set
                ' Stored before notification, so a handler reading recolhimentoCNHGpnED sees
                ' Value.
                Me.recolhimentoCNHGpnEDField = Value
                Me.RaisePropertyChanged("recolhimentoCNHGpnED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property renachED() As renachED
            Get
                ' Returns renachEDField. Nothing means no renachED element.
                Return Me.renachEDField
            End Get
            Set
                ' renachED is the last object-typed property. The setter behaves like all the
                ' others: store, then notify.
                Me.renachEDField = Value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                ' A String can be Nothing, empty or filled. Only Nothing drops the element; an
                ' empty string still writes tipoServicoGPD with no text.
                Return Me.tipoServicoGPDField
            End Get
            Set
                ' No trimming or length check is applied. The string is written exactly as
                ' assigned.
                Me.tipoServicoGPDField = Value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                ' The getter returns the array itself, not a copy, so replacing an item through it
                ' changes this object's data without raising PropertyChanged.
                Return Me.valorCampoListaField
            End Get
            Set
                ' Because XmlElement is placed on an array, each item is written as a sibling
                ' valorCampoLista element with no container around them. IsNullable makes a
                ' Nothing item appear as an element marked xsi:nil, so the item count survives. A
                ' Nothing array and an empty array both write no element, so the server cannot
                ' tell them apart.
                Me.valorCampoListaField = Value
                ' Only replacing the whole array raises this event. Changes to individual items
                ' never reach this setter.
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes only public fields and properties, so this event never appears in
        ''' the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class goes through here with its own property name. Because the
        ''' class is Partial and the method Protected, another part of the class or a subclass can
        ''' raise the same event for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. The event fires on every set,
            ' including a set to the same value and each set XmlSerializer makes while filling the
            ' object from a response.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class geraEditalProcessoNaoArmazenado2Via
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing arg0 writes no arg0 element. Unlike arg1 and arg2, it needs no Specified flag,
        ''' because Nothing already marks it as absent.
        ''' </summary>
        Private arg0Field As andamentoProcessoED
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so False is both its default and a real value.
        ''' arg1FieldSpecified is what records whether arg1 goes into the XML.
        ''' </summary>
        Private arg1Field As Boolean
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with arg1 by the Specified suffix. While it is False the
        ''' arg1 element is left out of the request, so setting arg1 alone sends nothing. On read it
        ''' becomes True only when the element was present.
        ''' </summary>
        Private arg1FieldSpecified As Boolean
        
        ''' <summary>
        ''' arg2 starts as False, just as arg1 does, and its presence in the XML depends on
        ''' arg2FieldSpecified.
        ''' </summary>
        Private arg2Field As Boolean
        
        ''' <summary>
        ''' The same rule as arg1 applies: arg2 is left out of the XML unless this is True. After a
        ''' read, False here means the element was absent, not that arg2 was False.
        ''' </summary>
        Private arg2FieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As andamentoProcessoED
            Get
                ' Returns the andamentoProcessoED reference held in arg0Field, or Nothing.
                Return Me.arg0Field
            End Get
            Set
                ' arg0 has Order 0, so when present it comes before arg1 and arg2 in the request.
                Me.arg0Field = Value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Boolean
            Get
                ' Returns arg1Field even when arg1Specified is False. Read arg1Specified first to
                ' know whether this value came from the XML.
                Return Me.arg1Field
            End Get
            Set
                ' This setter leaves arg1Specified unchanged. For example, setting arg1 to True
                ' with arg1Specified still False gives an object whose XML has no arg1 element at
                ' all.
                Me.arg1Field = Value
                ' Only arg1's name is raised here. arg1Specified raises its own event when it is
                ' set.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg1Specified() As Boolean
            Get
                ' XmlIgnore keeps arg1Specified itself out of the XML. Its value only controls
                ' whether arg1 is written.
                Return Me.arg1FieldSpecified
            End Get
            Set
                ' Set this to True along with arg1, or the value is dropped when serialized.
                ' Renaming this property breaks the pairing, because XmlSerializer finds it only
                ' by the name arg1Specified.
                Me.arg1FieldSpecified = Value
                ' Listeners see arg1Specified change separately from arg1, so setting both raises
                ' two events, in the order the caller makes the assignments.
                Me.RaisePropertyChanged("arg1Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As Boolean
            Get
                ' Returns arg2Field. Read arg2Specified first to know whether this value came from
                ' the XML.
                Return Me.arg2Field
            End Get
            Set
                ' As with arg1, storing arg2 does not mark it for output. For example, arg2 = True
                ' with arg2Specified False leaves arg2 out of the request.
                Me.arg2Field = Value
                ' This event reports arg2 only. arg2Specified keeps its current value.
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property arg2Specified() As Boolean
            Get
                ' Returns the flag as last set by the caller or by the reader.
                Return Me.arg2FieldSpecified
            End Get
            Set
                ' Pairing is by name, so this property must stay called arg2Specified for the arg2
                ' element to follow it.
                Me.arg2FieldSpecified = Value
                Me.RaisePropertyChanged("arg2Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' This class declares its own PropertyChanged event. Handlers attached to a
        ''' detalhesResultadoED are separate and never receive these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The arg and Specified setters all report through this one method. Nothing in it
        ''' suppresses duplicate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, this line does nothing. The event fires synchronously on
            ' the thread that ran the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenado2Via", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraEditalProcessoNaoArmazenado2Via1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' This wrapper carries the same three arguments as the
            ' geraEditalProcessoNaoArmazenado2Via class but has no Specified flags, so arg1 and
            ' arg2 are always written. Built this way they go out as False.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean, ByVal arg2 As Boolean)
            ' MyBase.New runs the Object constructor. No member is set before the assignments
            ' below.
            MyBase.New
            ' Me. is needed because the parameter arg0 hides the field of the same name. Without
            ' it the line would assign the parameter to itself and leave the field Nothing.
            Me.arg0 = arg0
            ' arg1 is copied by value. Later changes to the caller's variable do not affect this
            ' message.
            Me.arg1 = arg1
            ' arg2 is always written, even when False, because this message type has no
            ' arg2Specified member.
            Me.arg2 = arg2
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraEditalProcessoNaoArmazenado2ViaResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraEditalProcessoNaoArmazenado2ViaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' A reply built this way has [return] set to Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pdfED)
            ' Object's constructor runs first. The single result field is assigned next.
            MyBase.New
            ' The brackets escape the Visual Basic keyword, and the element on the wire keeps the
            ' name return.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaImpressaoDocumentoArmazenado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmaImpressaoDocumentoArmazenado1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As documentoArmazenadoED
        
        '''<remarks/>
        Public Sub New()
            ' With this constructor arg0 stays Nothing, so the request carries no document until a
            ' caller assigns arg0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As documentoArmazenadoED)
            ' Only arg0 exists in this request, so one assignment fills the whole body.
            MyBase.New
            ' The documentoArmazenadoED reference is stored, not copied, so changes the caller
            ' makes to that object before the message is serialized are included.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confirmaImpressaoDocumentoArmazenadoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class confirmaImpressaoDocumentoArmazenadoResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This reply has no body members and is only an empty wrapper element, so the caller's
            ' only result is that no fault was raised.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEvento", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemDocumentoArmazenadoPorEvento1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' WrapperName and WrapperNamespace must match the operation element the service
            ' expects, since the body is read inside that wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As andamentoProcessoED, ByVal arg1 As Boolean)
            ' After Object's constructor, arg0 and arg1 receive the caller's values in declaration
            ' order.
            MyBase.New
            ' The stored andamentoProcessoED is the same object the caller passed in.
            Me.arg0 = arg0
            ' arg1 goes into the body at Order 1, after arg0, whatever its value.
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoPorEventoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemDocumentoArmazenadoPorEventoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' A reply made with this constructor carries no pdfED until [return] is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pdfED)
            ' Object's constructor runs before the field is set.
            MyBase.New
            ' Me. is required here, since the parameter is also named [return] and would otherwise
            ' hide the field.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDocEct", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaDocEct1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As docEctED
        
        '''<remarks/>
        Public Sub New()
            ' arg0 stays Nothing, so a caller must set the docEctED filter before sending.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As docEctED)
            MyBase.New
            ' The request and the matching listaDocEctResponse use the same docEctED type, the
            ' first as a single object and the second as an array.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDocEctResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaDocEctResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As docEctED
        
        '''<remarks/>
        Public Sub New()
            ' Each docEctED is a sibling return element directly inside the wrapper. An empty list
            ' arrives with no return elements, so guard against Nothing before looping over the
            ' result.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As docEctED)
            ' Object's constructor runs first. This response has no other state to set up.
            MyBase.New
            ' The array reference is stored as is. Editing items of the caller's array afterwards
            ' also changes what this response holds.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRGPNInfracaoEDPorCodProcessoPenalidade", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaRGPNInfracaoEDPorCodProcessoPenalidade1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        '''<remarks/>
        Public Sub New()
            ' arg0 starts as Nothing. The processoPenalidadeED must be assigned before the request
            ' is sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            ' The processoPenalidadeED passed in is kept by reference in the single body member.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaRGPNInfracaoEDPorCodProcessoPenalidadeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As rgpnInfracaoED
        
        '''<remarks/>
        Public Sub New()
            ' Same layout as listaDocEctResponse: one return element for each rgpnInfracaoED, with
            ' no container element around them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As rgpnInfracaoED)
            ' No field other than [return] exists, so nothing else is set up here.
            MyBase.New
            ' The rgpnInfracaoED array is stored without copying. A Nothing argument leaves
            ' [return] Nothing.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaNotificacaoEntregaCNH", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaNotificacaoEntregaCNH1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As notificacaoEntregaCnhED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' Both body members stay Nothing with this constructor until a caller assigns them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As notificacaoEntregaCnhED, ByVal arg1 As propriedadesLista)
            ' arg0 and arg1 go into the body in their Order values, 0 then 1, whatever the order
            ' of assignment here.
            MyBase.New
            ' notificacaoEntregaCnhED appears both as this request filter and as the item type of
            ' pesquisaNotificacaoEntregaCNHResponse.
            Me.arg0 = arg0
            ' propriedadesLista is a separate object from arg0, and the two are assigned
            ' independently.
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaNotificacaoEntregaCNHResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class pesquisaNotificacaoEntregaCNHResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As notificacaoEntregaCnhED
        
        '''<remarks/>
        Public Sub New()
            ' Same layout as listaDocEctResponse, with one return element for each
            ' notificacaoEntregaCnhED.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As notificacaoEntregaCnhED)
            ' The reply body has one member, so this constructor only runs Object's constructor.
            MyBase.New
            ' Me.[return] names the field, and the bare [return] names the parameter. The
            ' assignment stores the array reference as given.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemPreviewEditalGerado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemPreviewEditalGerado1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As editalED
        
        '''<remarks/>
        Public Sub New()
            ' arg0 stays Nothing until an editalED is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As editalED)
            MyBase.New
            ' The editalED is kept by reference, so it should not be changed while the request is
            ' being serialized.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemPreviewEditalGeradoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemPreviewEditalGeradoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' [return] is Nothing after this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            ' The pdfED result is stored exactly as passed.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraPreviewDocumentoArmazenado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraPreviewDocumentoArmazenado1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As andamentoProcessoED
        
        '''<remarks/>
        Public Sub New()
            ' The andamentoProcessoED argument stays Nothing with this constructor.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As andamentoProcessoED)
            MyBase.New
            ' The same andamentoProcessoED type is the first argument of
            ' geraEditalProcessoNaoArmazenado2Via1 and obtemDocumentoArmazenadoPorEvento1.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraPreviewDocumentoArmazenadoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class geraPreviewDocumentoArmazenadoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' This reply type has the same single pdfED body member as the other preview and
            ' document replies, each under its own wrapper name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            ' Stores the given pdfED. A Nothing argument leaves the reply without a document.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenado", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemDocumentoArmazenado1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As documentoArmazenadoED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' Built this way, arg1 is False and is still written, since a Boolean body member has
            ' no Specified flag.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As documentoArmazenadoED, ByVal arg1 As Boolean)
            ' Object's constructor runs before the two arguments are stored.
            MyBase.New
            ' The documentoArmazenadoED goes first in the body, at Order 0.
            Me.arg0 = arg0
            ' arg1 follows at Order 1, and whatever value the caller passed is written.
            Me.arg1 = arg1
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="obtemDocumentoArmazenadoResponse", WrapperNamespace:="http://documentoarmazenado.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class obtemDocumentoArmazenadoResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As pdfED
        
        '''<remarks/>
        Public Sub New()
            ' A reply built here has no pdfED.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As pdfED)
            MyBase.New
            ' The single pdfED reference is stored. The wrapper element name
            ' obtemDocumentoArmazenadoResponse distinguishes this reply from the other pdfED
            ' replies.
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
