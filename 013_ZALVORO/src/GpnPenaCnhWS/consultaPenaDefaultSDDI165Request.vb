' Request for consultaPenaDefaultSDDI165: one processoPenalidadeED sent as arg0 within a
' consultaPenaDefaultSDDI165 wrapper element in the penacnh namespace. It has the same shape as
' the SDDI173 request.
Imports System.Xml.Serialization

Namespace GpnPenaCnhWS
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultSDDI165", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPenaDefaultSDDI165Request
        
        ''' <summary>
        ''' The unqualified form leaves arg0 without a namespace; Order 0 makes it the only body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given argument in arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
