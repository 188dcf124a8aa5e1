' Defines the client-side WCF service contract for a SOAP judgment service, which callers reach
' through a WCF channel such as ChannelFactory(Of GpnJulgamentoRNImpl). Each operation is
' request-reply: it takes one wrapper message type whose name ends in 1 and returns a matching
' response wrapper. XmlSerializerFormat makes WCF serialize those wrappers with XmlSerializer
' instead of DataContractSerializer. Their XML shape therefore comes from XmlSerialization
' attributes on the message classes. The interface keeps no state, so the operations can be called
' in any order; the contract itself imposes no sequence.
Option Strict On
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports System.ServiceModel
Imports System.Xml.Serialization
Namespace GpnJulgamentoWS
    
    ''' <summary>
    ''' ConfigurationName must equal the contract name in the endpoint configuration, or WCF cannot
    ''' match this interface to an endpoint. Namespace sets the XML namespace of the operation
    ''' elements. Action "" sends an empty SOAP action, and ReplyAction "*" accepts a reply with any
    ''' action. Every operation repeats the same ServiceKnownType list, so the serializer recognises
    ''' all message types whichever operation is called. A new message type must be added to every
    ''' list. Most return values are named "return" by MessageParameter.
    ''' cancelaJulgamentoReveliaManual, geraDocJulgamento and confirmaDeferimento keep their default
    ''' result name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://julgamento.gpn.det.teltalix.com/", ConfigurationName:="GpnJulgamentoWS.GpnJulgamentoRNImpl")>  _
    Public Interface GpnJulgamentoRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function consultaJulgamentoRecurso1InstanciaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso1InstanciaAtivoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnJulgamentoWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function cancelaJulgamentoReveliaManual(ByVal request As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManual1) As ZALVORO.GpnJulgamentoWS.cancelaJulgamentoReveliaManualResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function executaJulgamentoReveliaManual(ByVal request As ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManual1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.executaJulgamentoReveliaManualResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function executaTermoDesisenciaDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.executaTermoDesisenciaDefesaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function consulta(ByVal request As ZALVORO.GpnJulgamentoWS.consulta1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.consultaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function consultaJulgamentoDefesaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.consultaJulgamentoDefesaAtivoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function consultaJulgamentoRecurso2InstanciaAtivo(ByVal request As ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivo1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.consultaJulgamentoRecurso2InstanciaAtivoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnJulgamentoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.listaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function geraDocJulgamento(ByVal request As ZALVORO.GpnJulgamentoWS.geraDocJulgamento1) As ZALVORO.GpnJulgamentoWS.geraDocJulgamentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function executaTermoRenunciaDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.executaTermoRenunciaDefesaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function alteraExecucaoJulgamentoDefesa(ByVal request As ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnJulgamentoWS.alteraExecucaoJulgamentoDefesaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso1InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaJulgamentoReveliaManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoDesisenciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consulta)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoDefesaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaJulgamentoRecurso2InstanciaAtivoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocJulgamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(executaTermoRenunciaDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraExecucaoJulgamentoDefesaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(confirmaDeferimentoResponse))>  _
        Function confirmaDeferimento(ByVal request As ZALVORO.GpnJulgamentoWS.confirmaDeferimento1) As ZALVORO.GpnJulgamentoWS.confirmaDeferimentoResponse1
        
    End Interface
    
End Namespace
