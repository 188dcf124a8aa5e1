Option Explicit On
Option Strict On
Option Infer Off

Imports System.ServiceModel
Namespace GpnArquivoSistemaWS
    ''' <summary>
    ''' Client contract for the system-file service. The same rules as the stage-tracking contract
    ''' apply: ConfigurationName must match the endpoint's contract entry in configuration, and the
    ''' namespace must match the service's. The empty Action leaves the service to recognize each
    ''' operation by its body element, and XmlSerializerFormat keeps the Xml attributes in force.
    ''' Each of the four operations lists the same eight known types, and their order does not
    ''' matter. Type names here are unqualified and resolve within ZALVORO.GpnArquivoSistemaWS. So
    ''' lista, lista1 and listaResponse here are separate from the classes of the same name used by
    ''' the stage-tracking service. Every call is request-reply and blocks until the reply or a
    ''' timeout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://arquivosistema.gpn.det.teltalix.com/", ConfigurationName:="GpnArquivoSistemaWS.GpnArquivoSistemaRNImpl")> _
    Public Interface GpnArquivoSistemaRNImpl

        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivo)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1Response)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivoResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse))> _
        Function chamaFuncaoGeraArquivo(ByVal request As chamaFuncaoGeraArquivo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> chamaFuncaoGeraArquivoResponse1

        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivo)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivoResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1Response))> _
        Function buscaArquivoMaisRecenteTP1(ByVal request As buscaArquivoMaisRecenteTP11) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> buscaArquivoMaisRecenteTP1Response1

        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1Response)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivo)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivoResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute()> _
        Function lista(ByVal request As lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaResponse

        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(buscaArquivoMaisRecenteTP1Response)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)), _
         System.ServiceModel.XmlSerializerFormatAttribute(), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivoResponse)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)), _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(chamaFuncaoGeraArquivo))> _
        Function consulta(ByVal request As consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaResponse1

    End Interface
End Namespace
