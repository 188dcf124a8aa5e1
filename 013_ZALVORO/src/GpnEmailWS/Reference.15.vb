' Declares a contract of five synchronous e-mail operations and four enums in one XML namespace.
' Each operation lists the same eleven known types in a different order and uses XmlSerializer.
' Request and reply bodies, including any enum value they hold, therefore travel as XML text
' matched by member name. Numeric enum values never reach the wire; they matter only for casts,
' comparisons and ranges inside the program. adicionaAnexosEmail, consultaEmailCredenciadoKGID200
' and carregarEmail mark their return value with MessageParameter "return", while
' enviarEmailPorTipo and enviarEmail do not.
Option Strict On
Option Explicit On


Namespace GpnEmailWS
    
    ''' <summary>
    ''' Channels and clients find their endpoint configuration by this ConfigurationName, so it must
    ''' stay equal to the contract name used in the configuration file. The Namespace sets the XML
    ''' namespace of the operations' messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="GpnEmailWS.GpnEmailRNImpl", [Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Interface GpnEmailRNImpl
        
        ''' <summary>
        ''' An empty Action with ReplyAction "*" means the reply's action is not checked. The eleven
        ''' ServiceKnownType entries add the listed request and response types to the serializer's
        ''' set. Each operation below repeats the same eleven, so a type added for one operation
        ''' belongs in every list to keep them identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmailResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function adicionaAnexosEmail(ByVal request As ZALVORO.GpnEmailWS.adicionaAnexosEmail1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEmailWS.adicionaAnexosEmailResponse1
        
        ''' <summary>
        ''' Has the same known-type set as adicionaAnexosEmail. It takes one request object and
        ''' returns only once the reply arrives, since the contract declares no asynchronous form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmailResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function enviarEmailPorTipo(ByVal request As ZALVORO.GpnEmailWS.enviarEmailPorTipo1) As ZALVORO.GpnEmailWS.enviarEmailPorTipoResponse1
        
        ''' <summary>
        ''' Declared like enviarEmailPorTipo: synchronous, with the same eleven known types and the
        ''' XmlSerializer format. A fault reply from the service reaches the caller as an exception
        ''' thrown by this call, not as a returned value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmailResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function enviarEmail(ByVal request As ZALVORO.GpnEmailWS.enviarEmail1) As ZALVORO.GpnEmailWS.enviarEmailResponse1
        
        ''' <summary>
        ''' No Name is set on OperationContract, so the method name becomes the operation name on
        ''' the wire as it stands. Renaming the method renames the operation, and the service would
        ''' no longer match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200Response)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmailResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaEmailCredenciadoKGID200(ByVal request As ZALVORO.GpnEmailWS.consultaEmailCredenciadoKGID2001) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEmailWS.consultaEmailCredenciadoKGID200Response1
        
        ''' <summary>
        ''' Last of the five operations. Its known types are the same eleven entries as the others,
        ''' so the serializer's type set does not depend on which operation is invoked first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipo)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(carregarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(adicionaAnexosEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailPorTipoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmail)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(enviarEmailResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaEmailCredenciadoKGID200Response)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function carregarEmail(ByVal request As ZALVORO.GpnEmailWS.carregarEmail1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnEmailWS.carregarEmailResponse1
    End Interface
    
    ''' <summary>
    ''' Has nineteen members, 0 to 18, with no gaps. CURSO_ and PROVA_ members with matching
    ''' suffixes sit next to each other by number, such as 15 and 16 or 17 and 18. The type links
    ''' nothing, though, and the serializer sees only names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        
        ''' <summary>
        ''' Zero is the default value, so a field of this type that was never assigned reads as
        ''' EXAME_MEDICO rather than as absent.
        ''' </summary>
        EXAME_MEDICO = 0
        
        EXAME_MEDICO_CALMETEC = 1
        
        EXAME_MEDICO_CETRAN = 2
        
        AVALIACAO_PSICOLOGICA = 3
        
        AVALIACAO_PSICOLOGICA_CALMETEC = 4
        
        AVALIACAO_PSICOLOGICA_CETRAN = 5
        
        CURSO_TEORICO_FORMACAO = 6
        
        PROVA_TEORICA_FORMACAO = 7
        
        CURSO_ATUALIZACAO = 8
        
        CURSO_TEORICO_ATUALIZACAO = 9
        
        PROVA_TEORICA_ATUALIZACAO = 10
        
        APROVEITAMENTO = 11
        
        CURSO_RECICLAGEM = 12
        
        CURSO_TEORICO_RECICLAGEM = 13
        
        PROVA_TEORICA_RECICLAGEM = 14
        
        CURSO_PRATICO_2_RODAS = 15
        
        PROVA_PRATICA_2_RODAS = 16
        
        CURSO_PRATICO_4_RODAS = 17
        
        PROVA_PRATICA_4_RODAS = 18
    End Enum
    
    ''' <summary>
    ''' This is the third copy of this member list in this document. It is kept apart from the
    ''' GpnEditalWS and GpnEfeitoSuspensivoWS enums by its XML namespace. A new code from the
    ''' service must therefore be added to each copy whose service can send it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' As in the other copies, DETERMINACAO_JUDICIAL is zero and so is the value of any
        ''' unassigned field of this type.
        ''' </summary>
        DETERMINACAO_JUDICIAL = 0
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS = 1
        
        CANCELAMENTO_CNH_DEFINITIVA = 2
        
        RESTRICAO_ADMINISTRATIVA = 3
        
        MEDIDA_ADMINISTRATIVA = 4
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO = 5
        
        PENALIDADE_OUTROS_ESTADOS = 6
        
        PROCESSO_CASSACAO_CNH = 7
        
        DETERMINACAO_JUDICIAL_POR_CONDENACAO = 8
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE = 9
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173 = 10
        
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162 = 11
        
        CASSACAO_DIREITO_DIRIGIR_MANUAL = 12
        
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA = 13
        
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE = 14
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210 = 15
        
        DETERMINACAO_JUDICIAL_OUTROS = 16
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A = 17
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I = 18
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II = 19
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III = 20
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV = 21
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V = 22
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A = 23
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B = 24
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170 = 25
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174 = 26
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175 = 27
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I = 28
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II = 29
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III = 30
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV = 31
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V = 32
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191 = 33
    End Enum
    
    ''' <summary>
    ''' Each name carries a lower and an upper bound, but the stored numbers are only positions 0 to
    ''' 10, and nothing here maps an eight-digit value to a member. By the names, 95500000 lies
    ''' between 95000000 and 95999999. That is DE_95000000_ATE_95999999, stored as 6 and sent as its
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Enum faixaCepEnum
        
        ''' <summary>
        ''' The bounds in the names are adjacent, with no gaps or overlaps. Each upper bound plus
        ''' one is the next lower bound, for example 90599999 then 90600000, and 91299999 then
        ''' 91300000. By the names, values below 90000000 have no member.
        ''' </summary>
        DE_90000000_ATE_90599999 = 0
        
        DE_90600000_ATE_91299999 = 1
        
        DE_91300000_ATE_91999999 = 2
        
        DE_92000000_ATE_92999999 = 3
        
        DE_93000000_ATE_93999999 = 4
        
        DE_94000000_ATE_94999999 = 5
        
        DE_95000000_ATE_95999999 = 6
        
        DE_96000000_ATE_96999999 = 7
        
        DE_97000000_ATE_97999999 = 8
        
        DE_98000000_ATE_98999999 = 9
        
        ''' <summary>
        ''' The last range reaches 99999999, the largest eight-digit number. So by the names, any
        ''' eight-digit value from 90000000 up falls into exactly one of the eleven members.
        ''' </summary>
        DE_99000000_ATE_99999999 = 10
    End Enum
    
    ''' <summary>
    ''' Letter and e-mail text kinds, sent on the wire by name. The EMAIL_ members are not grouped
    ''' by number: they are 31, 32, 55 to 58, 66, 67 and 72, mixed in with OFICIO_ ones. A numeric
    ''' range therefore does not select one family; test the name prefix instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://email.gpn.det.teltalix.com/")>  _
    Public Enum tipoTextoEnum
        
        ''' <summary>
        ''' Zero is the default value, so a field of this type that was never assigned holds
        ''' CABECALHO.
        ''' </summary>
        CABECALHO = 0
        
        CORPO = 1
        
        RODAPE = 2
        
        AVISO_CORREIO = 3
        
        OBSERVACAO = 4
        
        OFICIO_IDENTIFICACAO = 5
        
        OFICIO_DETALHES_PROC_AUTOM = 6
        
        OFICIO_DETALHES_PROC_MANUAL = 7
        
        OFICIO_IMPEDIMENTO_ATUAL = 8
        
        OFICIO_IMPEDIMENTO_PASSADO = 9
        
        OFICIO_CUMPRIMENTO_CUMPRINDO = 10
        
        OFICIO_CUMPRIMENTO_AGUARDANDO = 11
        
        OFICIO_SUSPENSO_ENCERRADO = 12
        
        OFICIO_PROCESSOS_OUTROS = 13
        
        OFICIO_162II = 14
        
        OFICIO_SOLICITACAO_GERAL = 15
        
        OFICIO_SOLICITACAO_COPIA_AIT = 16
        
        OFICIO_SOLICITACAO_DE_DADOS_AO_JUIZO = 17
        
        OFICIO_DEVOLUCAO_CNH = 18
        
        OFICIO_CIDADAO_NAO_HABILITADO = 19
        
        OFICIO_CONDUTOR_COM_PSDD_ENCERRADO = 20
        
        OFICIO_CONDUTOR_NAO_POSSUI_PSDD = 21
        
        OFICIO_REDIRECIONAMENTO_CONDUTOR_OUTRA_UF = 22
        
        OFICIO_SOLICITACAO_DADOS_COMPL_COND_NAO_LOCALIZADO = 23
        
        OFICIO_CONDUTOR_DET_JUD_DEVOLUCAO_CNH = 24
        
        OFICIO_CONDUTOR_DET_JUD_CAUTELAR_PARAGRAFO_2 = 25
        
        OFICIO_CONDUTOR_DET_JUD_SEM_RECOLHIMENTO = 26
        
        OFICIO_CONDUTOR_DET_JUD_COM_RECOLHIMENTO = 27
        
        OFICIO_CONDUTOR_DET_JUD_CONDENACAO_SEM_RECOLHIMENTO = 28
        
        OFICIO_CONDUTOR_DET_JUD_CONDENACAO_COM_RECOLHIMENTO = 29
        
        OFICIO_CONDUTOR_DET_JUD_CONDENACAO_DEVOLUCAO_CNH = 30
        
        EMAIL_CPM_ORGAO_ORIGEM = 31
        
        EMAIL_CPM_CFCFUND = 32
        
        OFICIO_DETJUD_COND_COM_RECOLHIMENTO_CNH = 33
        
        OFICIO_DETJUD_COND_SEM_RECOLHIMENTO_CNH = 34
        
        OFICIO_DETJUD_COND_COM_RECOLHIMENTO_DEVOLUCAO_CNH_JUIZO = 35
        
        OFICIO_DETJUD_COND_CUMPRIDA_JUIZO = 36
        
        OFICIO_DETJUD_SUSPENSAO_COM_RECOLHIMENTO_CNH = 37
        
        OFICIO_DETJUD_SUSPENSAO_SEM_RECOLHIMENTO_CNH = 38
        
        OFICIO_DETJUD_SUSPENSAO_RECICLAGEM = 39
        
        OFICIO_DETJUD_SUSPENSAO_CUMPRIDA_JUIZO = 40
        
        OFICIO_DETJUD_SUSPENSAO_COM_RECOLHIMENTO_DEVOLUCAO_CNH_JUIZO = 41
        
        OFICIO_DETJUD_CAUTELAR_COM_RECOLHIMENTO_CNH = 42
        
        OFICIO_DETJUD_CAUTELAR_SEM_RECOLHIMENTO_CNH = 43
        
        OFICIO_DETJUD_CAUTELAR_RECICLAGEM = 44
        
        OFICIO_DETJUD_CAUTELAR_CUMPRIDA_JUIZO = 45
        
        OFICIO_DETJUD_CAUTELAR_REVOGADA = 46
        
        OFICIO_DETJUD_PROCESSO_ENCERRADO = 47
        
        OFICIO_DETJUD_SOMENTE_RECICLAGEM = 48
        
        OFICIO_DETJUD_IMPEDIMENTO_CIDADAO_NAO_HABILITADO = 49
        
        OFICIO_DETJUD_IMPEDIMENTO_LIBERADO = 50
        
        OFICIO_DETJUD_CONDUTOR_OUTRA_UF = 51
        
        OFICIO_DETJUD_DADOS_COMPLEMENTARES = 52
        
        OFICIO_DETJUD_CASSACAO = 53
        
        OFICIO_DETJUD_DENATRAN = 54
        
        EMAIL_CPM_ORGAO_ORIGEM_CNH_VENCIDA = 55
        
        EMAIL_CPM_ORGAO_ORIGEM_SEM_INF_MEDICA = 56
        
        EMAIL_CPM_ORGAO_ORIGEM_CID_JA_OBSERVADO = 57
        
        EMAIL_CPM_ORGAO_ORIGEM_CNH_INVALIDA = 58
        
        ''' <summary>
        ''' The members from 59 to 65 all share the OFICIO_MED_ADM_ prefix and are contiguous, so
        ''' unlike the EMAIL_ ones they can be tested as the range 59 to 65. Each name's spelling is
        ''' what crosses the wire, so it must stay exactly as the service writes it, letter for
        ''' letter.
        ''' </summary>
        OFICIO_MED_ADM_BENEFFICIO_PREV_APTO = 59
        
        OFICIO_MED_ADM_BENEFFICIO_PREV_APTO_RESTRICOES = 60
        
        OFICIO_MED_ADM_BENEFFICIO_PREV_INAPTO = 61
        
        OFICIO_MED_ADM_DECISAO_JUDICIAL_APTO = 62
        
        OFICIO_MED_ADM_DECISAO_JUDICIAL_APTO_RESTRICOES = 63
        
        OFICIO_MED_ADM_DECISAO_JUDICIAL_INAPTO = 64
        
        OFICIO_MED_ADM_DENUNCIA = 65
        
        EMAIL_CPM_ORGAO_ORIGEM_CONDUTOR_MORTO = 66
        
        EMAIL_CPM_ORGAO_ORIGEM_DECISAO_JUDICIAL = 67
        
        NOTIFICACAO_DET_JUD_ADIMPLEMENTO = 68
        
        OFICIO_DETJUD_DENATRAN_OL = 69
        
        ''' <summary>
        ''' A new kind from the service cannot be read until it is added here under the same name.
        ''' </summary>
        OFICIO_DETJUD_OBITO = 70
        
        ''' <summary>
        ''' The only member with the CARTA_ prefix. Its name contains EMAIL but does not start with
        ''' EMAIL_, so a StartsWith("EMAIL_") test leaves it out, while a Contains("EMAIL") test
        ''' takes it in.
        ''' </summary>
        CARTA_EMAIL_CREDENCIADO = 71
        
        ''' <summary>
        ''' The highest value, 72. The members run from 0 to 72 with no gaps, 73 in all, and
        ''' Enum.GetValues returns them in numeric order, so a loop over the type sees this member
        ''' last.
        ''' </summary>
        EMAIL_ORGAO_ORIGEM = 72
    End Enum
    
End Namespace
