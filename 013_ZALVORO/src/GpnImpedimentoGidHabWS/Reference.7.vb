Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnImpedimentoGidHabWS
    
    ''' <summary>
    ''' A configured endpoint binds here only when its contract attribute equals
    ''' "GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl". The enums below share names with those
    ''' in GpnEventoWS, but they sit under this service's XML namespace, so they are separate .NET
    ''' types and separate XML types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/", ConfigurationName:="GpnImpedimentoGidHabWS.GpnImpedimentoGidHabRNImpl")>  _
    Public Interface GpnImpedimentoGidHabRNImpl
        
        ''' <summary>
        ''' This takes and returns nothing and lists no known types. It is still request-reply, not
        ''' one-way, so the call waits for the service to answer. The init and initResponse types
        ''' that the other operations list are body types, not parameters of this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Sub init()
        
        ''' <summary>
        ''' Every operation except init lists the same ten known types, each in its own order. The
        ''' order has no effect, but a new body type must be added to all five lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse))>  _
        Function verificaImpedimentoCassacao(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse1
        
        ''' <summary>
        ''' Unlike the other operations in this contract, this return value has no MessageParameter
        ''' name set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao))>  _
        Function confirmacaoImpedimento(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento1) As ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse1
        
        ''' <summary>
        ''' liberaLista and incluiLista take and return unnumbered types that are not among the
        ''' known types. The other calls use numbered wrappers because plain names such as libera
        ''' and inclui are already taken by known body types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse))>  _
        Function liberaLista(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.liberaLista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnImpedimentoGidHabWS.liberaListaResponse
        
        ''' <summary>
        ''' Like liberaLista, incluiLista sends its request type as it is, and no numbered wrapper
        ''' stands in between. inclui and libera, by contrast, go through inclui1 and libera1. A
        ''' caller that switches between a list call and a single call therefore builds a different
        ''' request type and reads a different reply type. This known-type list holds the same ten
        ''' entries as the other four lists in another order, so a new entry can go anywhere in it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse))>  _
        Function incluiLista(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.incluiLista) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnImpedimentoGidHabWS.incluiListaResponse
        
        ''' <summary>
        ''' inclui1 goes in and incluiResponse1 comes out. The plain inclui and incluiResponse
        ''' listed as known types are separate types, so neither can stand in for a numbered one. A
        ''' type named inclui also exists under GpnFaixaSedexWS, but it sits in a different .NET
        ''' namespace and a different service XML namespace, so code that imports both namespaces
        ''' must qualify the name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao))>  _
        Function inclui(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnImpedimentoGidHabWS.incluiResponse1
        
        ''' <summary>
        ''' libera1 goes in and liberaResponse1 comes out, while liberaLista uses its own unnumbered
        ''' types, so the two calls share no request or reply type. With an empty SOAP action, the
        ''' service picks this operation by the body element name, so the root element that libera1
        ''' produces must stay the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.libera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.init)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.initResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimentoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.liberaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.verificaImpedimentoCassacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(ZALVORO.GpnImpedimentoGidHabWS.confirmacaoImpedimento))>  _
        Function libera(ByVal request As ZALVORO.GpnImpedimentoGidHabWS.libera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnImpedimentoGidHabWS.liberaResponse1
    End Interface
    
    ''' <summary>
    ''' There are 47 members, with ordinals 0 to 46. An enum field left unset reads as 0, which is
    ''' OK, so a default-initialised result looks like success. XmlSerializer matches names exactly,
    ''' so a reply with a result name not listed here fails to deserialize instead of falling back
    ''' to a default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Enum codigoResultEnum
        
        ''' <summary>
        ''' Ordinal 0. XmlSerializer writes and reads the member name, here "OK", as the element
        ''' text. No XmlEnumAttribute is present, so renaming any member in this enum also renames
        ''' what goes over the wire.
        ''' </summary>
        OK
        
        ''' <summary>
        ''' Ordinal 1. A test such as result &lt;&gt; OK treats this member and all 45 later ones
        ''' alike, so code that wants only this value must compare against it directly.
        ''' </summary>
        NAO_OK
        
        ENTREGUE
        
        NAO_ENTREGUE
        
        FIM_TENTATIVAS
        
        NAO_NOTIFICAR
        
        NOTIFICAR
        
        ''' <summary>
        ''' Ordinal 7. The members are neither grouped nor sorted, so a numeric range between two
        ''' members has no meaning. Compare against named members instead.
        ''' </summary>
        DEFERIDO
        
        INDEFERIDO
        
        RETORNA_FLUXO_PRINCIPAL
        
        CUMPRE_PENA
        
        NAO_AVANCA
        
        JA_POSSUI_EFEITO_SUSPENSIVO
        
        ENCERRA_PROCESSO
        
        INCLUI_EFEITO_SUSPENSIVO
        
        LIBERA_EFEITO_SUSPENSIVO
        
        ''' <summary>
        ''' Ordinal 16, with CONFIRMADO at 17. Inserting a member anywhere above shifts every later
        ''' ordinal by one, so an integer stored outside this enum would then read as a different
        ''' member. New members belong at the end.
        ''' </summary>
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
        
        ''' <summary>
        ''' Ordinal 29. Its words also appear in other members, such as LIBERA_EFEITO_SUSPENSIVO at
        ''' 15, and RETORNA_FLUXO at 30 overlaps RETORNA_FLUXO_PRINCIPAL at 9 and NAO_RETORNA_FLUXO
        ''' at 31. A test on names by prefix or substring can therefore match more than one member.
        ''' </summary>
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
        ''' Ordinal 46, the highest. CType(47, codigoResultEnum) still compiles and runs, but it
        ''' yields a value with no name. Enum.IsDefined tells such values apart, and XmlSerializer
        ''' throws rather than write one.
        ''' </summary>
        AGUARDA_TRANSITO_JULGADO_AIT
    End Enum
    
    ''' <summary>
    ''' These are the same 34 names in the same order as the GpnEventoWS enum, so an Integer cast
    ''' currently maps each member to the same name. Converting by name keeps working if either list
    ''' is reordered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Ordinal 0, so a field of this type that is never assigned goes out as
        ''' DETERMINACAO_JUDICIAL. No member stands for an empty value.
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
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        DETERMINACAO_JUDICIAL_OUTROS
        
        ''' <summary>
        ''' Ordinal 17. SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B sits at 24, with the 244 and
        ''' 253 members in between. The list is therefore not sorted by the number in the name and
        ''' cannot be searched or ranged that way.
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
        ''' Ordinal 33, the last of 34. A name-based conversion such as [Enum].Parse with the source
        ''' member's ToString throws ArgumentException if the source enum gains a name this enum
        ''' lacks.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
    
    ''' <summary>
    ''' This mirrors the GpnEventoWS enum name for name. An unset field holds 0, RECOLHIMENTO_CNH.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Enum origemCumprimentoCondutorEnum
        
        ''' <summary>
        ''' Ordinal 0. Because this member is also the default, the value alone cannot show whether
        ''' someone chose RECOLHIMENTO_CNH or left the field unset.
        ''' </summary>
        RECOLHIMENTO_CNH
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        APROVEITAMENTO_RECOLHIMENTO
        
        ''' <summary>
        ''' Ordinal 2, the last. A reply carrying a name outside these three fails to deserialize
        ''' rather than landing here, so OUTRA does not catch unknown values.
        ''' </summary>
        OUTRA
    End Enum
    
    ''' <summary>
    ''' This mirrors tipoOrigemEnum in GpnEventoWS. An unset field holds 0, TRANSACAO, and only the
    ''' name is written to the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://impedimentogidhab.gpn.det.teltalix.com/")>  _
    Public Enum tipoOrigemEnum
        
        ''' <summary>
        ''' Ordinal 0, so an unassigned field cannot be told apart from an explicit TRANSACAO.
        ''' </summary>
        TRANSACAO
        
        ''' <summary>
        ''' Ordinal 1. XmlSerializer matches the name case by case, so a reply carrying "batch" or
        ''' "Batch" fails to deserialize.
        ''' </summary>
        BATCH
        
        ''' <summary>
        ''' Ordinal 2, the highest. None of the enums in this file has a Flags attribute, so members
        ''' do not combine. BATCH Or FORCADA gives 3, which has no name and cannot be serialized.
        ''' </summary>
        FORCADA
    End Enum
    
End Namespace
