' Defines the XML data shapes and request and response message classes for a SOAP service, plus a
' WCF client that calls its six operations. A caller passes an argument object to a convenience
' method on GpnInformacaoPostalRNImplClient. That method wraps the argument in a request message
' class and sends it through its own contract implementation onto the ClientBase channel. It then
' returns the member named return from the response message. On the data classes, each optional
' value-type property is paired with a Specified flag that XmlSerializer reads to decide whether
' the element is written, and every setter raises PropertyChanged. The element Order numbers,
' wrapper names and XML namespace in the attributes fix the wire format, so they have to stay in
' step with what the service sends and accepts.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GpnInformacaoPostalWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class encerramentoProcessoPenalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as Short, so it maps to a 16-bit XML integer and only accepts -32768 to 32767.
        ''' Under Option Strict an Integer must be narrowed explicitly, and CShort(40000) throws
        ''' OverflowException instead of wrapping.
        ''' </summary>
        Private codGddMotCancInfrField As Short
        
        ''' <summary>
        ''' XmlSerializer writes the codGddMotCancInfr element only while this flag is True, and
        ''' sets it True when it reads that element back. It starts False, so a newly built object
        ''' sends none of its optional numbers, dates or flags until each matching flag is set.
        ''' </summary>
        Private codGddMotCancInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, so this code has the full 64-bit range; the service side must accept values of
        ''' that size.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed members like this one have no Specified flag. XmlSerializer leaves the
        ''' element out while the field is Nothing and writes it, with the object's own members as
        ''' children, once an instance is assigned.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private documentoExternoEDField As documentoExternoED
        
        ''' <summary>
        ''' Defaults to Date.MinValue. That default is not sent unless dthEncerramentoFieldSpecified
        ''' is also set True, which keeps an unset date off the wire.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Together with its flag, this gives three outcomes on the wire: the element is absent,
        ''' false or true. Example: the value True with the flag still False sends no element at
        ''' all.
        ''' </summary>
        Private indAlterouDocumentoField As Boolean
        
        Private indAlterouDocumentoFieldSpecified As Boolean
        
        Private motivoEncerramentoPenalidadeEDField As motivoEncerramentoPenalidadeED
        
        ''' <summary>
        ''' Integer, 32-bit. Like the other numeric fields, it is only written while its Specified
        ''' flag is True.
        ''' </summary>
        Private nroIntDocExternoField As Integer
        
        Private nroIntDocExternoFieldSpecified As Boolean
        
        Private nroIntEncerrProcField As Integer
        
        Private nroIntEncerrProcFieldSpecified As Boolean
        
        Private nroIntMotEncerrPenlField As Integer
        
        Private nroIntMotEncerrPenlFieldSpecified As Boolean
        
        ''' <summary>
        ''' String with no Specified flag; a value of Nothing leaves the observacao element out.
        ''' </summary>
        Private observacaoField As String
        
        Private processoPenalidadeEDField As processoPenalidadeED
        
        ''' <summary>
        ''' Another Short, with the same -32768 to 32767 range and narrowing rule as
        ''' codGddMotCancInfrField.
        ''' </summary>
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values 0 to 12 fix the sequence in which child elements are written and
        ''' expected. Once any member carries Order, XmlSerializer requires it on every serialized
        ''' member, so a new property needs its own number. Unqualified writes the child element
        ''' name without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddMotCancInfr() As Short
            Get
                Return Me.codGddMotCancInfrField
            End Get
            Set
                ' The setter assigns without comparing against the old value, so PropertyChanged
                ' fires even when the same number is set again. It does not touch
                ' codGddMotCancInfrSpecified, so a caller who sets only this value still sends no
                ' element.
                Me.codGddMotCancInfrField = value
                Me.RaisePropertyChanged("codGddMotCancInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with its value by
        ''' name, member name plus Specified, so renaming either property silently breaks the
        ''' pairing.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property codProcessoPenalidade() As Long
            Get
                Return Me.codProcessoPenalidadeField
            End Get
            Set
                Me.codProcessoPenalidadeField = value
                Me.RaisePropertyChanged("codProcessoPenalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: codProcessoPenalidade = 1234 with this flag False serializes no
        ''' codProcessoPenalidade element. Setting this flag True makes the element carry 1234.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Order 2 places the session object third among the children, after the two codes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property documentoExternoED() As documentoExternoED
            Get
                Return Me.documentoExternoEDField
            End Get
            Set
                Me.documentoExternoEDField = value
                Me.RaisePropertyChanged("documentoExternoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written in XML date-time form; the value's Kind affects whether an offset appears in the
        ''' text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set alongside dthEncerramento; otherwise the date set above is dropped when the
        ''' object is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property indAlterouDocumento() As Boolean
            Get
                Return Me.indAlterouDocumentoField
            End Get
            Set
                Me.indAlterouDocumentoField = value
                Me.RaisePropertyChanged("indAlterouDocumento")
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this reports whether the reply actually contained
        ''' indAlterouDocumento. A False here means the Boolean above is just its default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indAlterouDocumentoSpecified() As Boolean
            Get
                Return Me.indAlterouDocumentoFieldSpecified
            End Get
            Set
                Me.indAlterouDocumentoFieldSpecified = value
                Me.RaisePropertyChanged("indAlterouDocumentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object, written as one child element at position 6; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property motivoEncerramentoPenalidadeED() As motivoEncerramentoPenalidadeED
            Get
                Return Me.motivoEncerramentoPenalidadeEDField
            End Get
            Set
                Me.motivoEncerramentoPenalidadeEDField = value
                Me.RaisePropertyChanged("motivoEncerramentoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property nroIntDocExterno() As Integer
            Get
                Return Me.nroIntDocExternoField
            End Get
            Set
                Me.nroIntDocExternoField = value
                Me.RaisePropertyChanged("nroIntDocExterno")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as the other flags: setting nroIntDocExterno alone is not enough to
        ''' send it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntDocExternoSpecified() As Boolean
            Get
                Return Me.nroIntDocExternoFieldSpecified
            End Get
            Set
                Me.nroIntDocExternoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDocExternoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property nroIntEncerrProc() As Integer
            Get
                Return Me.nroIntEncerrProcField
            End Get
            Set
                Me.nroIntEncerrProcField = value
                Me.RaisePropertyChanged("nroIntEncerrProc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntEncerrProcSpecified() As Boolean
            Get
                Return Me.nroIntEncerrProcFieldSpecified
            End Get
            Set
                Me.nroIntEncerrProcFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEncerrProcSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property nroIntMotEncerrPenl() As Integer
            Get
                Return Me.nroIntMotEncerrPenlField
            End Get
            Set
                Me.nroIntMotEncerrPenlField = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMotEncerrPenlSpecified() As Boolean
            Get
                Return Me.nroIntMotEncerrPenlFieldSpecified
            End Get
            Set
                Me.nroIntMotEncerrPenlFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotEncerrPenlSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 keeps the free-text element between the numeric identifiers and the nested
        ''' processoPenalidadeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
                Me.RaisePropertyChanged("observacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The same processoPenalidadeED type is also the argument of the listaAR operation below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property processoPenalidadeED() As processoPenalidadeED
            Get
                Return Me.processoPenalidadeEDField
            End Get
            Set
                Me.processoPenalidadeEDField = value
                Me.RaisePropertyChanged("processoPenalidadeED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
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
        ''' Last flag in the sequence. Like the others, it raises its own PropertyChanged name, so a
        ''' bound view can react to the flag separately from the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' This event is required by INotifyPropertyChanged. With no subscribers, RaiseEvent does
        ''' nothing, so the setters behave the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Runs synchronously on the thread that executes the setter. That includes
        ''' deserialization, because XmlSerializer fills each property through its setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listaAR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only member of this type: the listaAR argument, written as element arg0 at position
        ''' 0.
        ''' </summary>
        Private arg0Field As processoPenalidadeED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property arg0() As processoPenalidadeED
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAR", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaAR1
        
        ''' <summary>
        ''' Inside a wrapped message contract, this member becomes the only child of the listaAR
        ''' wrapper element, in the service's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As processoPenalidadeED
        
        ''' <summary>
        ''' WCF needs this parameterless constructor to build the message when reading it; arg0 then
        ''' stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaARResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaARResponse
        
        ''' <summary>
        ''' The XmlElement attribute on an array writes each arED as its own repeated element named
        ''' return, with no enclosing array element. The number of return elements received
        ''' therefore becomes the array length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As arED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal [return]() As arED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relacaoNotificaoesSemRetornoFinal", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relacaoNotificaoesSemRetornoFinal1
        
        ''' <summary>
        ''' Request message for relacaoNotificaoesSemRetornoFinal. Its argument type is also the one
        ''' used by relatorioA, relatorioB, relatorioC and relatoriosEct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relatorioRetornoEtcED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioRetornoEtcED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relacaoNotificaoesSemRetornoFinalResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relacaoNotificaoesSemRetornoFinalResponse
        
        ''' <summary>
        ''' Same flattened-array rule as listaARResponse: every return element in the reply becomes
        ''' one array entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return]() As relatorioPendenciaCorreiosED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal [return]() As relatorioPendenciaCorreiosED)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioC", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioC1
        
        ''' <summary>
        ''' Request message whose wrapper element is named relatorioC; only the wrapper name sets it
        ''' apart from the other report requests.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relatorioRetornoEtcED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioRetornoEtcED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioCResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioCResponse1
        
        ''' <summary>
        ''' A single String element named return. If the reply lacks it, the field keeps its default
        ''' of Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioB", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioB1
        
        ''' <summary>
        ''' Wrapper name relatorioB; the argument layout is the same as in relatorioC1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relatorioRetornoEtcED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioRetornoEtcED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioBResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioBResponse1
        
        ''' <summary>
        ''' String result for relatorioB. It is read exactly like the relatorioC result.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioA", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioA1
        
        ''' <summary>
        ''' Wrapper name relatorioA; the argument layout is the same as in relatorioC1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relatorioRetornoEtcED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioRetornoEtcED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatorioAResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatorioAResponse1
        
        ''' <summary>
        ''' String result for relatorioA.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatoriosEct", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatoriosEct1
        
        ''' <summary>
        ''' Request message for relatoriosEct, with the same single argument as the report requests.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As relatorioRetornoEtcED
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal arg0 As relatorioRetornoEtcED)
            MyBase.New()
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="relatoriosEctResponse", WrapperNamespace:="http://informacaopostal.gpn.det.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class relatoriosEctResponse1
        
        ''' <summary>
        ''' No body members, so the reply carries only the empty relatoriosEctResponse wrapper and
        ''' no data.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class GpnInformacaoPostalRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl)
        Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl
        
        ''' <summary>
        ''' Takes the only client endpoint configured for this contract from the application
        ''' configuration. ClientBase throws InvalidOperationException if there is none or more than
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint, so several endpoints for this contract can coexist in
        ''' the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The given address replaces the configured one; the binding and behaviours still come
        ''' from the named endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because both binding and address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract method explicitly and is hidden from IntelliSense by
        ''' EditorBrowsable Advanced. It passes the whole request message to Channel. The channel
        ''' opens on first use, and transport failures and service faults arrive here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_listaAR(ByVal request As ZALVORO.GpnInformacaoPostalWS.listaAR1) As ZALVORO.GpnInformacaoPostalWS.listaARResponse Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.listaAR
            Return MyBase.Channel.listaAR(request)
        End Function
        
        ''' <summary>
        ''' The public listaAR takes the bare argument and returns the bare array. It builds a
        ''' listaAR1 around arg0 and sends it.
        ''' </summary>
        Public Function listaAR(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.processoPenalidadeED) As ZALVORO.GpnInformacaoPostalWS.arED()
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.listaAR1 = New ZALVORO.GpnInformacaoPostalWS.listaAR1()
            inValue.arg0 = arg0
            ' The CType to the contract is needed because the interface member listaAR is
            ' implemented by the differently named method above. Me has no listaAR overload that
            ' takes listaAR1, so the call would not compile without the cast.
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.listaARResponse = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).listaAR(inValue)
            ' Returns the response's array as is, with no copy or check.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_relacaoNotificaoesSemRetornoFinal(ByVal request As ZALVORO.GpnInformacaoPostalWS.relacaoNotificaoesSemRetornoFinal1) As ZALVORO.GpnInformacaoPostalWS.relacaoNotificaoesSemRetornoFinalResponse Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.relacaoNotificaoesSemRetornoFinal
            Return MyBase.Channel.relacaoNotificaoesSemRetornoFinal(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, send and unwrap path as listaAR, but it returns an array of
        ''' relatorioPendenciaCorreiosED entries.
        ''' </summary>
        Public Function relacaoNotificaoesSemRetornoFinal(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.relatorioRetornoEtcED) As ZALVORO.GpnInformacaoPostalWS.relatorioPendenciaCorreiosED()
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.relacaoNotificaoesSemRetornoFinal1 = New ZALVORO.GpnInformacaoPostalWS.relacaoNotificaoesSemRetornoFinal1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.relacaoNotificaoesSemRetornoFinalResponse = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).relacaoNotificaoesSemRetornoFinal(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_relatorioC(ByVal request As ZALVORO.GpnInformacaoPostalWS.relatorioC1) As ZALVORO.GpnInformacaoPostalWS.relatorioCResponse1 Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.relatorioC
            Return MyBase.Channel.relatorioC(request)
        End Function
        
        ''' <summary>
        ''' Returns only the String from the response, so a caller cannot tell an absent return
        ''' element from one the service sent as Nothing.
        ''' </summary>
        Public Function relatorioC(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.relatorioRetornoEtcED) As String
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.relatorioC1 = New ZALVORO.GpnInformacaoPostalWS.relatorioC1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.relatorioCResponse1 = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).relatorioC(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_relatorioB(ByVal request As ZALVORO.GpnInformacaoPostalWS.relatorioB1) As ZALVORO.GpnInformacaoPostalWS.relatorioBResponse1 Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.relatorioB
            Return MyBase.Channel.relatorioB(request)
        End Function
        
        ''' <summary>
        ''' Same path as relatorioC; only the request and response message classes differ.
        ''' </summary>
        Public Function relatorioB(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.relatorioRetornoEtcED) As String
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.relatorioB1 = New ZALVORO.GpnInformacaoPostalWS.relatorioB1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.relatorioBResponse1 = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).relatorioB(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_relatorioA(ByVal request As ZALVORO.GpnInformacaoPostalWS.relatorioA1) As ZALVORO.GpnInformacaoPostalWS.relatorioAResponse1 Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.relatorioA
            Return MyBase.Channel.relatorioA(request)
        End Function
        
        ''' <summary>
        ''' Same path again for relatorioA, returning its String result.
        ''' </summary>
        Public Function relatorioA(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.relatorioRetornoEtcED) As String
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.relatorioA1 = New ZALVORO.GpnInformacaoPostalWS.relatorioA1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.relatorioAResponse1 = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).relatorioA(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnInformacaoPostalWS_GpnInformacaoPostalRNImpl_relatoriosEct(ByVal request As ZALVORO.GpnInformacaoPostalWS.relatoriosEct1) As ZALVORO.GpnInformacaoPostalWS.relatoriosEctResponse1 Implements ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl.relatoriosEct
            Return MyBase.Channel.relatoriosEct(request)
        End Function
        
        ''' <summary>
        ''' Declared as a Sub because the response message carries nothing. retVal is assigned only
        ''' so the round trip completes and is then discarded; a fault or transport error still
        ''' propagates to the caller.
        ''' </summary>
        Public Sub relatoriosEct(ByVal arg0 As ZALVORO.GpnInformacaoPostalWS.relatorioRetornoEtcED)
            Dim inValue As ZALVORO.GpnInformacaoPostalWS.relatoriosEct1 = New ZALVORO.GpnInformacaoPostalWS.relatoriosEct1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnInformacaoPostalWS.relatoriosEctResponse1 = CType(Me,ZALVORO.GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl).relatoriosEct(inValue)
        End Sub
    End Class
End Namespace
