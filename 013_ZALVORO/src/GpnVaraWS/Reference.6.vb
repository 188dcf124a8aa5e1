' Holds four request message contracts that a WCF client sends to the vara.gpn service, one class
' per SOAP operation. A caller fills the public fields, usually through the constructor that takes
' them. WCF then writes the fields inside an element named after the operation. The classes share
' no state and need no call order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace GpnVaraWS
    
    ''' <summary>
    ''' Because IsWrapped is true, arg0 and arg1 go inside one listaOrgaosAtivos element in the
    ''' wrapper namespace rather than as separate body parts. That wrapper name must match the
    ''' operation the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaOrgaosAtivos", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaOrgaosAtivosRequest
        
        ''' <summary>
        ''' Order 0 and 1 fix the sequence of body elements as arg0 then arg1. Unqualified form
        ''' writes the child element names without a namespace. Changing either attribute changes
        ''' the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create the instance before it
        ''' fills the fields. Both fields stay Nothing here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments without checking them, so Nothing is kept as given.
        ''' </summary>
        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This class has the same fields and order as listaOrgaosAtivosRequest. Only the wrapper
    ''' element name tells the two operations apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorTipoOrgaoOficialDescSetor", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorTipoOrgaoOficialDescSetorRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=1), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has one part: only arg0 is sent inside the listaSetorResp wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaSetorResp", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaSetorRespRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As varaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As varaED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries a setorRespOrgaoED instead of a varaED, wrapped as
    ''' alteraSetorRespOrgao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraSetorRespOrgao", WrapperNamespace:="http://vara.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraSetorRespOrgaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://vara.gpn.det.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As setorRespOrgaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As setorRespOrgaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
