' Declares client-side types for several SOAP services: enums that XmlSerializer reads and writes
' as text in the namespace named on each XmlTypeAttribute, and WCF service-contract interfaces
' whose operations each take one request message type and return one response type under
' XmlSerializerFormat. Each operation lists its contract's request and response types as
' ServiceKnownType, so the serializer is prepared for every message shape of that contract
' whichever operation runs. Enum fields in a reply are mapped back from element text to the member
' whose name matches exactly. Option Strict Off permits implicit narrowing and late binding here,
' while Option Explicit On still requires declarations.
Option Strict Off
Option Explicit On

Namespace GpnJulgamentoWS
    
    ''' <summary>
    ''' Codes in the julgamento XML namespace. There is no XmlEnumAttribute, so XmlSerializer writes
    ''' each member as its exact name, and the member names are the wire contract: renaming one
    ''' changes what is sent and what is accepted. Members take implicit values 0 through 18 in
    ''' declaration order. Inserting a member in the middle shifts the integer of every later
    ''' member, though the XML stays the same. Reply text that matches no member makes
    ''' deserialization throw instead of producing a default.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        
        ''' <summary>
        ''' Holds 0, which is also what any unassigned field or variable of this type contains, so
        ''' code cannot tell an unset value from a real EXAME_MEDICO by the value alone.
        ''' </summary>
        EXAME_MEDICO
        
        ''' <summary>
        ''' The _CALMETEC and _CETRAN variants are separate wire values. A reply carrying one of them
        ''' maps only to that member, never to the plain EXAME_MEDICO above.
        ''' </summary>
        EXAME_MEDICO_CALMETEC
        
        ''' <summary>
        ''' Holds 2, so the three EXAME_MEDICO forms occupy 0 to 2 in a row. Any code that tests
        ''' these by numeric range depends on this order staying as it is.
        ''' </summary>
        EXAME_MEDICO_CETRAN
        
        ''' <summary>
        ''' Holds 3 and begins a second trio that repeats the plain, _CALMETEC, _CETRAN pattern
        ''' above, taking 3, 4 and 5.
        ''' </summary>
        AVALIACAO_PSICOLOGICA
        
        ''' <summary>
        ''' Holds 4. The suffix makes it a separate wire value, so text with the suffix never
        ''' matches the plain AVALIACAO_PSICOLOGICA member.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CALMETEC
        
        ''' <summary>
        ''' Holds 5, the last of the suffixed variants. Every member after this one has neither
        ''' suffix.
        ''' </summary>
        AVALIACAO_PSICOLOGICA_CETRAN
        
        ''' <summary>
        ''' Holds 6. The FORMACAO group is only this member and the next one, at 6 and 7, with no
        ''' standalone CURSO_FORMACAO member, unlike the ATUALIZACAO and RECICLAGEM groups below.
        ''' </summary>
        CURSO_TEORICO_FORMACAO
        
        ''' <summary>
        ''' Holds 7 and ends the FORMACAO pair. The next member starts the ATUALIZACAO group at 8.
        ''' </summary>
        PROVA_TEORICA_FORMACAO
        
        ''' <summary>
        ''' Holds 8. The ATUALIZACAO group spans 8 to 10 and mirrors the RECICLAGEM group at 12 to
        ''' 14 member for member, so within each group the offsets match: 8 and 12, 9 and 13, 10 and
        ''' 14.
        ''' </summary>
        CURSO_ATUALIZACAO
        
        ''' <summary>
        ''' Holds 9. Its wire text differs from CURSO_ATUALIZACAO above, and the serializer matches
        ''' whole names only, so each maps only to itself.
        ''' </summary>
        CURSO_TEORICO_ATUALIZACAO
        
        ''' <summary>
        ''' Holds 10 and closes the ATUALIZACAO group.
        ''' </summary>
        PROVA_TEORICA_ATUALIZACAO
        
        ''' <summary>
        ''' Holds 11 and stands alone between the ATUALIZACAO and RECICLAGEM groups. Moving it would
        ''' renumber every member after it.
        ''' </summary>
        APROVEITAMENTO
        
        ''' <summary>
        ''' Holds 12, the first of the RECICLAGEM group that runs to 14.
        ''' </summary>
        CURSO_RECICLAGEM
        
        ''' <summary>
        ''' Holds 13, the middle of the RECICLAGEM group.
        ''' </summary>
        CURSO_TEORICO_RECICLAGEM
        
        ''' <summary>
        ''' Holds 14. The practical members that follow begin at 15.
        ''' </summary>
        PROVA_TEORICA_RECICLAGEM
        
        ''' <summary>
        ''' Holds 15. The practical members alternate CURSO then PROVA, first for 2_RODAS at 15 and
        ''' 16, then for 4_RODAS at 17 and 18.
        ''' </summary>
        CURSO_PRATICO_2_RODAS
        
        ''' <summary>
        ''' Holds 16. The digit inside the name is legal because the identifier starts with a
        ''' letter, and the full name, digit included, is the XML text.
        ''' </summary>
        PROVA_PRATICA_2_RODAS
        
        ''' <summary>
        ''' Holds 17, the first of the 4_RODAS pair.
        ''' </summary>
        CURSO_PRATICO_4_RODAS
        
        ''' <summary>
        ''' Holds 18, the highest value. An integer above 18 can still be cast to this type at run
        ''' time, but it has no member name, and XmlSerializer refuses to write such a value.
        ''' </summary>
        PROVA_PRATICA_4_RODAS
    End Enum
    
    ''' <summary>
    ''' Codes in the julgamento XML namespace, with 34 members holding implicit values 0 through 33.
    ''' The GpnManutencaoWS enum of the same name has the same names in the same order, so today
    ''' each integer means the same member in both. Adding, removing or moving a member here without
    ''' the same edit there breaks any conversion that goes through the integer. Converting by name
    ''' with [Enum].Parse keeps working as long as the names match.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://julgamento.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Holds 0, so it is also what an unassigned field of this type reads as.
        ''' </summary>
        DETERMINACAO_JUDICIAL
        
        ''' <summary>
        ''' Holds 1.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        ''' <summary>
        ''' Holds 2.
        ''' </summary>
        CANCELAMENTO_CNH_DEFINITIVA
        
        ''' <summary>
        ''' Holds 3. This member and MEDIDA_ADMINISTRATIVA below share a suffix but are distinct
        ''' wire values.
        ''' </summary>
        RESTRICAO_ADMINISTRATIVA
        
        ''' <summary>
        ''' Holds 4.
        ''' </summary>
        MEDIDA_ADMINISTRATIVA
        
        ''' <summary>
        ''' Holds 5. This unsuffixed form is separate from every suffixed
        ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ member, and the serializer matches whole names,
        ''' so a shared prefix never selects it.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        
        ''' <summary>
        ''' Holds 6.
        ''' </summary>
        PENALIDADE_OUTROS_ESTADOS
        
        ''' <summary>
        ''' Holds 7. It has a different prefix from the CASSACAO_DIREITO_DIRIGIR members at 11 to
        ''' 13.
        ''' </summary>
        PROCESSO_CASSACAO_CNH
        
        ''' <summary>
        ''' Holds 8. The DETERMINACAO_JUDICIAL names sit at 0, 8 and 16, so they do not form a
        ''' numeric range.
        ''' </summary>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        
        ''' <summary>
        ''' Holds 9.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        ''' <summary>
        ''' Holds 10. Article suffixes appear in two spellings in this enum, with ARTIGO_ here and
        ''' bare numbers such as _165_A further down, and each is matched exactly as written.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        ''' <summary>
        ''' Holds 11. This member and the two after it, 11 to 13, all begin with
        ''' CASSACAO_DIREITO_DIRIGIR.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        ''' <summary>
        ''' Holds 12.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        ''' <summary>
        ''' Holds 13, the last of the CASSACAO_DIREITO_DIRIGIR members.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        ''' <summary>
        ''' Holds 14.
        ''' </summary>
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        ''' <summary>
        ''' Holds 15, the last member that uses the ARTIGO_ spelling.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        ''' <summary>
        ''' Holds 16.
        ''' </summary>
        DETERMINACAO_JUDICIAL_OUTROS
        
        ''' <summary>
        ''' Holds 17. Every member from here to the end carries a bare article-number suffix.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        
        ''' <summary>
        ''' Holds 19.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        
        ''' <summary>
        ''' Holds 20.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        
        ''' <summary>
        ''' Holds 21.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        
        ''' <summary>
        ''' Holds 22, the end of the 244 run.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        
        ''' <summary>
        ''' Holds 23. Article 253 sits between 244 and 165, so the article numbers are not sorted,
        ''' and each integer comes from position alone.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        
        ''' <summary>
        ''' Holds 24. It is placed apart from 165_A at 17, so the two letters of article 165 are not
        ''' consecutive values.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        
        ''' <summary>
        ''' Holds 25.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        
        ''' <summary>
        ''' Holds 26.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        
        ''' <summary>
        ''' Holds 27.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        
        ''' <summary>
        ''' Holds 29.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        
        ''' <summary>
        ''' Holds 30.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        
        ''' <summary>
        ''' Holds 31.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        
        ''' <summary>
        ''' Holds 32, the end of the 176 run.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        
        ''' <summary>
        ''' Holds 33, the highest value. An integer above 33 cast into this type has no name, and
        ''' XmlSerializer rejects it when writing.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
End Namespace

Namespace GpnManutencaoWS
    
    ''' <summary>
    ''' Has the same 34 names in the same order as the julgamento enum of this name, with values 0
    ''' through 33, but is tagged with the manutencao XML namespace. XmlSerializer therefore treats
    ''' it as a different type, and a value of one type needs an explicit conversion to fit a field
    ''' of the other. A conversion through CType or the underlying Integer gives the matching member
    ''' only while both lists stay aligned. A conversion through the name survives reordering but
    ''' not renaming.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum
        
        ''' <summary>
        ''' Holds 0, matching DETERMINACAO_JUDICIAL in the julgamento enum, and is the value of any
        ''' unassigned field of this type.
        ''' </summary>
        DETERMINACAO_JUDICIAL
        
        ''' <summary>
        ''' Holds 1, as in the julgamento enum.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS
        
        ''' <summary>
        ''' Holds 2.
        ''' </summary>
        CANCELAMENTO_CNH_DEFINITIVA
        
        ''' <summary>
        ''' Holds 3.
        ''' </summary>
        RESTRICAO_ADMINISTRATIVA
        
        ''' <summary>
        ''' Holds 4.
        ''' </summary>
        MEDIDA_ADMINISTRATIVA
        
        ''' <summary>
        ''' Holds 5. It is the unsuffixed form, which is distinct from every suffixed infraction
        ''' member.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO
        
        ''' <summary>
        ''' Holds 6.
        ''' </summary>
        PENALIDADE_OUTROS_ESTADOS
        
        ''' <summary>
        ''' Holds 7.
        ''' </summary>
        PROCESSO_CASSACAO_CNH
        
        ''' <summary>
        ''' Holds 8.
        ''' </summary>
        DETERMINACAO_JUDICIAL_POR_CONDENACAO
        
        ''' <summary>
        ''' Holds 9.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_EXCESSO_VELOCIDADE
        
        ''' <summary>
        ''' Holds 10, the first member with the ARTIGO_ spelling.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_173
        
        ''' <summary>
        ''' Holds 11.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_162
        
        ''' <summary>
        ''' Holds 12.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_MANUAL
        
        ''' <summary>
        ''' Holds 13.
        ''' </summary>
        CASSACAO_DIREITO_DIRIGIR_REINCIDENCIA
        
        ''' <summary>
        ''' Holds 14.
        ''' </summary>
        CONDUTOR_ENVOLVIDO_EM_ACIDENTE_GRAVE
        
        ''' <summary>
        ''' Holds 15.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_ARTIGO_210
        
        ''' <summary>
        ''' Holds 16.
        ''' </summary>
        DETERMINACAO_JUDICIAL_OUTROS
        
        ''' <summary>
        ''' Holds 17, where the bare article-number suffixes begin, as in the julgamento enum.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_A
        
        ''' <summary>
        ''' Holds 18, the first of the 244 run from 18 to 22.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_I
        
        ''' <summary>
        ''' Holds 19.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_II
        
        ''' <summary>
        ''' Holds 20.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_III
        
        ''' <summary>
        ''' Holds 21.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_IV
        
        ''' <summary>
        ''' Holds 22.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_244_V
        
        ''' <summary>
        ''' Holds 23, keeping the same unsorted placement of article 253 as the julgamento enum.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_253_A
        
        ''' <summary>
        ''' Holds 24, apart from 165_A at 17, mirroring the julgamento enum.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_165_B
        
        ''' <summary>
        ''' Holds 25.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_170
        
        ''' <summary>
        ''' Holds 26.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_174
        
        ''' <summary>
        ''' Holds 27.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_175
        
        ''' <summary>
        ''' Holds 28, the first of the 176 run from 28 to 32.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_I
        
        ''' <summary>
        ''' Holds 29.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_II
        
        ''' <summary>
        ''' Holds 30.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_III
        
        ''' <summary>
        ''' Holds 31.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_IV
        
        ''' <summary>
        ''' Holds 32.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_176_V
        
        ''' <summary>
        ''' Holds 33, the highest value and the last member, so it matches 33 in the julgamento enum
        ''' only while both enums end with this name.
        ''' </summary>
        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://manutencao.gpn.det.teltalix.com/", ConfigurationName:="GpnManutencaoWS.GpnManutencaoRNImpl")>  _
    Public Interface GpnManutencaoRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraCumprimentoProcesso(ByVal request As ZALVORO.GpnManutencaoWS.alteraCumprimentoProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnManutencaoWS.alteraCumprimentoProcessoResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcessoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCumprimentoProcesso)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function alteraCumprimentoCondutor(ByVal request As ZALVORO.GpnManutencaoWS.alteraCumprimentoCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnManutencaoWS.alteraCumprimentoCondutorResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcesso)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraCumprimentoProcessoResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function listaCumprimentoProcesso(ByVal request As ZALVORO.GpnManutencaoWS.listaCumprimentoProcesso1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnManutencaoWS.listaCumprimentoProcessoResponse
    End Interface
End Namespace

Namespace GpnMotivoAlteracaoJulgamentoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://motivoalteracaojulgamento.gpn.det.teltalix.com/", ConfigurationName:="GpnMotivoAlteracaoJulgamentoWS.GpnMotivoAlteracaoJulgamentoRNImpl")>  _
    Public Interface GpnMotivoAlteracaoJulgamentoRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoAlteracaoJulgamentoWS.incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse))>  _
        Function desativa(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativa1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.desativaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera))>  _
        Function lista(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoAlteracaoJulgamentoWS.listaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function altera(ByVal request As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.altera1) As ZALVORO.GpnMotivoAlteracaoJulgamentoWS.alteraResponse1
    End Interface
End Namespace

Namespace GpnMotivoCancelamentoJulgamentoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://motivocancelamentojulgamento.gpn.det.teltalix.com/", ConfigurationName:="GpnMotivoCancelamentoJulgamentoWS.GpnMotivoCancelamentoJulgamentoRNImpl")>  _
    Public Interface GpnMotivoCancelamentoJulgamentoRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function consultaSimples(ByVal request As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.consultaSimples1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoCancelamentoJulgamentoWS.consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function altera(ByVal request As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.altera1) As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.alteraResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa))>  _
        Function inclui(ByVal request As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoCancelamentoJulgamentoWS.incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function desativa(ByVal request As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.desativa1) As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.desativaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimples)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSimplesResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnMotivoCancelamentoJulgamentoWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoCancelamentoJulgamentoWS.listaResponse
    End Interface
