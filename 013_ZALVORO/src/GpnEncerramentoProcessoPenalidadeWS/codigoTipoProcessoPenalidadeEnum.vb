' Declares the set of penalty-process type codes that XmlSerializer reads and writes for the
' GpnEncerramentoProcessoPenalidadeWS service. The enum holds no logic. Each member travels as its
' own name, placed in the XML namespace that the attribute gives.
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GpnEncerramentoProcessoPenalidadeWS

    ''' <summary>
    ''' The members have no explicit values, so they are numbered from 0 in declaration order:
    ''' DETERMINACAO_JUDICIAL is 0, SUSPENSAO_DIREITO_DIRIGIR_POR_PONTOS is 1, and
    ''' SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191 is 33. Only the name goes on the wire. Renaming a
    ''' member therefore changes the XML, while reordering members changes only these integers.
    ''' Incoming text that matches no member makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://encerramentoprocessopenalidade.gpn.det.teltalix.com/")>  _
    Public Enum codigoTipoProcessoPenalidadeEnum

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

        SUSPENSAO_DIREITO_DIRIGIR_POR_INFRACAO_191
    End Enum

End Namespace
