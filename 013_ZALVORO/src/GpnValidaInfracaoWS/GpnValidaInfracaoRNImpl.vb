' Declares the WCF service contract for a fourth SOAP service with two operations, each sending
' one request wrapper through XmlSerializer under the interface's XML namespace and returning one
' response wrapper.
Imports ZALVORO.GpnValidaInfracaoWS
Imports System.ServiceModel

Namespace GpnValidaInfracaoWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     ServiceContract([Namespace]:="http://validainfracao.gpn.det.teltalix.com/", ConfigurationName:="GpnValidaInfracaoWS.GpnValidaInfracaoRNImpl")>  _
    Public Interface GpnValidaInfracaoRNImpl

        ''' <summary>
        ''' Both operations register the same three known types in different order;
        ''' listaValidaInfracaoResponse, this operation's own return type, is not among them.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(listaValidaInfracao)),  _
         ServiceKnownType(GetType(cancelaValidaInfracao)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(cancelaValidaInfracaoResponse))>  _
        Function listaValidaInfracao(ByVal request As listaValidaInfracao1) As <MessageParameter(Name:="return")> listaValidaInfracaoResponse

        ''' <summary>
        ''' The call blocks until the reply arrives or the binding timeout expires, and its result
        ''' is tagged return on the wire.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute,  _
         ServiceKnownType(GetType(cancelaValidaInfracaoResponse)),  _
         OperationContract(Action:="", ReplyAction:="*"),  _
         ServiceKnownType(GetType(cancelaValidaInfracao)),  _
         ServiceKnownType(GetType(listaValidaInfracao))>  _
        Function cancelaValidaInfracao(ByVal request As cancelaValidaInfracao1) As <MessageParameter(Name:="return")> cancelaValidaInfracaoResponse1

    End Interface
End Namespace
