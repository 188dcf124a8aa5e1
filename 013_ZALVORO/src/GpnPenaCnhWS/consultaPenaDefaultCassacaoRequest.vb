' Request message contract for the consultaPenaDefaultCassacao operation. It puts a wrapper
' element of that name, in the penacnh namespace, around one unqualified arg0 element of type
' processoPenalidadeED.
Option Strict On
Option Explicit On


Namespace GpnPenaCnhWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPenaDefaultCassacao", WrapperNamespace:="http://penacnh.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaPenaDefaultCassacaoRequest
        
        <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://penacnh.gpn.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoPenalidadeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument as given, with no checks. The parameterless constructor above lets
        ''' the serializer create an empty instance before it fills arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoPenalidadeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
