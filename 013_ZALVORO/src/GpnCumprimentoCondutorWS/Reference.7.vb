Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace GpnCumprimentoCondutorWS
    
    ''' <summary>
    ''' ConfigurationName must match the contract named by the client endpoint in configuration. The
    ''' Namespace is the XML namespace of every operation message and is shared by all six
    ''' enumerations below.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/", ConfigurationName:="GpnCumprimentoCondutorWS.GpnCumprimentoCondutorRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnCumprimentoCondutorRNImpl
        
        ''' <summary>
        ''' Each of the six operations repeats the same ten ServiceKnownType entries: the request
        ''' types of all six operations and the response types of the four whose results carry the 1
        ''' suffix. listaProcessosCumprimentoCondutorEDResponse and listaResponse, the results of
        ''' this operation and of lista, are not listed. Empty Action and ReplyAction * mean
        ''' requests go out with an empty SOAP action and any reply action is accepted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse))>  _
        Function listaProcessosCumprimentoCondutorED(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorEDResponse
        
        ''' <summary>
        ''' lista and listaProcessosCumprimentoCondutorED are the two operations whose result types
        ''' lack the 1 suffix; both name their returned value return through MessageParameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCumprimentoCondutorWS.listaResponse
        
        ''' <summary>
        ''' Takes corrigePenaInconsistente1 and returns corrigePenaInconsistenteResponse1; its ten
        ''' known types come in another order, which the serializer ignores.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse))>  _
        Function corrigePenaInconsistente(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse1
        
        ''' <summary>
        ''' Exchanges calculaDatasCumprimentoProcesso1 for calculaDatasCumprimentoProcessoResponse1;
        ''' a SOAP fault from the service surfaces as an exception thrown from this call, not as
        ''' data in the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED))>  _
        Function calculaDatasCumprimentoProcesso(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse1
        
        ''' <summary>
        ''' Same request and response shape as the others, and like the first five operations it
        ''' names its result return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse))>  _
        Function listaDetalhesCumprimentoCondutor(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse1
        
        ''' <summary>
        ''' The only operation in this contract with no MessageParameter on its result. In
        ''' everything else it matches the others: ten known types, empty action and XmlSerializer
        ''' format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"), _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.calculaDatasCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.corrigePenaInconsistenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaDetalhesCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnCumprimentoCondutorWS.listaProcessosCumprimentoCondutorED))>  _
        Function encerraCumprimentoPena(ByVal request As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPena1) As ZALVORO.GpnCumprimentoCondutorWS.encerraCumprimentoPenaResponse1
        
    End Interface
    
    ''' <summary>
    ''' XmlSerializer reads and writes members by name in the service namespace, so
    ''' AGUARDANDO_INICIO_SUSPENSAO is sent as that exact text. Numeric values follow declaration
    ''' order from 0, so an unassigned field holds AGUARDA_EVENTO_609.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum codigoMotivoCumprimentoEnum
        
        ''' <summary>
        ''' Value 0; the digits belong to the member name and travel as text, not as a number.
        ''' </summary>
        AGUARDA_EVENTO_609
        
        AGUARDANDO_INICIO_SUSPENSAO
        
        PRAZO_INDETERMINADO
        
        OUTROS
        
        ''' <summary>
        ''' Value 4, the last member; a reply whose text matches none of these five names makes
        ''' deserialization of the whole message throw.
        ''' </summary>
        EDICAO_INICIO_SUSPENSAO
    End Enum
    
    ''' <summary>
    ''' Has 47 members numbered 0 to 46 in declaration order. Only the names cross the wire, so
    ''' inserting a member changes nothing the service sees. It does shift the numeric values of
    ''' every member after it, which matters for any code that stores or compares these as integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum codigoResultEnum
        
        ''' <summary>
        ''' Value 0 and therefore the default, so a variable of this type that was never assigned
        ''' compares equal to OK; confirm a value was actually received before treating OK as a
        ''' result.
        ''' </summary>
        OK
        
        NAO_OK
        
        ENTREGUE
        
        NAO_ENTREGUE
        
        FIM_TENTATIVAS
        
        NAO_NOTIFICAR
        
        NOTIFICAR
        
        DEFERIDO
        
        INDEFERIDO
        
        ''' <summary>
        ''' RETORNA_FLUXO_PRINCIPAL (9) and RETORNA_FLUXO (30) are separate members; the match from
        ''' wire text is on the whole name, so one is never read as the other.
        ''' </summary>
        RETORNA_FLUXO_PRINCIPAL
        
        CUMPRE_PENA
        
        NAO_AVANCA
        
        JA_POSSUI_EFEITO_SUSPENSIVO
        
        ENCERRA_PROCESSO
        
        INCLUI_EFEITO_SUSPENSIVO
        
        LIBERA_EFEITO_SUSPENSIVO
        
        AGUARDA_CONFIRMACAO
        
        CONFIRMADO
        
        EMITIR_TERMO
        
        IMPEDIR
        
        LIBERADO
        
        EXPIRADO
        
        RECOLHE_CNH
        
        ABRE_RENACH
        
        AGUARDA_SUSPENSAO
        
        EMITE_CNH
        
        ENCERRA_RENACH
        
        APROVEITA_RENACH
        
        APROVEITA_RECOLHIMENTO
        
        LIBERA_IMPEDIMENTO
        
        RETORNA_FLUXO
        
        NAO_RETORNA_FLUXO
        
        FLUXO_ALTERNATIVO
        
        LIBERA_CUMPRIMENTO
        
        DEVOLVE_CNH
        
        ARQUIVA_PROCESSO
        
        REALIZA_EXAMES
        
        AGUARDA_PRAZO_RECURSO
        
        AGUARDA_JULGAMENTO
        
        FIM_FLUXO
        
        RETORNA_INSTAURACAO
        
        AGUARDA_INFORMACAO_MEDICA
        
        VERIFICA_PRONTUARIO
        
        IMPOR_PENA
        
        GERAR_OFICIO
        
        DESISTENCIA_DEFESA
        
        ''' <summary>
        ''' Value 46, the highest; appending new members after it leaves every existing numeric
        ''' value unchanged.
        ''' </summary>
        AGUARDA_TRANSITO_JULGADO_AIT
    End Enum
    
    ''' <summary>
    ''' Three members with values 0 to 2; an unassigned field holds CUMPRIU_PENA.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum codigoSituacaoSuspensaoEnum
        
        CUMPRIU_PENA
        
        CUMPRINDO_PENA
        
        AGUARDA_CUMPRIMENTO_PENA
    End Enum
    
    ''' <summary>
    ''' Has 34 members numbered 0 to 33. Many names differ only in a suffix such as _165_A and
    ''' _165_B or _244_I to _244_V, and XmlSerializer compares the whole name case-sensitively, so
    ''' each suffix must be kept character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        DETERMINACAO_JUDICIAL
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        CANCELAMENTO_CNH_DEFINITIVA
        
        RESTRICAO_ADMINISTRATIVA
        
        MEDIDA_ADMINISTRATIVA
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        
        PENALIDADE_OUTROS_ESTADOS
        
        PROCESSO_CASSACAO_CNH
        
        ''' <summary>
        ''' DETERMINACAO_JUDICIAL_POR_CONDENACAO (8) and DETERMINACAO_JUDICIAL_OUTROS (16) are
        ''' distinct from DETERMINACAO_JUDICIAL (0) even though they share its prefix.
        ''' </summary>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        DETERMINACAO_JUDICIAL_OUTROS
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        
        ''' <summary>
        ''' The five _176_ members occupy values 28 to 32, from _176_I to _176_V.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
    
    ''' <summary>
    ''' RECOLHIMENTO_CNH is 0, APROVEITAMENTO_RECOLHIMENTO 1 and OUTRA 2; text outside these three
    ''' makes deserialization of the containing message fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum origemCumprimentoCondutorEnum
        
        RECOLHIMENTO_CNH
        
        APROVEITAMENTO_RECOLHIMENTO
        
        OUTRA
    End Enum
    
    ''' <summary>
    ''' TRANSACAO is 0, BATCH 1 and FORCADA 2; read and written by name like the other enumerations,
    ''' and a field left unassigned holds TRANSACAO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cumprimentocondutor.gpn.det.teltalix.com/")>  _
    Public Enum tipoOrigemEnum
        
        TRANSACAO
        
        BATCH
        
        FORCADA
    End Enum
    
End Namespace
