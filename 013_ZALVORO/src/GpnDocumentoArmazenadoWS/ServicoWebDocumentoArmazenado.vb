' Request and response message types for an XML web service, each shaped by XmlSerializer
' attributes so that it maps directly onto an XML element and its children. Each operation has a
' request class that carries an argument object in arg0 and a Boolean in arg1, and a matching
' Response class whose single return element holds a pdfED. pdfED gathers the result: linked
' records, session data, file details, a page count, and the PDF both as raw bytes and as a
' string. Every property setter stores its value in a private field and then raises
' PropertyChanged with the property's name, so listeners read the new value.
Imports ZALVORO.GpnDocumentoArmazenadoWS
Imports Teltalix.Infra.Servico.Cliente
Imports System.ServiceModel

Namespace GpnDocumentoArmazenadoWS

''' <summary>
''' Request message for one operation; XmlSerializer writes arg0 and then arg1 as child elements in
''' that order, inside the XML namespace given by XmlTypeAttribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class geraDocumentoNaoArmazenado
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Reference-typed argument; when it is Nothing, XmlSerializer leaves the arg0 element out
    ''' rather than writing an empty one.
    ''' </summary>
    Private arg0Field As andamentoProcessoED
    
    Private arg1Field As Boolean
    
    ''' <summary>
    ''' Companion flag for arg1; because a Boolean can never be Nothing, XmlSerializer uses this
    ''' flag to tell a real False apart from an absent element.
    ''' </summary>
    Private arg1FieldSpecified As Boolean
    
    ''' <summary>
    ''' Order:=0 fixes this element's position in the sequence, and Unqualified means the child
    ''' element is written without a namespace prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As andamentoProcessoED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            ' The notification is raised only after the field is assigned, so a handler that reads
            ' arg0 sees the new value.
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    ''' <summary>
    ''' arg1 is written only when arg1Specified is True; setting arg1 = True while the flag is still
    ''' False sends no arg1 element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property arg1() As Boolean
        Get
            Return Me.arg1Field
        End Get
        Set
            Me.arg1Field = value
            Me.RaisePropertyChanged("arg1")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer reads it when writing arg1 and sets
    ''' it to True when it reads an arg1 element during deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property arg1Specified() As Boolean
        Get
            Return Me.arg1FieldSpecified
        End Get
        Set
            Me.arg1FieldSpecified = value
            Me.RaisePropertyChanged("arg1Specified")
        End Set
    End Property
    
    ''' <summary>
    ''' VB creates a hidden backing field, PropertyChangedEvent, for this event;
    ''' RaisePropertyChanged reads that field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter in the class; the propertyName argument must match the public
    ''' property's name exactly, or bound listeners will miss the change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate to a local first, so a handler that unsubscribes on another thread
        ' between the check and the call cannot leave a Nothing to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the backing field is Nothing, and the method simply does nothing.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Response to geraDocumentoNaoArmazenado; its whole payload is the single return element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class geraDocumentoNaoArmazenadoResponse
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the deserialized result; it stays Nothing if the response has no return element.
    ''' </summary>
    Private returnField As pdfED
    
    ''' <summary>
    ''' The brackets escape the VB keyword Return, so the property, and the XML element derived from
    ''' it, are named "return".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As pdfED
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
            ' The notification name is "return" without brackets, because that is the property's
            ' real name.
            Me.RaisePropertyChanged("return")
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
''' Same shape as geraDocumentoNaoArmazenado, with arg0 of the same type, but it is a separate XML
''' type, so each operation serializes under its own element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class geraEditalProcessoNaoArmazenado
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private arg0Field As andamentoProcessoED
    
    Private arg1Field As Boolean
    
    ''' <summary>
    ''' Same role as in the other request classes: it decides whether the arg1 element is written at
    ''' all.
    ''' </summary>
    Private arg1FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As andamentoProcessoED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property arg1() As Boolean
        Get
            Return Me.arg1Field
        End Get
        Set
            Me.arg1Field = value
            Me.RaisePropertyChanged("arg1")
        End Set
    End Property
    
    ''' <summary>
    ''' Left False by default, so arg1 is omitted from the request unless the caller sets this flag
    ''' or the value came from deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property arg1Specified() As Boolean
        Get
            Return Me.arg1FieldSpecified
        End Get
        Set
            Me.arg1FieldSpecified = value
            Me.RaisePropertyChanged("arg1Specified")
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
''' Response for geraEditalProcessoNaoArmazenado, carrying its result in a pdfED exactly as the
''' other responses do.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class geraEditalProcessoNaoArmazenadoResponse
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As pdfED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As pdfED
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request whose arg0 is an editalED instead of an andamentoProcessoED; arg1 follows the same
''' Specified rule as the other requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class obtemDocumentoArmazenadoPorEdital
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only this request takes an editalED, so a caller that builds it must supply that type and
    ''' not an andamentoProcessoED.
    ''' </summary>
    Private arg0Field As editalED
    
    Private arg1Field As Boolean
    
    Private arg1FieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property arg0() As editalED
        Get
            Return Me.arg0Field
        End Get
        Set
            Me.arg0Field = value
            Me.RaisePropertyChanged("arg0")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property arg1() As Boolean
        Get
            Return Me.arg1Field
        End Get
        Set
            Me.arg1Field = value
            Me.RaisePropertyChanged("arg1")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside arg1 when the service needs to receive an explicit False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property arg1Specified() As Boolean
        Get
            Return Me.arg1FieldSpecified
        End Get
        Set
            Me.arg1FieldSpecified = value
            Me.RaisePropertyChanged("arg1Specified")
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
''' Response for obtemDocumentoArmazenadoPorEdital, with the same single return element of type
''' pdfED.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class obtemDocumentoArmazenadoPorEditalResponse
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private returnField As pdfED
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property [return]() As pdfED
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Result payload shared by all three responses; XmlSerializer writes its ten elements in the
''' sequence given by Order 0 to 9.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://documentoarmazenado.gpn.det.teltalix.com/"),  _
 System.SerializableAttribute()>  _
Public Class pdfED
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both this field and the property share the type's name, andamentoProcessoED; VB resolves the
    ''' property's As clause to the type.
    ''' </summary>
    Private andamentoProcessoEDField As andamentoProcessoED
    
    Private dadosSessaoField As sessionED
    
    ''' <summary>
    ''' Value-type enum, so it is written only when faixaCepEnumSpecified is True; otherwise its
    ''' default member would be indistinguishable from an absent element.
    ''' </summary>
    Private faixaCepEnumField As faixaCepEnum
    
    Private faixaCepEnumFieldSpecified As Boolean
    
    ''' <summary>
    ''' String elements such as this one need no Specified flag, because Nothing already makes
    ''' XmlSerializer omit them.
    ''' </summary>
    Private filePdfField As String
    
    Private indImpressoField As String
    
    Private nomeDoArquivoField As String
    
    ''' <summary>
    ''' A value of 0 is sent only with nroIntOficioSpecified set; with the flag False the element is
    ''' dropped entirely.
    ''' </summary>
    Private nroIntOficioField As Integer
    
    Private nroIntOficioFieldSpecified As Boolean
    
    ''' <summary>
    ''' SByte holds -128 to 127, so a page count of 200 cannot be stored here, and assigning it
    ''' throws an overflow error.
    ''' </summary>
    Private nroPaginasField As SByte
    
    ''' <summary>
    ''' XmlSerializer sets this to True when it reads a nroPaginas element, so after deserialization
    ''' it shows whether the service sent a page count.
    ''' </summary>
    Private nroPaginasFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raw PDF bytes; the property's DataType base64Binary makes XmlSerializer encode them as
    ''' base64 text on the way out and decode them on the way in.
    ''' </summary>
    Private pdfField() As Byte
    
    Private pdfBase64Field As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property andamentoProcessoED() As andamentoProcessoED
        Get
            Return Me.andamentoProcessoEDField
        End Get
        Set
            Me.andamentoProcessoEDField = value
            Me.RaisePropertyChanged("andamentoProcessoED")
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
    Public Property faixaCepEnum() As faixaCepEnum
        Get
            Return Me.faixaCepEnumField
        End Get
        Set
            Me.faixaCepEnumField = value
            Me.RaisePropertyChanged("faixaCepEnum")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting faixaCepEnum alone is not enough to send it; this flag must also be True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property faixaCepEnumSpecified() As Boolean
        Get
            Return Me.faixaCepEnumFieldSpecified
        End Get
        Set
            Me.faixaCepEnumFieldSpecified = value
            Me.RaisePropertyChanged("faixaCepEnumSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property filePdf() As String
        Get
            Return Me.filePdfField
        End Get
        Set
            Me.filePdfField = value
            Me.RaisePropertyChanged("filePdf")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property indImpresso() As String
        Get
            Return Me.indImpressoField
        End Get
        Set
            Me.indImpressoField = value
            Me.RaisePropertyChanged("indImpresso")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nomeDoArquivo() As String
        Get
            Return Me.nomeDoArquivoField
        End Get
        Set
            Me.nomeDoArquivoField = value
            Me.RaisePropertyChanged("nomeDoArquivo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property nroIntOficio() As Integer
        Get
            Return Me.nroIntOficioField
        End Get
        Set
            Me.nroIntOficioField = value
            Me.RaisePropertyChanged("nroIntOficio")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntOficioSpecified() As Boolean
        Get
            Return Me.nroIntOficioFieldSpecified
        End Get
        Set
            Me.nroIntOficioFieldSpecified = value
            Me.RaisePropertyChanged("nroIntOficioSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property nroPaginas() As SByte
        Get
            Return Me.nroPaginasField
        End Get
        Set
            Me.nroPaginasField = value
            Me.RaisePropertyChanged("nroPaginas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroPaginasSpecified() As Boolean
        Get
            Return Me.nroPaginasFieldSpecified
        End Get
        Set
            Me.nroPaginasFieldSpecified = value
            Me.RaisePropertyChanged("nroPaginasSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Shares the base64 wire format with pdfBase64 below, but the two are separate elements and
    ''' nothing here keeps them in step.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=8)>  _
    Public Property pdf() As Byte()
        Get
            Return Me.pdfField
        End Get
        Set
            Me.pdfField = value
            Me.RaisePropertyChanged("pdf")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string element; any encoding of its content is left to whoever fills it, because this
    ''' class performs none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property pdfBase64() As String
        Get
            Return Me.pdfBase64Field
        End Get
        Set
            Me.pdfBase64Field = value
            Me.RaisePropertyChanged("pdfBase64")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raise pattern as in the message classes, and this one is invoked by all thirteen
    ''' setters of pdfED.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


End Namespace
