' Defines the request and response message wrappers and the client proxy for the
' CgdResponsavelRNImpl service contract. Each wrapper class holds at most one body value, either a
' responsavelED or a responsavelPesqED, inside a wrapper element named after the operation in the
' service namespace. Every operation on CgdResponsavelRNImplClient has two methods. The first is
' an explicit interface implementation that passes the wrapper object straight to the WCF channel.
' The second is a plain method that builds the request wrapper, calls the first through an
' interface cast, and returns the unwrapped [return] value, if the operation has one.
Option Strict On
Option Explicit On


Namespace CgdResponsavelWS
    
    ''' <summary>
    ''' Reply wrapper for buscaResponsavelVigente. Because IsWrapped is true, the body must arrive
    ''' inside a buscaResponsavelVigenteResponse element in the service namespace, with the payload
    ''' as its child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="buscaResponsavelVigenteResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class buscaResponsavelVigenteResponse1
        
        ''' <summary>
        ''' The brackets let the Visual Basic keyword return serve as the field name, so the XML
        ''' child element is also named return. Unqualified form means that child carries no
        ''' namespace prefix, even though the wrapper element has one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responsavelED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and then fill
        ''' the field from the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the wrapper around an existing result value; the value is stored as given, even
        ''' if it is Nothing.
        ''' </summary>
        Public Sub New(ByVal [return] As responsavelED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for inclui. Its single arg0 child is the record sent to the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        ''' <summary>
        ''' arg0 is the only body member, so Order 0 places it first and alone inside the inclui
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As responsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As responsavelED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for exclui, with the same shape as incluiRequest: one responsavelED sent as
    ''' arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As responsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As responsavelED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The exclui reply has no body members, so only the empty excluiResponse wrapper element is
    ''' expected. Nothing is read from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for consultaSimples. Unlike consulta, it sends a responsavelPesqED as its
    ''' argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As responsavelPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As responsavelPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for consultaSimples, carrying one responsavelED back as return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As responsavelED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for consulta. Its body is a single responsavelED, the same type that consulta
    ''' takes as input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As responsavelED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The altera reply, like the exclui reply, carries no body value. It only marks that the call
    ''' finished.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for lista, sending a responsavelPesqED as arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As responsavelPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As responsavelPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for lista. The result comes back as a responsavelPesqED, the same type as the
    ''' request argument, not as a responsavelED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responsavelPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As responsavelPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for listaPeriodoVigente. It takes a responsavelED, while its reply carries a
    ''' responsavelPesqED.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPeriodoVigente", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPeriodoVigenteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As responsavelED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As responsavelED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for listaPeriodoVigente, holding the responsavelPesqED returned as return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPeriodoVigenteResponse", WrapperNamespace:="http://responsavel.cgd.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPeriodoVigenteResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://responsavel.cgd.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As responsavelPesqED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As responsavelPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel, the endpoint setup and the open and close lifetime. This
    ''' class adds one pair of methods for each of the eight operations on the contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CgdResponsavelRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl)
        Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl
        
        ''' <summary>
        ''' Uses the single client endpoint for this contract from the application configuration.
        ''' Construction fails if zero endpoints or more than one match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a client endpoint from configuration by its name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and settings from the named configuration entry but replaces its address
        ''' with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address already parsed into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, from the binding and address, without reading any
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member. EditorBrowsable Advanced hides it from
        ''' default IntelliSense lists. Accessing Channel creates the channel on first use, and any
        ''' communication error or service fault is thrown from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_buscaResponsavelVigente(ByVal request As ZALVORO.CgdResponsavelWS.buscaResponsavelVigenteRequest) As ZALVORO.CgdResponsavelWS.buscaResponsavelVigenteResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.buscaResponsavelVigente
            Return MyBase.Channel.buscaResponsavelVigente(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a buscaResponsavelVigenteRequest, sends it, and returns only the reply's
        ''' return field. The caller never sees the wrapper objects.
        ''' </summary>
        Public Function buscaResponsavelVigente(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelPesqED) As ZALVORO.CgdResponsavelWS.responsavelED
            Dim inValue As ZALVORO.CgdResponsavelWS.buscaResponsavelVigenteRequest = New ZALVORO.CgdResponsavelWS.buscaResponsavelVigenteRequest()
            inValue.arg0 = arg0
            ' The cast to the interface is what reaches the explicit method above, because that
            ' method is public under a different name and the interface member name is not a
            ' member of this class.
            Dim retVal As ZALVORO.CgdResponsavelWS.buscaResponsavelVigenteResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).buscaResponsavelVigente(inValue)
            ' If the reply carries no return element, this yields Nothing and not an exception, so
            ' callers must check the result.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Explicit contract method for inclui. It forwards the request wrapper to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_inclui(ByVal request As ZALVORO.CgdResponsavelWS.incluiRequest) As ZALVORO.CgdResponsavelWS.incluiResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 to inclui and returns nothing. A failure shows up only as an exception from
        ''' the channel call.
        ''' </summary>
        Public Sub inclui(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelED)
            Dim inValue As ZALVORO.CgdResponsavelWS.incluiRequest = New ZALVORO.CgdResponsavelWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.incluiResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).inclui(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract method for exclui. It forwards the request wrapper to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_exclui(ByVal request As ZALVORO.CgdResponsavelWS.excluiRequest) As ZALVORO.CgdResponsavelWS.excluiResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 to exclui. The reply wrapper has no body, so only an exception signals
        ''' failure.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelED)
            Dim inValue As ZALVORO.CgdResponsavelWS.excluiRequest = New ZALVORO.CgdResponsavelWS.excluiRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.excluiResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).exclui(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract method for consultaSimples. It forwards the request wrapper to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_consultaSimples(ByVal request As ZALVORO.CgdResponsavelWS.consultaSimplesRequest) As ZALVORO.CgdResponsavelWS.consultaSimplesResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Sends a responsavelPesqED filter and returns a single responsavelED, taken from the
        ''' reply's return field.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelPesqED) As ZALVORO.CgdResponsavelWS.responsavelED
            Dim inValue As ZALVORO.CgdResponsavelWS.consultaSimplesRequest = New ZALVORO.CgdResponsavelWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.consultaSimplesResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Explicit contract method for consulta. It forwards the request wrapper to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_consulta(ByVal request As ZALVORO.CgdResponsavelWS.consultaRequest) As ZALVORO.CgdResponsavelWS.consultaResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Sends a responsavelED and gets back a responsavelED, unwrapped from the
        ''' consultaResponse1 reply in the same way as consultaSimples.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelED) As ZALVORO.CgdResponsavelWS.responsavelED
            Dim inValue As ZALVORO.CgdResponsavelWS.consultaRequest = New ZALVORO.CgdResponsavelWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.consultaResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Explicit contract method for altera. It forwards the request wrapper to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_altera(ByVal request As ZALVORO.CgdResponsavelWS.alteraRequest) As ZALVORO.CgdResponsavelWS.alteraResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends arg0 to altera. As with inclui and exclui, the reply carries no value.
        ''' </summary>
        Public Sub altera(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelED)
            Dim inValue As ZALVORO.CgdResponsavelWS.alteraRequest = New ZALVORO.CgdResponsavelWS.alteraRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.alteraResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' Explicit contract method for lista. It forwards the request wrapper to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_lista(ByVal request As ZALVORO.CgdResponsavelWS.listaRequest) As ZALVORO.CgdResponsavelWS.listaResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Both the argument and the result are responsavelPesqED. The result object arrives from
        ''' the reply's return field, not from the argument.
        ''' </summary>
        Public Function lista(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelPesqED) As ZALVORO.CgdResponsavelWS.responsavelPesqED
            Dim inValue As ZALVORO.CgdResponsavelWS.listaRequest = New ZALVORO.CgdResponsavelWS.listaRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.listaResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Explicit contract method for listaPeriodoVigente. It forwards the request wrapper to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CgdResponsavelWS_CgdResponsavelRNImpl_listaPeriodoVigente(ByVal request As ZALVORO.CgdResponsavelWS.listaPeriodoVigenteRequest) As ZALVORO.CgdResponsavelWS.listaPeriodoVigenteResponse1 Implements ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl.listaPeriodoVigente
            Return MyBase.Channel.listaPeriodoVigente(request)
        End Function
        
        ''' <summary>
        ''' The types cross over here: the method takes a responsavelED and returns a
        ''' responsavelPesqED, the reverse of buscaResponsavelVigente.
        ''' </summary>
        Public Function listaPeriodoVigente(ByVal arg0 As ZALVORO.CgdResponsavelWS.responsavelED) As ZALVORO.CgdResponsavelWS.responsavelPesqED
            Dim inValue As ZALVORO.CgdResponsavelWS.listaPeriodoVigenteRequest = New ZALVORO.CgdResponsavelWS.listaPeriodoVigenteRequest()
            inValue.arg0 = arg0
            Dim retVal As ZALVORO.CgdResponsavelWS.listaPeriodoVigenteResponse1 = CType(Me,ZALVORO.CgdResponsavelWS.CgdResponsavelRNImpl).listaPeriodoVigente(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