End Namespace

Namespace GpnMotivoCancelamentoPenalidadeWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://motivocancelamentopenalidade.gpn.det.teltalix.com/", ConfigurationName:="GpnMotivoCancelamentoPenalidadeWS.GpnMotivoCancelamentoPenalidadeRNImpl")>  _
    Public Interface GpnMotivoCancelamentoPenalidadeRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function lista(ByVal request As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoCancelamentoPenalidadeWS.listaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function desativa(ByVal request As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.desativa1) As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.desativaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoCancelamentoPenalidadeWS.incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista))>  _
        Function altera(ByVal request As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.altera1) As ZALVORO.GpnMotivoCancelamentoPenalidadeWS.alteraResponse1
    End Interface
End Namespace

Namespace GpnMotivoEncerramentoPenalidadeWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://motivoencerramentopenalidade.gpn.det.teltalix.com/", ConfigurationName:="GpnMotivoEncerramentoPenalidadeWS.GpnMotivoEncerramentoPenalidadeRNImpl")>  _
    Public Interface GpnMotivoEncerramentoPenalidadeRNImpl
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.altera1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoEncerramentoPenalidadeWS.alteraResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.lista1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoEncerramentoPenalidadeWS.listaResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function desativa(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativa1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoEncerramentoPenalidadeWS.desativaResponse1
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativaResponse)),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(lista)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(desativa)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(altera)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(inclui)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(alteraResponse))>  _
        Function inclui(ByVal request As ZALVORO.GpnMotivoEncerramentoPenalidadeWS.inclui1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> ZALVORO.GpnMotivoEncerramentoPenalidadeWS.incluiResponse1
    End Interface
End Namespace
