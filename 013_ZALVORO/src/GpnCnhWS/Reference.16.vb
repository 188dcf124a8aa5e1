' Defines two enumerations that XmlSerializer maps to and from XML text in the service's XML
' namespace. One lists stages such as exams, assessments, courses and tests. The other lists types
' of penalty process. Each member has an explicit value, numbered without gaps from 0. On the
' wire, however, XmlSerializer writes the member name rather than the number. So renaming a member
' changes the XML that is exchanged, while renumbering only affects code that casts to or from
' Integer. With Option Strict Off, an Integer can be assigned to either enum without a cast, and
' no range check is made.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnCnhWS
    
    ''' <summary>
    ''' The XmlType namespace must equal the namespace the service uses; otherwise the serializer
    ''' will not match incoming elements of this type. An element whose text is not a member name
    ''' makes deserialization throw an InvalidOperationException. For example, the text "7" fails,
    ''' while "PROVA_TEORICA_FORMACAO" reads back as 7. A field of this type that is never assigned
    ''' holds 0, which is EXAME_MEDICO, so it is written out as that stage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cnh.gpn.det.teltalix.com/")>  _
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
End Namespace
