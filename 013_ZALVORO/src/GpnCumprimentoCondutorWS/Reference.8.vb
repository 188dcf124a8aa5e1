Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnCumprimentoCondutorWS
    
    ''' <summary>
    ''' Request for the lista operation. arg0 is a cumprimentoCondutorED, followed at Order 1 by
    ''' this namespace's propriedadesLista.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaRequest
        
        ''' <summary>
        ''' First element inside the lista wrapper, named arg0 after the field and written without a
        ''' namespace. The wrapper itself sits in the cumprimentocondutor namespace, not the
        ''' correios one used by the other service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED
        
        ''' <summary>
        ''' Follows arg0 because of Order 1. The full ZALVORO.GpnCumprimentoCondutorWS qualification
        ''' pins the type to this service reference's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=1)>  _
        Public arg1 As ZALVORO.GpnCumprimentoCondutorWS.propriedadesLista
        
        ''' <summary>
        ''' Public parameterless constructor for serialization; both members stay Nothing until
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns through Me because the parameters shadow the fields. No argument is checked, so
        ''' Nothing passes straight into the request.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED, ByVal arg1 As ZALVORO.GpnCumprimentoCondutorWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for listaDetalhesCumprimentoCondutor. Its single cumprimentoCondutorED is at Order
    ''' 0.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhesCumprimentoCondutor", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class listaDetalhesCumprimentoCondutorRequest
        
        ''' <summary>
        ''' Uses the same cumprimentoCondutorED type as the lista request, but here it is the only
        ''' member of the listaDetalhesCumprimentoCondutor wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED
        
        ''' <summary>
        ''' Kept for serialization; arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member in one call.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCumprimentoCondutorWS.cumprimentoCondutorED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for encerraCumprimentoPena. It takes this namespace's processoPenalidadeED, which is
    ''' distinct from the GpnCondutorWS type of the same name.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="encerraCumprimentoPena", WrapperNamespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class encerraCumprimentoPenaRequest
        
        ''' <summary>
        ''' Named arg0 and unqualified like the other members. The encerraCumprimentoPena wrapper
        ''' name is what separates this message from the other single-member requests that also use
        ''' arg0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://cumprimentocondutor.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As ZALVORO.GpnCumprimentoCondutorWS.processoPenalidadeED
        
        ''' <summary>
        ''' Kept for serialization; arg0 starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the processoPenalidadeED as the request's only body member.
        ''' </summary>
        Public Sub New(ByVal arg0 As ZALVORO.GpnCumprimentoCondutorWS.processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
