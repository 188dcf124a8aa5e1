' Holds data classes that XmlSerializer maps to and from XML elements in one XML namespace: a
' result-details container with many nested records, a penalty-process closure record, and two
' reason records, one for closing and one for cancelling a penalty. Each class keeps its values in
' private fields behind public properties. Every setter stores the value and then raises
' PropertyChanged with the property's name, so listeners hear about every assignment. The
' attributes set the wire format: element names come from property names, element order comes from
' the Order numbers, and optional value-type elements depend on paired Specified flags. Option
' Strict Off allows implicit narrowing conversions and late binding within this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnBatchServerWS
    
    ''' <summary>
    ''' Aggregates seventeen nested record properties, plus one string and one list, and any of them
    ''' may be Nothing. XmlSerializer leaves a Nothing reference out of the XML entirely, so a
    ''' receiver sees only the sections a caller filled in. Every element here carries an explicit
    ''' Order, so any property added must also get an Order. Otherwise XmlSerializer rejects the
    ''' whole type with an InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class detalhesResultadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Session record. The nested records in this file carry their own dadosSessao, and nothing
        ''' here copies this one into them. A caller who needs session data inside a nested record
        ''' must set it there separately.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private defesaRecursoEDField As defesaRecursoED
        
        Private documentoArmazenadoEDField As documentoArmazenadoED
        
        ''' <summary>
        ''' The closure record below has its own documentoExternoED. This reference and that one are
        ''' set independently and may point to different objects or to none.
        ''' </summary>
        Private documentoExternoEDField As documentoExternoED
        
        Private efeitoSuspensivoEDField As efeitoSuspensivoED
        
        ''' <summary>
        ''' The closure record's nested session, document and reason values are separate from the
        ''' ones on this object. Filling this record does not fill those values.
        ''' </summary>
        Private encerramentoProcessoPenalidadeEDField As encerramentoProcessoPenalidadeED
        
        Private impedimentosEDField As impedimentosED
        
        Private informacaoPostalEDField As informacaoPostalED
        
        Private julgamentoEDField As julgamentoED
        
        ''' <summary>
        ''' The two cancellation reasons at Order 9 and 10 are distinct types. One cannot be
        ''' assigned to the other's property, even though their names differ by only one word.
        ''' </summary>
        Private motivoCancelamentoJulgamentoEDField As motivoCancelamentoJulgamentoED
        
        ''' <summary>
        ''' This is a different type from motivoEncerramentoPenalidadeED, which sits inside the
        ''' closure record rather than directly on this object.
        ''' </summary>
        Private motivoCancelamentoPenalidadeEDField As motivoCancelamentoPenalidadeED
        
        ''' <summary>
        ''' penaCnhCalmetecEDField, penaCnhEDField and penaCnhJudicialEDField share the type penaCnhED
        ''' but serialize under three different element names. Assigning an object to the wrong one
        ''' sends it under the wrong element, and no type check will catch it.
        ''' </summary>
        Private penaCnhCalmetecEDField As penaCnhED
        
        Private penaCnhEDField As penaCnhED
        
        Private penaCnhJudicialEDField As penaCnhED
        
        Private processoPenalidadeManualEDField As processoPenalidadeManualED
        
        Private recolhimentoCNHGpnEDField As recolhimentoCNHGpnED
        
        Private renachEDField As renachED
        
        ''' <summary>
        ''' Plain string, so any text is accepted and nothing here checks it against a set of
        ''' allowed values before it is sent.
        ''' </summary>
        Private tipoServicoGPDField As String
        
        ''' <summary>
        ''' Backing array for valorCampoLista. The property hands out this same array, so changing
        ''' an element in place alters this object without any PropertyChanged notification.
        ''' </summary>
        Private valorCampoListaField() As valorCampoED
        
        ''' <summary>
        ''' The element name is taken from the property name, so renaming a property changes the XML
        ''' element it reads and writes. The Order value fixes its position among sibling elements,
        ''' with 0 first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' The notification fires after the field is stored, so handlers that read the
                ' property see the new value. It also fires when the new value equals the old one,
                ' so listeners may receive repeat events.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property defesaRecursoED() As defesaRecursoED
            Get
                Return Me.defesaRecursoEDField
            End Get
            Set
                Me.defesaRecursoEDField = value
                Me.RaisePropertyChanged("defesaRecursoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property documentoArmazenadoED() As documentoArmazenadoED
            Get
                Return Me.documentoArmazenadoEDField
            End Get
            Set
                Me.documentoArmazenadoEDField = value
                Me.RaisePropertyChanged("documentoArmazenadoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property efeitoSuspensivoED() As efeitoSuspensivoED
            Get
                Return Me.efeitoSuspensivoEDField
            End Get
            Set
                Me.efeitoSuspensivoEDField = value
                Me.RaisePropertyChanged("efeitoSuspensivoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property encerramentoProcessoPenalidadeED() As encerramentoProcessoPenalidadeED
            Get
                Return Me.encerramentoProcessoPenalidadeEDField
            End Get
            Set
                Me.encerramentoProcessoPenalidadeEDField = value
                Me.RaisePropertyChanged("encerramentoProcessoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property impedimentosED() As impedimentosED
            Get
                Return Me.impedimentosEDField
            End Get
            Set
                Me.impedimentosEDField = value
                Me.RaisePropertyChanged("impedimentosED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property informacaoPostalED() As informacaoPostalED
            Get
                Return Me.informacaoPostalEDField
            End Get
            Set
                Me.informacaoPostalEDField = value
                Me.RaisePropertyChanged("informacaoPostalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property julgamentoED() As julgamentoED
            Get
                Return Me.julgamentoEDField
            End Get
            Set
                Me.julgamentoEDField = value
                Me.RaisePropertyChanged("julgamentoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property motivoCancelamentoJulgamentoED() As motivoCancelamentoJulgamentoED
            Get
                Return Me.motivoCancelamentoJulgamentoEDField
            End Get
            Set
                Me.motivoCancelamentoJulgamentoEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoJulgamentoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoCancelamentoPenalidadeED() As motivoCancelamentoPenalidadeED
            Get
                Return Me.motivoCancelamentoPenalidadeEDField
            End Get
            Set
                Me.motivoCancelamentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoCancelamentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 11, 12 and 13 place the three penaCnhED elements in the sequence Calmetec, plain,
        ''' Judicial. Inserting a new element between them means renumbering every later Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property penaCnhCalmetecED() As penaCnhED
            Get
                Return Me.penaCnhCalmetecEDField
            End Get
            Set
                Me.penaCnhCalmetecEDField = value
                Me.RaisePropertyChanged("penaCnhCalmetecED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property penaCnhED() As penaCnhED
            Get
                Return Me.penaCnhEDField
            End Get
            Set
                Me.penaCnhEDField = value
                Me.RaisePropertyChanged("penaCnhED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property penaCnhJudicialED() As penaCnhED
            Get
                Return Me.penaCnhJudicialEDField
            End Get
            Set
                Me.penaCnhJudicialEDField = value
                Me.RaisePropertyChanged("penaCnhJudicialED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property processoPenalidadeManualED() As processoPenalidadeManualED
            Get
                Return Me.processoPenalidadeManualEDField
            End Get
            Set
                Me.processoPenalidadeManualEDField = value
                Me.RaisePropertyChanged("processoPenalidadeManualED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property recolhimentoCNHGpnED() As recolhimentoCNHGpnED
            Get
                Return Me.recolhimentoCNHGpnEDField
            End Get
            Set
                Me.recolhimentoCNHGpnEDField = value
                Me.RaisePropertyChanged("recolhimentoCNHGpnED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property renachED() As renachED
            Get
                Return Me.renachEDField
            End Get
            Set
                Me.renachEDField = value
                Me.RaisePropertyChanged("renachED")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing string is left out of the XML rather than written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property tipoServicoGPD() As String
            Get
                Return Me.tipoServicoGPDField
            End Get
            Set
                Me.tipoServicoGPDField = value
                Me.RaisePropertyChanged("tipoServicoGPD")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array writes each item as its own sibling element named
        ''' valorCampoLista, with no wrapping element. IsNullable keeps Nothing entries as elements
        ''' marked xsi:nil instead of dropping them. For example, an array of three with a Nothing
        ''' in the middle becomes three elements, and the second one is nil. The explicit name keeps
        ''' the element name fixed even if the property is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("valorCampoLista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=18)>  _
        Public Property valorCampoLista() As valorCampoED()
            Get
                Return Me.valorCampoListaField
            End Get
            Set
                ' Replacing the whole array is the only change to the list that raises
                ' PropertyChanged.
                Me.valorCampoListaField = value
                Me.RaisePropertyChanged("valorCampoLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class in this file declares its own event, and subscribers attach per instance. A
        ''' change inside a nested record raises that record's event only and is not forwarded to
        ''' the object holding it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this. The name passed must match the property name
        ''' exactly, because listeners compare strings, so renaming a property means renaming the
        ''' literal in its setter. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record of a penalty-process closure. Most value-type members come in pairs with a Boolean
    ''' Specified property, because a Short, Long, Integer, Date or Boolean cannot be Nothing to
    ''' mark absence. When writing, XmlSerializer emits the value element only when its flag is
    ''' True. When reading, it sets the flag to True if the element is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short range is -32768 to 32767. The flag starts False, so setting codGddMotCancInfr to 5
        ''' without also setting codGddMotCancInfrSpecified to True sends no codGddMotCancInfr
        ''' element at all.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Key of the penalty process, sent alongside the processoPenalidadeED record at Order 11.
        ''' Setting one does not fill in the other, and nothing here checks that they agree.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' When unset, this holds Date's default, DateTime.MinValue. The Specified flag is the only
        ''' reliable signal that a received message actually contained this element.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' With the flag, three states are possible: element absent (flag False), written as false,
        ''' or written as true. Reading indAlterouDocumento alone cannot tell absent from false.
        ''' </summary>
        Private indAlterouDocumentoField As Boolean
        
        Private indAlterouDocumentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This nested reason record has its own nroIntMotEncerrPenl, independent of this object's
        ''' nroIntMotEncerrPenl. Nothing here keeps the two equal.
        ''' </summary>
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED
        
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntEncerrProcField As Integer
        
        Private nroIntEncerrProcFieldSpecified As Boolean
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members such as this string, the session and the nested records have no
        ''' Specified flag. Setting them to Nothing is what leaves them out of the XML.
        ''' </summary>
        Private observacaoField As String
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 12 count only serialized elements. The Specified properties are
        ''' ignored by the serializer and take no Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself from appearing as an element. XmlSerializer still finds
        ''' the flag by its name, which must remain the value property's name followed by Specified,
        ''' or the pairing silently stops working.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotCancInfrSpecified() As Boolean
            Get
                Return Me.codGddMotCancInfrFieldSpecified
            End Get
            Set
                Me.codGddMotCancInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotCancInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long covers the full 64-bit range. As with the other flagged values, the element is
        ''' written only when codProcessoPenalidadeSpecified is True.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent alongside the documentoExternoED record at Order 3. The number and the record are
        ''' set independently, and nothing here makes them refer to the same document.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other flagged integers, this one has no matching nested record on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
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
        ''' Order 12 is the last element, so when its flag is set, tpSituacao closes the serialized
        ''' record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' The event for this flag uses its own name, distinct from tpSituacao. Listeners that
        ''' track whether a value will be sent must also watch the names ending in Specified.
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
        ''' Same notification contract as the container class: one event per setter call, raised
        ''' after the store.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reason record for closing a penalty. It carries a session, a description, an active
    ''' indicator, a reason number and a small closure-type code. Only the last two are value types
    ''' with Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class motivoEncerramentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record of type controlePropriedadesOrg, omitted from the XML when Nothing. Order 0 puts
        ''' it ahead of dadosSessao in this record.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' indAtivo is a String rather than a Boolean, so XmlSerializer passes any text through
        ''' without checking it.
        ''' </summary>
        Private indAtivoField As String
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte range is -128 to 127. A received element whose text lies outside that range makes
        ''' deserialization fail rather than truncating the value.
        ''' </summary>
        Private tpEncerramentoField As SByte
        
        Private tpEncerramentoFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' Uses the same element name as the field in the closure record. Each copy is written
        ''' inside its own parent element, so the two do not collide.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpEncerramento() As SByte
            Get
                Return Me.tpEncerramentoField
            End Get
            Set
                Me.tpEncerramentoField = value
                Me.RaisePropertyChanged("tpEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True together with tpEncerramento. Otherwise even a nonzero code is
        ''' dropped from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEncerramentoSpecified() As Boolean
            Get
                Return Me.tpEncerramentoFieldSpecified
            End Get
            Set
                Me.tpEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("tpEncerramentoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reason record for cancelling a penalty. It shares its first four members with
    ''' motivoEncerramentoPenalidadeED but replaces the closure-type code with a free-text obs
    ''' element. The two classes are unrelated types, so one cannot be used where the other is
    ''' expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://batchserver.gpn.det.teltalix.com/")>  _
    Public Class motivoCancelamentoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indAtivoField As String
        
        ''' <summary>
        ''' This is the only value-type member in the class, and therefore the only one with a
        ''' Specified flag. Integer holds -2147483648 to 2147483647.
        ''' </summary>
        Private nroIntMotCancelPenlField As Integer
        
        Private nroIntMotCancelPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' obs has no flag. Setting it to Nothing omits it from the XML, which also covers the case
        ''' where no note is supplied.
        ''' </summary>
        Private obsField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntMotCancelPenl() As Integer
            Get
                Return Me.nroIntMotCancelPenlField
            End Get
            Set
                Me.nroIntMotCancelPenlField = value
                Me.RaisePropertyChanged("nroIntMotCancelPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancelPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotCancelPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotCancelPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancelPenlSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
                Me.RaisePropertyChanged("obs")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Listeners receive the exact literal from each setter, including the Specified name for
        ''' nroIntMotCancelPenlSpecified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
