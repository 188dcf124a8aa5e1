Option Strict Off
Option Explicit On

' The message contracts of the service's altera operation, which the other pieces of the folder
' lack, written from the folder's altera/alteraResponse types in the style of the sibling files.
Namespace GpnAutoInfrSemInstWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public arg0 As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As autoInfrSemInstED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://autoinfrseminst.gpn.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://autoinfrseminst.gpn.det.teltalix.com/", Order:=0)>  _
        Public [return] As autoInfrSemInstED
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As autoInfrSemInstED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
End Namespace
