' Defines the XML-serialized enumerations exchanged with the batch-server web service, and a WCF
' client that forwards the consultaEventosBatchOut operation to it. Each constructor only chooses
' how ClientBase finds the endpoint, either from application configuration or from an explicit
' binding and address. The one operation hands its request message to the channel that ClientBase
' creates. Callers build the request, call the method and read the response message. The client
' keeps its channel between calls, so one instance serves repeated calls until it faults or is
' closed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace GpnBatchServerWS

    ''' <summary>
    ''' XmlSerializer writes and reads these members by name. Renaming a member therefore changes
    ''' the text on the wire, while the numeric values matter only inside .NET code. A reply
    ''' carrying a name that is not listed here fails deserialization.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.servico.example/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
    Public Enum codigoEtapaKGID602Enum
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
    ''' This enumeration is serialized by name in the same way as the stage enumeration, so the
    ''' member text, not the number, must match what the service sends.
    ''' </summary>
    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.servico.example/")> _
    Public Enum codigoTipoDestinatarioEnum
        OPERADOR = 0
        EMPRESA = 1
        SETOR = 2
        SISTEMA_CLASSE = 3
        TIPO_CREDENCIADO = 4
        TIPO_PROFISSIONAL = 5
    End Enum

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.servico.example/")> _
    Public Enum codigoTipoLeituraEnum
        OBRIGATORIA = 0
        OPCIONAL = 1
        GERA_LOGOFF = 2
    End Enum

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.servico.example/")> _
    Public Enum codigoTipoProcessoPenalidadeEnum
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
    End Enum

    <System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://batchserver.gpn.det.servico.example/"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.9149")> _
    Public Enum empresaArquivoCorreiosEnum
        DINFRA = 0
        DIVHAB = 1
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0")>  _
    Partial Public Class GpnBatchServerRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALVORO.GpnBatchServerWS.GpnBatchServerRNImpl)
        Implements ZALVORO.GpnBatchServerWS.GpnBatchServerRNImpl
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration, so the config
        ''' file must define one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry for binding and behavior but replaces its address
        ''' with the one given.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because the binding and address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function consultaEventosBatchOut(ByVal request As ZALVORO.GpnBatchServerWS.consultaEventosBatchOut1) As ZALVORO.GpnBatchServerWS.consultaEventosBatchOutResponse1 Implements ZALVORO.GpnBatchServerWS.GpnBatchServerRNImpl.consultaEventosBatchOut
            ' Opens the channel on first use and blocks until the reply arrives. A SOAP fault or
            ' transport error surfaces as an exception and can leave the client faulted, after
            ' which it must be recreated rather than reused.
            Return MyBase.Channel.consultaEventosBatchOut(request)
        End Function
    End Class
End Namespace
