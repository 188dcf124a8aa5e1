' Declares the contract of a SOAP web service and one enumeration carried in its messages. WCF
' maps each call on the interface to one request-reply exchange, sending the request object and
' returning the typed reply. Every operation serializes with XmlSerializer, so the XML
' serialization attributes on the exchanged types decide the wire format, including those on the
' enum below. The interface holds no state and needs no call order, since each of the six
' operations stands alone.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace GpnInformacaoPostalWS
    
    ''' <summary>
    ''' The XML namespace must match the one the service uses for its messages. ConfigurationName is
    ''' the string that an endpoint's contract setting in configuration must name. Renaming either
    ''' one without matching changes on the service or in the configuration breaks the connection
    ''' between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/", ConfigurationName:="GpnInformacaoPostalWS.GpnInformacaoPostalRNImpl")>  _
    Public Interface GpnInformacaoPostalRNImpl
        
        ''' <summary>
        ''' The request and reply types are not the known type of the same base name: listaAR1 goes
        ''' in, listaARResponse comes out, and listaAR is the known type. ServiceKnownType registers
        ''' ten types so the serializer can handle them wherever they appear in a message. All six
        ''' operations list the same ten in different orders, and the order has no effect.
        ''' ReplyAction "*" lets a reply with any action value be accepted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function listaAR(ByVal request As listaAR1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaARResponse
        
        ''' <summary>
        ''' Returns a type with no numeric suffix, as listaAR does. The three relatorio operations
        ''' return types ending in 1, so for example relatorioCResponse1 is a different type from
        ''' the known type relatorioCResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function relacaoNotificaoesSemRetornoFinal(ByVal request As relacaoNotificaoesSemRetornoFinal1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> relacaoNotificaoesSemRetornoFinalResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes this operation's messages follow XmlSerializer rules. The
        ''' default data-contract serializer would ignore XmlTypeAttribute, such as the one on the
        ''' enum below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function relatorioC(ByVal request As relatorioC1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> relatorioCResponse1
        
        ''' <summary>
        ''' Takes relatorioB1 and returns relatorioBResponse1. Each operation carries its own copy
        ''' of the known-type list. A new known type must therefore be added here and to the other
        ''' five.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function relatorioB(ByVal request As relatorioB1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> relatorioBResponse1
        
        ''' <summary>
        ''' This list starts with relatorioBResponse and puts listaAR sixth, yet it holds the same
        ''' ten types as the others. Compare these lists as sets, not by position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function relatorioA(ByVal request As relatorioA1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> relatorioAResponse1
        
        ''' <summary>
        ''' Unlike the other five operations, this one has no MessageParameterAttribute on its
        ''' return value, so its reply is not given the name "return". Aligning the naming means
        ''' editing each operation separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioCResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaAR)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relacaoNotificaoesSemRetornoFinal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioC)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioBResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioA)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatorioAResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEct)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(relatoriosEctResponse))>  _
        Function relatoriosEct(ByVal request As relatoriosEct1) As relatoriosEctResponse1
    End Interface
    
    ''' <summary>
    ''' Serializable, and mapped to an XML type in the service namespace. Its members have no
    ''' XmlEnumAttribute, so XmlSerializer writes and reads each value as the member's name text.
    ''' Renaming a member changes the wire value, and reading text that matches no member makes
    ''' deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://informacaopostal.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Members take implicit integer values in declaration order starting at zero, so this one
        ''' is 0 and the last of the 34 is 33. Inserting or reordering members shifts the numbers of
        ''' all later ones. That matters wherever the value is stored or compared as an integer,
        ''' though not in the XML, which uses names.
        ''' </summary>
        DETERMINACAO_JUDICIAL
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        CANCELAMENTO_CNH_DEFINITIVA
        
        RESTRICAO_ADMINISTRATIVA
        
        MEDIDA_ADMINISTRATIVA
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        
        PENALIDADE_OUTROS_ESTADOS
        
        PROCESSO_CASSACAO_CNH
        
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        
        ''' <summary>
        ''' Worked example: counting from the first member at 0, this is the tenth member, so its
        ''' integer value is 9. XmlSerializer still sends it as its full name text.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        DETERMINACAO_JUDICIAL_OUTROS
        
        ''' <summary>
        ''' Value 17. The suffix after INFRACAO is part of the member name, and so part of the XML
        ''' text exchanged with the service. Its letters, digits, underscores and case must match
        ''' exactly.
        ''' </summary>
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
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        
        ''' <summary>
        ''' Last member, value 33. Appending new members after it leaves every existing integer
        ''' value unchanged, while inserting them earlier does not.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
End Namespace
