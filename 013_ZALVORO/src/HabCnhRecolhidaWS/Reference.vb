' Holds one record that XmlSerializer maps to and from XML for a web service. Each private field
' backs one public property, and each setter stores the value and then raises PropertyChanged with
' the property's name, so listeners see every assignment. The 23 element properties are written in
' the sequence set by their Order values, 0 through 22. Each of the 13 Long, Integer and Short
' members has a companion Boolean Specified property that decides whether its element is written
' at all, while String and object members are simply left out when Nothing. Nothing here validates
' values: whatever is assigned is stored and sent as is.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace HabCnhRecolhidaWS
    
    ''' <summary>
    ''' These attributes make the class serializable by the runtime as well as by XmlSerializer, and
    ''' XmlType places its XML type in the service's namespace. The Form:=Unqualified setting on
    ''' each element means child elements are written without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9031"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://habcnhrecolhida.hab.det.example/")>  _
    Public Class cnhRecolhidaArq3ED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-type fields start as Nothing. With the default IsNullable of False,
        ''' XmlSerializer leaves a Nothing string out of the XML instead of writing an empty
        ''' element.
        ''' </summary>
        Private beneficiosField As String
        
        Private cnhAtualRetField As String
        
        ''' <summary>
        ''' Holds 0 until assigned, but the value alone does not decide whether the element is sent;
        ''' the Specified flag below does.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' Defaults to False, so a new instance serializes without a codIndiv element even though
        ''' the field holds 0.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        Private controleField As controlePropriedades
        
        ''' <summary>
        ''' A second field of the same type as controleField. The two are independent and travel as
        ''' separate elements: controle at order 3 and controlePropriedades at order 4.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Nested object serialized as a child element; when it is Nothing, no dadosSessao element
        ''' is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nomeField As String
        
        Private nroDoctoField As String
        
        Private nroFormCnhField As Long
        
        Private nroFormCnhFieldSpecified As Boolean
        
        Private orgaoDoctoField As String
        
        Private posseAtualField As String
        
        Private processosField As String
        
        Private registroField As Long
        
        Private registroFieldSpecified As Boolean
        
        Private samdDoctoField As Integer
        
        Private samdDoctoFieldSpecified As Boolean
        
        Private samdEmissaoField As Integer
        
        Private samdEmissaoFieldSpecified As Boolean
        
        Private samdRecField As Integer
        
        Private samdRecFieldSpecified As Boolean
        
        Private samdValidField As Integer
        
        Private samdValidFieldSpecified As Boolean
        
        Private seqRecolhField As Integer
        
        Private seqRecolhFieldSpecified As Boolean
        
        Private seqTextoField As Integer
        
        Private seqTextoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short spans -32768 to 32767, so a caller narrowing a larger number with CShort gets an
        ''' OverflowException for values outside that range.
        ''' </summary>
        Private sitFinalField As Short
        
        Private sitFinalFieldSpecified As Boolean
        
        Private totListOrigField As Integer
        
        Private totListOrigFieldSpecified As Boolean
        
        Private tpDoctoField As Short
        
        Private tpDoctoFieldSpecified As Boolean
        
        Private tpRegistroField As Short
        
        Private tpRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values fix the element sequence on the wire. XmlSerializer rejects a type where
        ''' some serialized members carry Order and others do not, so any new element property needs
        ''' an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property beneficios() As String
            Get
                Return Me.beneficiosField
            End Get
            Set
                ' The field is written before the event is raised, so handlers that read the
                ' property back see the new value.
                Me.beneficiosField = value
                ' The event fires on every assignment, including one that stores the same value
                ' again.
                Me.RaisePropertyChanged("beneficios")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cnhAtualRet() As String
            Get
                Return Me.cnhAtualRetField
            End Get
            Set
                Me.cnhAtualRetField = value
                Me.RaisePropertyChanged("cnhAtualRet")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning codIndiv leaves codIndivSpecified untouched. For example, setting codIndiv = 5
        ''' with the flag still False produces XML with no codIndiv element, so the service receives
        ''' no value; setting the flag to True as well writes 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer pairs it with codIndiv by
        ''' name, consults it when writing and sets it to True when the element is present on
        ''' reading, so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                ' Changes to the flag raise their own notification under the name
                ' codIndivSpecified, separate from the one for codIndiv.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controle() As controlePropriedades
            Get
                Return Me.controleField
            End Get
            Set
                Me.controleField = value
                Me.RaisePropertyChanged("controle")
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its type share the name controlePropriedades; its element is
        ''' independent of controle even though both hold the same type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a sessionED graph. Assigning a different instance raises the event, but changes
        ''' made inside the existing sessionED do not pass through this setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroDocto() As String
            Get
                Return Me.nroDoctoField
            End Get
            Set
                Me.nroDoctoField = value
                Me.RaisePropertyChanged("nroDocto")
            End Set
        End Property
        
        ''' <summary>
        ''' Long maps to a 64-bit XML integer; like every value-type member here, it is sent only
        ''' when nroFormCnhSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroFormCnh() As Long
            Get
                Return Me.nroFormCnhField
            End Get
            Set
                Me.nroFormCnhField = value
                Me.RaisePropertyChanged("nroFormCnh")
            End Set
        End Property
        
        ''' <summary>
        ''' Callers that want the number transmitted must set this flag alongside nroFormCnh. When a
        ''' reply lacks this element, the value read back stays 0 and the flag stays False.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property orgaoDocto() As String
            Get
                Return Me.orgaoDoctoField
            End Get
            Set
                Me.orgaoDoctoField = value
                Me.RaisePropertyChanged("orgaoDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property posseAtual() As String
            Get
                Return Me.posseAtualField
            End Get
            Set
                Me.posseAtualField = value
                Me.RaisePropertyChanged("posseAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property processos() As String
            Get
                Return Me.processosField
            End Get
            Set
                Me.processosField = value
                Me.RaisePropertyChanged("processos")
            End Set
        End Property
        
        ''' <summary>
        ''' registro follows the same rule: its value reaches the XML only when registroSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property registro() As Long
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
                Me.RaisePropertyChanged("registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property registroSpecified() As Boolean
            Get
                Return Me.registroFieldSpecified
            End Get
            Set
                Me.registroFieldSpecified = value
                Me.RaisePropertyChanged("registroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The samd members (orders 13 to 16) are plain Integer values. Each is written only when
        ''' its own Specified flag is True, independently of the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property samdDocto() As Integer
            Get
                Return Me.samdDoctoField
            End Get
            Set
                Me.samdDoctoField = value
                Me.RaisePropertyChanged("samdDocto")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading a reply, True here tells a genuine 0 in samdDocto apart from an element
        ''' that was absent.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property samdEmissao() As Integer
            Get
                Return Me.samdEmissaoField
            End Get
            Set
                Me.samdEmissaoField = value
                Me.RaisePropertyChanged("samdEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEmissaoSpecified() As Boolean
            Get
                Return Me.samdEmissaoFieldSpecified
            End Get
            Set
                Me.samdEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("samdEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property samdRec() As Integer
            Get
                Return Me.samdRecField
            End Get
            Set
                Me.samdRecField = value
                Me.RaisePropertyChanged("samdRec")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property samdValid() As Integer
            Get
                Return Me.samdValidField
            End Get
            Set
                Me.samdValidField = value
                Me.RaisePropertyChanged("samdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidSpecified() As Boolean
            Get
                Return Me.samdValidFieldSpecified
            End Get
            Set
                Me.samdValidFieldSpecified = value
                Me.RaisePropertyChanged("samdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' seqRecolh and seqTexto are Integer members paired with Specified flags in the same way
        ''' as the samd group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property seqRecolh() As Integer
            Get
                Return Me.seqRecolhField
            End Get
            Set
                Me.seqRecolhField = value
                Me.RaisePropertyChanged("seqRecolh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRecolhSpecified() As Boolean
            Get
                Return Me.seqRecolhFieldSpecified
            End Get
            Set
                Me.seqRecolhFieldSpecified = value
                Me.RaisePropertyChanged("seqRecolhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property seqTexto() As Integer
            Get
                Return Me.seqTextoField
            End Get
            Set
                Me.seqTextoField = value
                Me.RaisePropertyChanged("seqTexto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoSpecified() As Boolean
            Get
                Return Me.seqTextoFieldSpecified
            End Get
            Set
                Me.seqTextoFieldSpecified = value
                Me.RaisePropertyChanged("seqTextoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sitFinal, tpDocto and tpRegistro are the three Short members, and each needs its
        ''' Specified flag set before serialization includes it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property sitFinal() As Short
            Get
                Return Me.sitFinalField
            End Get
            Set
                Me.sitFinalField = value
                Me.RaisePropertyChanged("sitFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitFinalSpecified() As Boolean
            Get
                Return Me.sitFinalFieldSpecified
            End Get
            Set
                Me.sitFinalFieldSpecified = value
                Me.RaisePropertyChanged("sitFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' totListOrig is a plain Integer whose element appears only when totListOrigSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property totListOrig() As Integer
            Get
                Return Me.totListOrigField
            End Get
            Set
                Me.totListOrigField = value
                Me.RaisePropertyChanged("totListOrig")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totListOrigSpecified() As Boolean
            Get
                Return Me.totListOrigFieldSpecified
            End Get
            Set
                Me.totListOrigFieldSpecified = value
                Me.RaisePropertyChanged("totListOrigSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpDocto() As Short
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' This is the highest Order in the class, 22. A member added after it needs Order 23 or
        ''' higher to keep the existing elements in their current sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpRegistro() As Short
            Get
                Return Me.tpRegistroField
            End Get
            Set
                Me.tpRegistroField = value
                Me.RaisePropertyChanged("tpRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' The last Specified flag; like the others, it is excluded from the XML and raises its own
        ''' change notification.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRegistroSpecified() As Boolean
            Get
                Return Me.tpRegistroFieldSpecified
            End Get
            Set
                Me.tpRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tpRegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. With no subscribers attached, RaiseEvent does
        ''' nothing, so setters work whether or not anyone listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise notifications too; the name passed in is not
        ''' checked against the class's property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender and builds a new PropertyChangedEventArgs for each call;
            ' handlers run synchronously on the thread that performed the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
