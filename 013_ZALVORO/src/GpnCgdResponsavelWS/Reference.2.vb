' Defines the request and response message shapes for two remote lookups, plus a WCF client that
' calls them; each lookup sends one cgdResponsavelED and gets one back. Each public convenience
' method on GpnCgdResponsavelRNImplClient wraps its argument in a request message class. It then
' calls the matching interface member on itself, which forwards to the ClientBase channel, and
' unwraps the return field of the response message. The message classes carry the argument under a
' wrapper element named after the operation, so wrapper names and namespaces must stay in step
' with the service contract. buscaAssinaturaResponsavelCalmetecPorCargoSetor is a separate
' XML-serializable type that wraps the same argument and raises change notifications.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnCgdResponsavelWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cgdresponsavel.gpn.det.teltalix.com/")>  _
    Partial Public Class buscaAssinaturaResponsavelCalmetecPorCargoSetor
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0, Nothing until assigned; only the property setter raises a change
        ''' notice, so writing this field directly notifies no one.
        ''' </summary>
        Private arg0Field As cgdResponsavelED
        
        ''' <summary>
        ''' Order 0 places arg0 first in the serialized element sequence, and Unqualified writes the
        ''' child element without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As cgdResponsavelED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notice fires on every assignment, even when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler detached on another thread
            ' between the test and the call cannot leave a null delegate to invoke;
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaAssinaturaResponsavelCalmetecPorCargoSetor", WrapperNamespace:="http://cgdresponsavel.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class buscaAssinaturaResponsavelCalmetecPorCargoSetor1
        
        ''' <summary>
        ''' Because IsWrapped is true on the class, this member is written as a child of an element
        ''' named buscaAssinaturaResponsavelCalmetecPorCargoSetor; renaming the wrapper or the field
        ''' changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cgdresponsavel.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cgdResponsavelED
        
        ''' <summary>
        ''' The parameterless constructor leaves arg0 as Nothing; the serializer relies on it to
        ''' build the object when reading a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cgdResponsavelED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse", WrapperNamespace:="http://cgdresponsavel.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse1
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword so the field, and thus its element, can be
        ''' named return; the client methods read only this field from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cgdresponsavel.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cgdResponsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cgdResponsavelED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaAssinaturaResponsavel", WrapperNamespace:="http://cgdresponsavel.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class buscaAssinaturaResponsavel1
        
        ''' <summary>
        ''' Same wrapped shape as the other request message but under the buscaAssinaturaResponsavel
        ''' wrapper, so the two operations differ on the wire only in element names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cgdresponsavel.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cgdResponsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cgdResponsavelED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaAssinaturaResponsavelResponse", WrapperNamespace:="http://cgdresponsavel.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class buscaAssinaturaResponsavelResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cgdresponsavel.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As cgdResponsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As cgdResponsavelED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class GpnCgdResponsavelRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl)
        Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry but replaces its address with remoteAddress, given
        ''' here as a string and in the next overload as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are both supplied in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from default IntelliSense by the Advanced
        ''' state; it hands the already wrapped request straight to the channel, where faults and
        ''' transport errors surface as exceptions that nothing in this class catches.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCgdResponsavelWS_GpnCgdResponsavelRNImpl_buscaAssinaturaResponsavelCalmetecPorCargoSetor(ByVal request As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetor1) As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse1 Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl.buscaAssinaturaResponsavelCalmetecPorCargoSetor
            Return MyBase.Channel.buscaAssinaturaResponsavelCalmetecPorCargoSetor(request)
        End Function
        
        Public Function buscaAssinaturaResponsavelCalmetecPorCargoSetor(ByVal arg0 As cgdResponsavelED) As cgdResponsavelED
            Dim inValue As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetor1 = New ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetor1()
            inValue.arg0 = arg0
            ' The cast to the interface is what routes the call to the explicit implementation
            ' above, since that member's public name differs from the interface member it
            ' implements.
            Dim retVal As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelCalmetecPorCargoSetorResponse1 = CType(Me,ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl).buscaAssinaturaResponsavelCalmetecPorCargoSetor(inValue)
            ' Only the return field reaches the caller; if the reply lacks that element, the
            ' result is Nothing.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GpnCgdResponsavelWS_GpnCgdResponsavelRNImpl_buscaAssinaturaResponsavel(ByVal request As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavel1) As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelResponse1 Implements ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl.buscaAssinaturaResponsavel
            Return MyBase.Channel.buscaAssinaturaResponsavel(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap sequence as buscaAssinaturaResponsavelCalmetecPorCargoSetor,
        ''' using the buscaAssinaturaResponsavel message pair and its own interface member.
        ''' </summary>
        Public Function buscaAssinaturaResponsavel(ByVal arg0 As cgdResponsavelED) As cgdResponsavelED
            Dim inValue As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavel1 = New ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavel1()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.GpnCgdResponsavelWS.buscaAssinaturaResponsavelResponse1 = CType(Me,ZALVORO.GpnCgdResponsavelWS.GpnCgdResponsavelRNImpl).buscaAssinaturaResponsavel(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
