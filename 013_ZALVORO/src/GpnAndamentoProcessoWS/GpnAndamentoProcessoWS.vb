Option Explicit On
Option Strict On
Option Infer Off

Imports System.ServiceModel

Namespace GpnAndamentoProcessoWS
    
    ''' <summary>
    ''' Stage codes: nineteen members numbered 0 to 18 in declaration order, where the numbers only
    ''' have meaning inside this program. The XmlSerializer reads and writes the member names, so
    ''' their exact spelling, including suffixes such as CALMETEC, CETRAN and the wheel counts, is
    ''' part of the exchanged format. A stage name in a reply that has no member here makes
    ''' deserialization throw. The default value 0 is EXAME_MEDICO, so an unset field looks exactly
    ''' like a real medical-exam stage. The XmlType namespace ties the enum to the service's schema.
    ''' New members are best appended so that stored or cast integers keep their meaning.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Enum codigoEtapaKGID602Enum
        
        '''<remarks/>
        EXAME_MEDICO = 0
        
        '''<remarks/>
        EXAME_MEDICO_CALMETEC = 1
        
        '''<remarks/>
        EXAME_MEDICO_CETRAN = 2
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA = 3
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA_CALMETEC = 4
        
        '''<remarks/>
        AVALIACAO_PSICOLOGICA_CETRAN = 5
        
        '''<remarks/>
        CURSO_TEORICO_FORMACAO = 6
        
        '''<remarks/>
        PROVA_TEORICA_FORMACAO = 7
        
        '''<remarks/>
        CURSO_ATUALIZACAO = 8
        
        '''<remarks/>
        CURSO_TEORICO_ATUALIZACAO = 9
        
        '''<remarks/>
        PROVA_TEORICA_ATUALIZACAO = 10
        
        '''<remarks/>
        APROVEITAMENTO = 11
        
        '''<remarks/>
        CURSO_RECICLAGEM = 12
        
        '''<remarks/>
        CURSO_TEORICO_RECICLAGEM = 13
        
        '''<remarks/>
        PROVA_TEORICA_RECICLAGEM = 14
        
        '''<remarks/>
        CURSO_PRATICO_2_RODAS = 15
        
        '''<remarks/>
        PROVA_PRATICA_2_RODAS = 16
        
        '''<remarks/>
        CURSO_PRATICO_4_RODAS = 17
        
        '''<remarks/>
        PROVA_PRATICA_4_RODAS = 18
    End Enum
    
    ''' <summary>
    ''' Restart kinds. The same rules as the other enums apply: the XmlSerializer exchanges the
    ''' member names, so spelling is part of the contract, and a name the service sends that is
    ''' missing here makes the reply fail to deserialize. The numbers 0 to 4 follow declaration
    ''' order and are local only. The default 0 is EFEITO_SUSPENSIVO, so an unset value cannot be
    ''' told apart from a real suspensive-effect restart. A new member is best appended so that
    ''' existing integer values keep their meaning.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Enum tipoReinicioEnum
        
        '''<remarks/>
        EFEITO_SUSPENSIVO = 0
        
        '''<remarks/>
        ENCERRAMENTO = 1
        
        '''<remarks/>
        REAVALIACAO_DE_INFRACOES = 2
        
        '''<remarks/>
        OBITO_AUTOMATICO = 3
        
        '''<remarks/>
        REAVALIACAO_DE_PROCESSOS_VINCULADOS = 4
    End Enum
    
    ''' <summary>
    ''' Penalty process type codes, 34 members numbered 0 to 33 in declaration order. The list is
    ''' neither alphabetical nor grouped by name: for example, DETERMINACAO_JUDICIAL_OUTROS at 16
    ''' sits well after DETERMINACAO_JUDICIAL_POR_CONDENACAO at 8. So the numbers cannot be inferred
    ''' from the names. The wire format uses the member names, so the exact spelling, including the
    ''' numeric suffixes, has to stay as the service sends it. An unknown name in a reply makes
    ''' deserialization throw. The default value 0 is DETERMINACAO_JUDICIAL, so an uninitialized
    ''' value reads and serializes as that type. New members go at the end to keep the existing
    ''' numbers 0 to 33 stable for any code that casts or stores them as integers.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlType([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL = 0
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS = 1
        
        '''<remarks/>
        CANCELAMENTO_CNH_DEFINITIVA = 2
        
        '''<remarks/>
        RESTRICAO_ADMINISTRATIVA = 3
        
        '''<remarks/>
        MEDIDA_ADMINISTRATIVA = 4
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO = 5
        
        '''<remarks/>
        PENALIDADE_OUTROS_ESTADOS = 6
        
        '''<remarks/>
        PROCESSO_CASSACAO_CNH = 7
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO = 8
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE = 9
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173 = 10
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162 = 11
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_MANUAL = 12
        
        '''<remarks/>
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA = 13
        
        '''<remarks/>
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE = 14
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210 = 15
        
        '''<remarks/>
        DETERMINACAO_JUDICIAL_OUTROS = 16
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A = 17
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I = 18
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II = 19
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III = 20
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV = 21
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V = 22
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A = 23
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B = 24
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170 = 25
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174 = 26
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175 = 27
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I = 28
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II = 29
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III = 30
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV = 31
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V = 32
        
        '''<remarks/>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191 = 33
    End Enum
    
    ''' <summary>
    ''' Client-side service contract for the process-progress operations, used through a WCF channel
    ''' or client class. ConfigurationName is the string that the endpoint's contract setting in the
    ''' configuration file must match, so renaming the interface leaves endpoint lookup intact but
    ''' changing this string breaks it. Every operation uses XmlSerializerFormat, so the XML element
    ''' names and namespaces come from XmlSerializer rules. Action is empty and ReplyAction is "*",
    ''' so the service has to dispatch on the body element and any reply action is accepted. The
    ''' ServiceKnownType lists register the wrapper types with the serializer, and their order has
    ''' no effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://andamentoprocesso.gpn.det.teltalix.com/", ConfigurationName:="GpnAndamentoProcessoWS.GpnAndamentoProcessoRNImpl")>  _
    Public Interface GpnAndamentoProcessoRNImpl
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse))>  _
        Function cancelaAndamentoLista(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoLista) As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse))>  _
        Function consultaAndamentoReinicio(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio))>  _
        Function cancelaAndamento(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento1) As ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento))>  _
        Function lista(ByVal request As ZALVORO.GpnAndamentoProcessoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAndamentoProcessoWS.listaResponse
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init))>  _
        Sub init()
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse))>  _
        Function cancelaTodosAndamentosDoProcesso(ByVal request As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso1) As ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse))>  _
        Function consultaAndamentoAtual(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED))>  _
        Function alteraDataEventoDoAndamento(ByVal request As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento1) As ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse1
        
        '''<remarks/>
        <System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse))>  _
        Function consultaOrigemReinicio(ByVal request As ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse1
        
        '''<remarks/>
        <System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoAtual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoListaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaOrigemReinicioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicio)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.consultaAndamentoReinicioResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaTodosAndamentosDoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.alteraDataEventoDoAndamentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnAndamentoProcessoWS.cancelaAndamento))>  _
        Function alteraAndamentoManualmente(ByVal request As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmente1) As ZALVORO.GpnAndamentoProcessoWS.alteraAndamentoManualmenteResponse1
        
    End Interface
    
End Namespace
