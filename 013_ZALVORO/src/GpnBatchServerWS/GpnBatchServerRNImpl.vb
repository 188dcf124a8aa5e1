Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace GpnBatchServerWS
    
    ''' <summary>
    ''' Declares the SOAP contract a WCF client uses to call the batch server. Each operation sends
    ''' one request wrapper and returns one response wrapper, and the contract imposes no order
    ''' between calls. XmlSerializerFormat makes XmlSerializer build the messages. Every operation
    ''' repeats the same ServiceKnownType list, so any of those body types can be read or written.
    ''' Action is empty and ReplyAction is "*", so no SOAP action is sent and any reply action is
    ''' accepted. ConfigurationName must match the contract name in the endpoint configuration, or
    ''' building a channel from that configuration fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://batchserver.gpn.det.teltalix.com/", ConfigurationName:="GpnBatchServerWS.GpnBatchServerRNImpl")>  _
    Public Interface GpnBatchServerRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function relatorioSuspensao(ByVal request As relatorioSuspensaoRequest) As relatorioSuspensaoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraTotalizadorArquivosCorreioEnviados(ByVal request As geraTotalizadorArquivosCorreioEnviadosRequest) As geraTotalizadorArquivosCorreioEnviadosResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function corrigeDthEventoAndamento(ByVal request As corrigeDthEventoAndamentoRequest) As corrigeDthEventoAndamentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function incluiMensagemOperador(ByVal request As incluiMensagemOperadorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiMensagemOperadorResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function cancelaMensagemOperador(ByVal request As cancelaMensagemOperadorRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> cancelaMensagemOperadorResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraRequerimentosGpd(ByVal request As geraRequerimentosGpdRequest) As geraRequerimentosGpdResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraRequerimentosProcessoDefesaGpd(ByVal request As geraRequerimentosProcessoDefesaGpdRequest) As geraRequerimentosProcessoDefesaGpdResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function obtemArquivoRepositorio(ByVal request As obtemArquivoRepositorioRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtemArquivoRepositorioResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function gerenciaCumprimento(ByVal request As gerenciaCumprimentoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> gerenciaCumprimentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function testaAnoSeqEdital(ByVal request As testaAnoSeqEditalRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> testaAnoSeqEditalResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraDocumentoArmazenadoOnLine(ByVal request As geraDocumentoArmazenadoOnLineRequest) As geraDocumentoArmazenadoOnLineResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraRequerimentoProcessoMigrado(ByVal request As geraRequerimentoProcessoMigradoRequest) As geraRequerimentoProcessoMigradoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraRequerimentoProcessoMigradoPendenteBatch(ByVal request As geraRequerimentoProcessoMigradoPendenteBatchRequest) As geraRequerimentoProcessoMigradoPendenteBatchResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigrado)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(corrigeDthEventoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLine)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraDocumentoArmazenadoOnLineResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosProcessoDefesaGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gerenciaCumprimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatch)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentoProcessoMigradoPendenteBatchResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioSuspensaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpd)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraRequerimentosGpdResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEdital)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(testaAnoSeqEditalResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviados)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraTotalizadorArquivosCorreioEnviadosResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperador)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiMensagemOperadorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(obtemArquivoRepositorioResponse))>  _
        Function geraRequerimentoProcessoMigradoBatch(ByVal request As geraRequerimentoProcessoMigradoBatchRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> geraRequerimentoProcessoMigradoBatchResponse
    End Interface
    
End Namespace
