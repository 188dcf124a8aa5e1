' Declares the XML data shapes exchanged with a remote service in one XML namespace: request
' wrappers that carry a single arg0, response wrappers that carry a return value or nothing, and
' the nested records instrucaoAutomaticaED and arED. On the way out, XmlSerializer reads each
' XmlElement property in its Order and writes one unqualified child element per value. On the way
' back, it builds each object through its parameterless constructor and assigns properties one by
' one, so every element read raises PropertyChanged. Each class keeps its own shared list of weak
' references, which every constructor updates under a lock. For value-type members the matching
' Specified flag must be set alongside the value, or that element is left out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace GpnDefesaRecursoWS
    
    ''' <summary>
    ''' Has no members, so an instance serializes to an empty element in the service namespace. Any
    ''' child elements in an incoming reply have no property to land in, and XmlSerializer discards
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class alteraDataLimiteRecurso1InstanciaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shared by all instances of this class only; each class below declares its own list. It
        ''' holds a weak reference to every instance built, and its only use here is in the
        ''' constructor.
        ''' </summary>
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Object's constructor does no work, so this only makes the chain to the base explicit
            ' before the list is touched.
            MyBase.New
            ' Constructors can run on several threads at once, for example when replies are
            ' deserialized in parallel. Locking the shared list keeps Add and RemoveAll from
            ' interleaving, since List(Of T) is not safe for concurrent writes.
            SyncLock __ENCList
                ' Dead references are purged only when the list is full, so growth happens only
                ' when live instances fill the capacity. Example: capacity 4 with 4 entries, 3 of
                ' them collected, leaves 1 after RemoveAll and 2 after the Add, with no
                ' reallocation; if all 4 were alive, Add doubles the capacity to 8.
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                ' A WeakReference does not keep the new instance alive, so garbage collection is
                ' not blocked by this list; IsAlive turns False once the object is collected.
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        ''' <summary>
        ''' Listeners such as bound UI controls subscribe here; the handler receives the instance
        ''' and the name of the property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires on every assignment, including one that writes the same value again. With no
            ' subscribers, RaiseEvent does nothing, so serialization costs little when nothing is
            ' bound.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose single child element arg0 carries the input record; its shape matches
    ''' validaCondicoesParaJulgar, which carries the same element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class alteraDataLimiteRecurso1Instancia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing; while it stays Nothing, XmlSerializer writes no arg0 element at all,
        ''' because the attribute does not set IsNullable.
        ''' </summary>
        Private arg0Field As defesaRecursoED
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        ''' <summary>
        ''' Form Unqualified writes the element name without a namespace prefix, even though the
        ''' type sits in the service namespace. Order fixes its position in the sequence, which the
        ''' receiving schema may check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The name string must match the property name exactly; renaming the property
                ' without changing this literal makes listeners react to a property that no longer
                ' exists.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class validaCondicoesParaJulgarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record returned by the call; it stays Nothing when the reply has no return
        ''' element.
        ''' </summary>
        Private returnField As defesaRecursoED
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return, so the property can still be named return and
        ''' map to an XML element of that exact name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As defesaRecursoED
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
    
    ''' <summary>
    ''' Request wrapper that sends a defesaRecursoED as arg0; validaCondicoesParaJulgarResponse
    ''' carries the same type back in return, so the service answers with a record of the type it
    ''' was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class validaCondicoesParaJulgar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As defesaRecursoED
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As defesaRecursoED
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
    
    ''' <summary>
    ''' Response wrapper whose return element is an instrucaoAutomaticaED, the largest record in
    ''' this namespace, defined below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class listaDocsProcessoDefesaPorCodProcResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As instrucaoAutomaticaED
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As instrucaoAutomaticaED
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
    
    ''' <summary>
    ''' Record whose fourteen XML elements follow Order values 0 through 13. Strings and arrays are
    ''' left out when Nothing, and value types are left out when their Specified flag is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class instrucaoAutomaticaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private abreviaturaField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so whether the element is sent depends on the separate flag
        ''' below, not on the value.
        ''' </summary>
        Private codProcessoPenalidadeField As Long
        
        ''' <summary>
        ''' Defaults to False, so a codProcessoPenalidade left unset is never written as 0.
        ''' </summary>
        Private codProcessoPenalidadeFieldSpecified As Boolean
        
        Private codProcessoPenalidadeFormatadoField As String
        
        Private codServField As Short
        
        Private codServFieldSpecified As Boolean
        
        Private codTpProcPenlField As Integer
        
        Private codTpProcPenlFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Arrays here map to repeated sibling elements rather than one wrapping list element, as
        ''' the XmlElement attributes on their properties show.
        ''' </summary>
        Private listaArEDField() As arED
        
        Private listaInfracaoTEMEDField() As rgpnInfracaoED
        
        Private listaProcVincCassacaoEDField() As procVinculadoCassacaoED
        
        Private listaRGPNInfracaoEDField() As rgpnInfracaoED
        
        Private listaTipoDocumentoEDField() As tipoDocumentoED
        
        Private nomeRequerenteField As String
        
        Private nroProtocoloGpdField As Long
        
        Private nroProtocoloGpdFieldSpecified As Boolean
        
        Private nroRemessaField As Long
        
        Private nroRemessaFieldSpecified As Boolean
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        ''' <summary>
        ''' A Nothing string is omitted on write, and a missing element leaves it Nothing on read;
        ''' an empty string is written as an empty element, so the two cases stay distinct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting codProcessoPenalidade = 42 alone writes nothing; setting
        ''' codProcessoPenalidadeSpecified = True as well writes the element with 42.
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer matches it by the name
        ''' pattern property plus Specified: it checks the flag before writing and sets it to True
        ''' when the element is read.
        ''' </summary>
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
        Public Property codProcessoPenalidadeFormatado() As String
            Get
                Return Me.codProcessoPenalidadeFormatadoField
            End Get
            Set
                Me.codProcessoPenalidadeFormatadoField = value
                Me.RaisePropertyChanged("codProcessoPenalidadeFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds only -32768 to 32767. An incoming value outside that range fails to parse,
        ''' and deserialization of the whole message throws. Because Option Strict is Off, assigning
        ''' a Long here compiles and throws OverflowException at run time if it does not fit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codServ() As Short
            Get
                Return Me.codServField
            End Get
            Set
                Me.codServField = value
                Me.RaisePropertyChanged("codServ")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServSpecified() As Boolean
            Get
                Return Me.codServFieldSpecified
            End Get
            Set
                Me.codServFieldSpecified = value
                Me.RaisePropertyChanged("codServSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as above: codTpProcPenlSpecified decides whether this Integer is written,
        ''' and on read it tells a real 0 apart from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' The same session record type also appears on arED, so a session object can travel both
        ''' at the top level and inside each nested arED.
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
        
        ''' <summary>
        ''' With no wrapping element, each array item becomes its own listaArED element. IsNullable
        ''' True writes a Nothing item as an element with xsi:nil, so the item count is kept; a
        ''' Nothing or empty array writes no elements, and the receiver cannot tell the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaArED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaArED() As arED()
            Get
                Return Me.listaArEDField
            End Get
            Set
                Me.listaArEDField = value
                Me.RaisePropertyChanged("listaArED")
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its element type with listaRGPNInfracaoED. Only the element names
        ''' listaInfracaoTEMED and listaRGPNInfracaoED keep the two lists apart in the XML, so
        ''' neither name can change alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaInfracaoTEMED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaInfracaoTEMED() As rgpnInfracaoED()
            Get
                Return Me.listaInfracaoTEMEDField
            End Get
            Set
                Me.listaInfracaoTEMEDField = value
                Me.RaisePropertyChanged("listaInfracaoTEMED")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are read in document order, and repeated elements with this name are collected
        ''' into one array whose length equals the number of elements found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProcVincCassacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaProcVincCassacaoED() As procVinculadoCassacaoED()
            Get
                Return Me.listaProcVincCassacaoEDField
            End Get
            Set
                Me.listaProcVincCassacaoEDField = value
                Me.RaisePropertyChanged("listaProcVincCassacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaRGPNInfracaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaRGPNInfracaoED() As rgpnInfracaoED()
            Get
                Return Me.listaRGPNInfracaoEDField
            End Get
            Set
                Me.listaRGPNInfracaoEDField = value
                Me.RaisePropertyChanged("listaRGPNInfracaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("listaTipoDocumentoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaTipoDocumentoED() As tipoDocumentoED()
            Get
                Return Me.listaTipoDocumentoEDField
            End Get
            Set
                Me.listaTipoDocumentoEDField = value
                Me.RaisePropertyChanged("listaTipoDocumentoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11 comes after all five arrays, so this element is expected after every repeated
        ''' list element in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nomeRequerente() As String
            Get
                Return Me.nomeRequerenteField
            End Get
            Set
                Me.nomeRequerenteField = value
                Me.RaisePropertyChanged("nomeRequerente")
            End Set
        End Property
        
        ''' <summary>
        ''' Long value paired with nroProtocoloGpdSpecified below; both must be set for the number
        ''' to reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroProtocoloGpd() As Long
            Get
                Return Me.nroProtocoloGpdField
            End Get
            Set
                Me.nroProtocoloGpdField = value
                Me.RaisePropertyChanged("nroProtocoloGpd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloGpdSpecified() As Boolean
            Get
                Return Me.nroProtocoloGpdFieldSpecified
            End Get
            Set
                Me.nroProtocoloGpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloGpdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: on read, a message with no nroRemessa element leaves this at 0 and
        ''' nroRemessaSpecified False, while nroRemessa 0 present gives 0 and True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroRemessa() As Long
            Get
                Return Me.nroRemessaField
            End Get
            Set
                Me.nroRemessaField = value
                Me.RaisePropertyChanged("nroRemessa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRemessaSpecified() As Boolean
            Get
                Return Me.nroRemessaFieldSpecified
            End Get
            Set
                Me.nroRemessaFieldSpecified = value
                Me.RaisePropertyChanged("nroRemessaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this record routes through RaisePropertyChanged, including the Specified
        ''' flags, so a bound view sees value and flag updates as separate notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Nested record sent as items of instrucaoAutomaticaED.listaArED; it follows the same Order,
    ''' Specified and notification rules as its container.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://defesarecurso.gpn.det.teltalix.com/"),  _
     System.[Serializable]()>  _
    Public Class arED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Long paired with nroSedexSpecified; the formatted text travels separately in
        ''' sedexFormatado, and nothing here keeps the two in step.
        ''' </summary>
        Private nroSedexField As Long
        
        Private nroSedexFieldSpecified As Boolean
        
        Private sedexFormatadoField As String
        
        Private serieARField As String
        
        Private siglaField As String
        
        Private Shared __ENCList As New System.Collections.Generic.List(Of WeakReference)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            SyncLock __ENCList
                If __ENCList.Count = __ENCList.Capacity Then __ENCList.RemoveAll(Function(r) Not r.IsAlive)
                __ENCList.Add(New WeakReference(Me))
            End SyncLock
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroSedex() As Long
            Get
                Return Me.nroSedexField
            End Get
            Set
                Me.nroSedexField = value
                Me.RaisePropertyChanged("nroSedex")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with nroSedex when building a request, or the number is
        ''' dropped from the XML. After deserialization it is True only if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSedexSpecified() As Boolean
            Get
                Return Me.nroSedexFieldSpecified
            End Get
            Set
                Me.nroSedexFieldSpecified = value
                Me.RaisePropertyChanged("nroSedexSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property sedexFormatado() As String
            Get
                Return Me.sedexFormatadoField
            End Get
            Set
                Me.sedexFormatadoField = value
                Me.RaisePropertyChanged("sedexFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string with no IsNullable, so Nothing produces no serieAR element, and the
        ''' receiver sees it as absent rather than nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property serieAR() As String
            Get
                Return Me.serieARField
            End Get
            Set
                Me.serieARField = value
                Me.RaisePropertyChanged("serieAR")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property sigla() As String
            Get
                Return Me.siglaField
            End Get
            Set
                Me.siglaField = value
                Me.RaisePropertyChanged("sigla")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
