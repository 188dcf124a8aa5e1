' Lists the step codes in codigoEtapaKGID602Enum, exchanged as XML in the processopenalidade
' namespace. XmlSerializer reads and writes each code by its member name, so names must match the
' service's text exactly.
Option Strict Off
Option Explicit On


Namespace GpnDetalhesProcessoPenalidadeWS
    
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://processopenalidade.gpn.det.teltalix.com/")>  _
    Public Enum codigoEtapaKGID602Enum
        
        ''' <summary>
        ''' Members are numbered 0 to 18 in declaration order, so EXAME_MEDICO is 0 and is the value
        ''' of any unset field.
        ''' </summary>
        EXAME_MEDICO
        
        EXAME_MEDICO_CALMETEC
        
        EXAME_MEDICO_CETRAN
        
        AVALIACAO_PSICOLOGICA
        
        AVALIACAO_PSICOLOGICA_CALMETEC
        
        AVALIACAO_PSICOLOGICA_CETRAN
        
        CURSO_TEORICO_FORMACAO
        
        PROVA_TEORICA_FORMACAO
        
        CURSO_ATUALIZACAO
        
        CURSO_TEORICO_ATUALIZACAO
        
        PROVA_TEORICA_ATUALIZACAO
        
        APROVEITAMENTO
        
        CURSO_RECICLAGEM
        
        CURSO_TEORICO_RECICLAGEM
        
        PROVA_TEORICA_RECICLAGEM
        
        CURSO_PRATICO_2_RODAS
        
        PROVA_PRATICA_2_RODAS
        
        CURSO_PRATICO_4_RODAS
        
        PROVA_PRATICA_4_RODAS
    End Enum
    
End Namespace
