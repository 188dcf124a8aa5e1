' Defines the request and response shapes for two remote report operations, and a WCF client that
' sends them. The data classes are serialized with XmlSerializer, and their setters raise
' PropertyChanged so bound views update. The client offers two ways to call each operation. A
' message-level method takes a wrapper object such as listaCidsPorSeq1 and passes it straight to
' the channel. A convenience overload takes plain arguments, builds that wrapper, calls the
' message-level method through the interface and unwraps the result. Callers that send value-type
' fields of relInfMedDadosED must also set the matching Specified flag, or the serializer leaves
' the field out.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace GpnRelatoriosInfMedWS
    
    ''' <summary>
    ''' Data record whose XML elements follow the Order values on its properties, from 0 to 14. The
    ''' serializer writes and expects the elements in that sequence, so changing an Order or
    ''' inserting a property changes the wire format the service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/")>  _
    Public Class relInfMedDadosED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the value behind codCid1. Because Integer cannot be Nothing, an unset value reads
        ''' as 0, and only codCid1FieldSpecified tells "absent" apart from a real 0.
        ''' </summary>
        Private codCid1Field As Integer
        
        ''' <summary>
        ''' XmlSerializer treats a public Boolean named after a member plus "Specified" as its
        ''' presence flag. When it is False, the codCid1 element is left out of the XML. When
        ''' deserializing, the flag is set to True only if the element was present.
        ''' </summary>
        Private codCid1FieldSpecified As Boolean
        
        Private codCid2Field As Integer
        
        Private codCid2FieldSpecified As Boolean
        
        Private codCid3Field As Integer
        
        Private codCid3FieldSpecified As Boolean
        
        Private codCid4Field As Integer
        
        Private codCid4FieldSpecified As Boolean
        
        Private codCid5Field As Integer
        
        Private codCid5FieldSpecified As Boolean
        
        Private codIndivField As Long
        
        Private codIndivFieldSpecified As Boolean
        
        Private codProcessoGPNField As Long
        
        Private codProcessoGPNFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of key/value entries. It needs no Specified flag because Nothing already means
        ''' absent: a Nothing array writes no mapCIDsIndividuo element at all.
        ''' </summary>
        Private mapCIDsIndividuoField() As relInfMedDadosEDEntry
        
        ''' <summary>
        ''' A String reference can be Nothing, so absence is expressed directly and no nomeSpecified
        ''' companion exists, unlike the numeric fields around it.
        ''' </summary>
        Private nomeField As String
        
        Private posicaoField As Integer
        
        Private posicaoFieldSpecified As Boolean
        
        Private samdInfField As Integer
        
        Private samdInfFieldSpecified As Boolean
        
        Private seqInfMedPsiField As Long
        
        Private seqInfMedPsiFieldSpecified As Boolean
        
        Private situacaoField As Integer
        
        Private situacaoFieldSpecified As Boolean
        
        Private tpDestInfField As Integer
        
        Private tpDestInfFieldSpecified As Boolean
        
        Private tpOrigemField As Integer
        
        Private tpOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts this element first. Unqualified form writes the element without a namespace
        ''' prefix, even though the type itself is in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCid1() As Integer
            Get
                Return Me.codCid1Field
            End Get
            Set
                ' The setter stores the value and notifies, but it does not touch
                ' codCid1Specified. Assigning 5 here while the flag stays False still sends no
                ' codCid1 element.
                Me.codCid1Field = value
                ' The string must match the property name exactly, so renaming the property means
                ' updating this literal too. The event is raised on every assignment, even when
                ' the new value equals the old one.
                Me.RaisePropertyChanged("codCid1")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself from being written as an element. The serializer still
        ''' reads it by naming convention to decide whether codCid1 is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCid1Specified() As Boolean
            Get
                Return Me.codCid1FieldSpecified
            End Get
            Set
                Me.codCid1FieldSpecified = value
                Me.RaisePropertyChanged("codCid1Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCid2() As Integer
            Get
                Return Me.codCid2Field
            End Get
            Set
                Me.codCid2Field = value
                Me.RaisePropertyChanged("codCid2")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCid2Specified() As Boolean
            Get
                Return Me.codCid2FieldSpecified
            End Get
            Set
                Me.codCid2FieldSpecified = value
                Me.RaisePropertyChanged("codCid2Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codCid3() As Integer
            Get
                Return Me.codCid3Field
            End Get
            Set
                Me.codCid3Field = value
                Me.RaisePropertyChanged("codCid3")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCid3Specified() As Boolean
            Get
                Return Me.codCid3FieldSpecified
            End Get
            Set
                Me.codCid3FieldSpecified = value
                Me.RaisePropertyChanged("codCid3Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codCid4() As Integer
            Get
                Return Me.codCid4Field
            End Get
            Set
                Me.codCid4Field = value
                Me.RaisePropertyChanged("codCid4")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCid4Specified() As Boolean
            Get
                Return Me.codCid4FieldSpecified
            End Get
            Set
                Me.codCid4FieldSpecified = value
                Me.RaisePropertyChanged("codCid4Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codCid5() As Integer
            Get
                Return Me.codCid5Field
            End Get
            Set
                Me.codCid5Field = value
                Me.RaisePropertyChanged("codCid5")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCid5Specified() As Boolean
            Get
                Return Me.codCid5FieldSpecified
            End Get
            Set
                Me.codCid5FieldSpecified = value
                Me.RaisePropertyChanged("codCid5Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' codIndiv, codProcessoGPN and seqInfMedPsi are Long, while the other numeric fields are
        ''' Integer. A value above 2147483647 fits here but would overflow if copied into one of the
        ''' Integer fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codIndiv() As Long
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codProcessoGPN() As Long
            Get
                Return Me.codProcessoGPNField
            End Get
            Set
                Me.codProcessoGPNField = value
                Me.RaisePropertyChanged("codProcessoGPN")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codProcessoGPNSpecified() As Boolean
            Get
                Return Me.codProcessoGPNFieldSpecified
            End Get
            Set
                Me.codProcessoGPNFieldSpecified = value
                Me.RaisePropertyChanged("codProcessoGPNSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes one wrapper element named mapCIDsIndividuo with an "entry" child per
        ''' array item. IsNullable:=false means an item that is Nothing produces no entry element,
        ''' so a round trip can return a shorter array. Entries are stored in order and duplicate
        ''' keys are not checked.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property mapCIDsIndividuo() As relInfMedDadosEDEntry()
            Get
                Return Me.mapCIDsIndividuoField
            End Get
            Set
                Me.mapCIDsIndividuoField = value
                Me.RaisePropertyChanged("mapCIDsIndividuo")
            End Set
        End Property
        
        ''' <summary>
        ''' When nome is Nothing, the element is omitted rather than sent empty. An empty string, by
        ''' contrast, produces an empty nome element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Integer fields, posicao is sent only when posicaoSpecified is True.
        ''' Reading posicao after deserialization gives 0 both for an explicit 0 and for a missing
        ''' element; check posicaoSpecified to tell the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property posicao() As Integer
            Get
                Return Me.posicaoField
            End Get
            Set
                Me.posicaoField = value
                Me.RaisePropertyChanged("posicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property posicaoSpecified() As Boolean
            Get
                Return Me.posicaoFieldSpecified
            End Get
            Set
                Me.posicaoFieldSpecified = value
                Me.RaisePropertyChanged("posicaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property samdInf() As Integer
            Get
                Return Me.samdInfField
            End Get
            Set
                Me.samdInfField = value
                Me.RaisePropertyChanged("samdInf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdInfSpecified() As Boolean
            Get
                Return Me.samdInfFieldSpecified
            End Get
            Set
                Me.samdInfFieldSpecified = value
                Me.RaisePropertyChanged("samdInfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property seqInfMedPsi() As Long
            Get
                Return Me.seqInfMedPsiField
            End Get
            Set
                Me.seqInfMedPsiField = value
                Me.RaisePropertyChanged("seqInfMedPsi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqInfMedPsiSpecified() As Boolean
            Get
                Return Me.seqInfMedPsiFieldSpecified
            End Get
            Set
                Me.seqInfMedPsiFieldSpecified = value
                Me.RaisePropertyChanged("seqInfMedPsiSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property situacao() As Integer
            Get
                Return Me.situacaoField
            End Get
            Set
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property situacaoSpecified() As Boolean
            Get
                Return Me.situacaoFieldSpecified
            End Get
            Set
                Me.situacaoFieldSpecified = value
                Me.RaisePropertyChanged("situacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property tpDestInf() As Integer
            Get
                Return Me.tpDestInfField
            End Get
            Set
                Me.tpDestInfField = value
                Me.RaisePropertyChanged("tpDestInf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDestInfSpecified() As Boolean
            Get
                Return Me.tpDestInfFieldSpecified
            End Get
            Set
                Me.tpDestInfFieldSpecified = value
                Me.RaisePropertyChanged("tpDestInfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpOrigem() As Integer
            Get
                Return Me.tpOrigemField
            End Get
            Set
                Me.tpOrigemField = value
                Me.RaisePropertyChanged("tpOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpOrigemSpecified() As Boolean
            Get
                Return Me.tpOrigemFieldSpecified
            End Get
            Set
                Me.tpOrigemFieldSpecified = value
                Me.RaisePropertyChanged("tpOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, the compiler backs this event with a hidden field named PropertyChangedEvent.
        ''' RaisePropertyChanged reads that field directly to get the current handler list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification helper called by each setter in this class. Because it is Protected,
        ''' derived classes can raise notifications for their own properties through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first, so that a handler removed between the
            ' Nothing check and the call cannot leave a Nothing delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. An exception
                ' thrown by a handler propagates back out of the property assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' One key/value pair of mapCIDsIndividuo. AnonymousType:=true means the schema defines this
    ''' type inline inside its parent element, so it has no named type of its own in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://relatorios.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class relInfMedDadosEDEntry
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private keyField As Integer
        
        ''' <summary>
        ''' The same presence-flag rule applies here: a key of 0 is sent only if keySpecified is
        ''' True. Otherwise the entry is written with its value list alone.
        ''' </summary>
        Private keyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds several strings under one key. Nothing means the entry carries no value element at
        ''' all, which differs from an empty array.
        ''' </summary>
        Private valueField() As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property key() As Integer
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property keySpecified() As Boolean
            Get
                Return Me.keyFieldSpecified
            End Get
            Set
                Me.keyFieldSpecified = value
                Me.RaisePropertyChanged("keySpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a "value" wrapper with one "item" child per string. IsNullable is not set to
        ''' false here, so the serializer's default applies to Nothing strings, unlike the entry
        ''' list in the parent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property value() As String()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameter shape for the listaCidsPorSeq operation as a plain serializable type with change
    ''' notification. The client sends listaCidsPorSeq1 instead, which carries the same two members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaCidsPorSeq
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As relInfMedED
        
        Private arg1Field() As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As relInfMedED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each Integer as its own sibling arg1 element with no
        ''' wrapper. For example, {3, 7} becomes two consecutive arg1 elements. Nothing or an empty
        ''' array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As Integer()
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the listaCidsPorSeq request. IsWrapped:=true places arg0 and then arg1
    ''' inside a single body element named listaCidsPorSeq, in the service namespace, in their Order
    ''' sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCidsPorSeq", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCidsPorSeq1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relInfMedED
        
        ''' <summary>
        ''' Uses the same flat repeated-element form as listaCidsPorSeq.arg1, so the service
        ''' receives one arg1 element per integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("arg1", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1() As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both references as given. The array is not copied, so changing the caller's array
        ''' before the call is sent changes what gets sent.
        ''' </summary>
        Public Sub New(ByVal arg0 As relInfMedED, ByVal arg1() As Integer)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the reply. The body is unwrapped from a listaCidsPorSeqResponse element
    ''' before _return is filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCidsPorSeqResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaCidsPorSeqResponse1
        
        ''' <summary>
        ''' The leading underscore avoids the Return keyword. Items are read from "entry" children
        ''' of a wrapper element, and with IsNullable:=false no Nothing items are expected among
        ''' them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entry", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public _return() As listaCidsPorSeqResponseEntry
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal _return() As listaCidsPorSeqResponseEntry)
            MyBase.New
            Me._return = _return
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for listaRelatorioInfMed: a single relInfMedED argument inside a
    ''' listaRelatorioInfMed wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRelatorioInfMed", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRelatorioInfMed1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As relInfMedED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As relInfMedED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract whose one body member holds the relInfMedED returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaRelatorioInfMedResponse", WrapperNamespace:="http://relatorios.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRelatorioInfMedResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://relatorios.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As relInfMedED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Brackets let the reserved word Return serve as both the parameter name and the field
        ''' name.
        ''' </summary>
        Public Sub New(ByVal [return] As relInfMedED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the GpnRelatoriosInfMedRNImpl contract. ClientBase owns the channel and its
    ''' lifetime, so callers open, close or abort the client instance rather than the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GpnRelatoriosInfMedRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl)
        Implements ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl
        
        ''' <summary>
        ''' Uses endpoint configuration from the application config file. ClientBase throws if that
        ''' file holds no endpoint, or more than one endpoint, for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the config file. The name must match an endpoint
        ''' configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string overrides the address in the named configuration, while binding
        ''' settings still come from the config file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no config file lookup, from the given binding
        ''' and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message-level form from IntelliSense, steering
        ''' callers to the plain-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaCidsPorSeq(ByVal request As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeq1) As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeqResponse1 Implements ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl.listaCidsPorSeq
            ' MyBase.Channel creates the channel on first use. The call blocks until the reply
            ' arrives, and transport or service faults surface here as exceptions.
            Return MyBase.Channel.listaCidsPorSeq(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that takes the two request values directly and returns only the
        ''' entry array from the reply.
        ''' </summary>
        Public Function listaCidsPorSeq(ByVal arg0 As ZALVORO.GpnRelatoriosInfMedWS.relInfMedED, ByVal arg1() As Integer) As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeqResponseEntry()
            ' The convenience form packs its arguments into the message contract, because the
            ' channel only accepts that wrapper type.
            Dim inValue As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeq1 = New ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeq1()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' Casting Me to the contract interface routes the call to the explicit implementation
            ' above, rather than resolving to this overload again.
            Dim retVal As ZALVORO.GpnRelatoriosInfMedWS.listaCidsPorSeqResponse1 = CType(Me,ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl).listaCidsPorSeq(inValue)
            ' The response wrapper is discarded and only its array is returned. If the reply
            ' carries no entries, the caller may get Nothing instead of an empty array.
            Return retVal._return
        End Function
        
        ''' <summary>
        ''' Message-level implementation of listaRelatorioInfMed. Its distinct name means the
        ''' interface method is reached only through a cast to GpnRelatoriosInfMedRNImpl, as the
        ''' overload below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnRelatoriosInfMedWS_GpnRelatoriosInfMedRNImpl_listaRelatorioInfMed(ByVal request As ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMed1) As ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMedResponse1 Implements ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl.listaRelatorioInfMed
            ' Passes the request wrapper to the channel unchanged and returns the reply wrapper
            ' just as the channel produced it.
            Return MyBase.Channel.listaRelatorioInfMed(request)
        End Function
        
        ''' <summary>
        ''' Takes a relInfMedED and returns the relInfMedED sent back by the service. The result is
        ''' a new deserialized object; the argument is not updated.
        ''' </summary>
        Public Function listaRelatorioInfMed(ByVal arg0 As ZALVORO.GpnRelatoriosInfMedWS.relInfMedED) As ZALVORO.GpnRelatoriosInfMedWS.relInfMedED
            Dim inValue As ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMed1 = New ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMed1()
            inValue.arg0 = arg0
            ' The interface cast is required here, since the implementing method has a different
            ' public name.
            Dim retVal As ZALVORO.GpnRelatoriosInfMedWS.listaRelatorioInfMedResponse1 = CType(Me,ZALVORO.GpnRelatoriosInfMedWS.GpnRelatoriosInfMedRNImpl).listaRelatorioInfMed(inValue)
            ' Unwraps the single body member. It yields Nothing if the reply's return element was
            ' absent.
            Return retVal.[return]
        End Function
    End Class
End Namespace
