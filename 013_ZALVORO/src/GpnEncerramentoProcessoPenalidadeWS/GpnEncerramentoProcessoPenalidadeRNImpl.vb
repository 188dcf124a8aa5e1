' Declares a service contract of three synchronous operations in its own XML namespace. All three
' use XmlSerializer, list the same five known types in differing order, and mark their return
' value with MessageParameter "return". The interface holds no state and needs no call order. The
' WCF channel or client built from it sends each request and hands back the reply object.
Option Strict On
Option Explicit On


Namespace GpnEncerramentoProcessoPenalidadeWS
    
    ''' <summary>
    ''' The ConfigurationName string is split with &amp; across two lines. VB joins the two
    ''' constants at compile time into one name, which must match the contract name in the endpoint
    ''' configuration exactly, with nothing added at the join.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="GpnEncerramentoProcessoPenalidadeWS.GpnEncerramentoProcessoPenalidadeRNI" & _
        "mpl", [Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Interface GpnEncerramentoProcessoPenalidadeRNImpl
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraMotivoEncerramentoDoProcessoPenalidade(ByVal request As ZALVORO.GpnEncerramentoProcessoPenalidadeWS.alteraMotivoEncerramentoDoProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEncerramentoProcessoPenalidadeWS.alteraMotivoEncerramentoDoProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' OperationContract sets no Name, so the method name lista is the operation name on the
        ''' wire. It returns listaResponse, while the other two operations return types ending in
        ''' Response1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALVORO.GpnEncerramentoProcessoPenalidadeWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEncerramentoProcessoPenalidadeWS.listaResponse
        
        ''' <summary>
        ''' Has the same shape and known types as the other two operations. A fault reply from the
        ''' service comes back as an exception from this call, so callers need to catch it wherever
        ''' a failed lookup must not stop their own flow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaAtivoPorProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraMotivoEncerramentoDoProcessoPenalidadeResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaAtivoPorProcessoPenalidade(ByVal request As ZALVORO.GpnEncerramentoProcessoPenalidadeWS.consultaAtivoPorProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEncerramentoProcessoPenalidadeWS.consultaAtivoPorProcessoPenalidadeResponse1
    End Interface
    
End Namespace
