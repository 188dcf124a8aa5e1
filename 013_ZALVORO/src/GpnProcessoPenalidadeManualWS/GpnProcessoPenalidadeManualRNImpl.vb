Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ServiceModel


Namespace GpnProcessoPenalidadeManualWS
    
    ''' <summary>
    ''' Declares the service contract that clients of this interface call. ConfigurationName is the
    ''' key the client endpoint configuration must name in its contract setting, so renaming the
    ''' interface or that value without also changing the configuration leaves the endpoint without
    ''' a matching contract. Namespace sets the XML namespace used on the wire for the contract's
    ''' messages, so it must match what the service expects. Every operation below uses the same
    ''' three settings: an empty Action, a ReplyAction of "*", and XmlSerializer formatting.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://processopenalidademanual.gpn.det.teltalix.com/", ConfigurationName:="GpnProcessoPenalidadeManualWS.GpnProcessoPenalidadeManualRNImpl"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface GpnProcessoPenalidadeManualRNImpl
        
        ''' <summary>
        ''' This operation sends validaCancelaProcessoPenalidadeManual1 and receives
        ''' validaCancelaProcessoPenalidadeManualResponse1, with no return name declared. An empty
        ''' Action sends the request with an empty SOAP action, so the receiving side has to route
        ''' the message by other means than that header. A ReplyAction of "*" lets the client accept
        ''' a reply whatever action it carries. XmlSerializerFormat makes the message types
        ''' serialize through XmlSerializer rather than DataContractSerializer. The known-type list
        ''' below lists the unnumbered element types, which are separate from the numbered wrappers
        ''' passed in and returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function validaCancelaProcessoPenalidadeManual(ByVal request As validaCancelaProcessoPenalidadeManual1) As validaCancelaProcessoPenalidadeManualResponse1
        
        ''' <summary>
        ''' This query takes the numbered wrapper consultaGeracaoNotificacaoPessoalImposicao1 and
        ''' returns consultaGeracaoNotificacaoPessoalImposicaoResponse1. The return part is named
        ''' return, as on the other query operations; keep that name if the signature is edited. Its
        ''' name differs from consultaGeracaoNotificacaoPostalImposicao only in Pessoal versus
        ''' Postal. Each of the two has its own request and reply types, and they are not
        ''' interchangeable. The known-type list must stay identical to the one on the first
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaGeracaoNotificacaoPessoalImposicao(ByVal request As consultaGeracaoNotificacaoPessoalImposicao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaGeracaoNotificacaoPessoalImposicaoResponse1
        
        ''' <summary>
        ''' This is the Instauracao counterpart of the personal-notification query above. The
        ''' signature differs from it only in the last word of each type name, so a copy-paste edit
        ''' can easily send the wrong request type. Request
        ''' consultaGeracaoNotificacaoPessoalInstauracao1 and reply
        ''' consultaGeracaoNotificacaoPessoalInstauracaoResponse1 belong to this operation only. The
        ''' reply part is named return. The known-type list repeats the shared list and must change
        ''' with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaGeracaoNotificacaoPessoalInstauracao(ByVal request As consultaGeracaoNotificacaoPessoalInstauracao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaGeracaoNotificacaoPessoalInstauracaoResponse1
        
        ''' <summary>
        ''' This lookup takes consultaPorCodProcessoPenalidade1 and returns
        ''' consultaPorCodProcessoPenalidadeResponse1, with the reply part named return.
        ''' consultaPorCodProcessoPenalidadeAndTpSituacao further down has a longer name that begins
        ''' the same way but uses separate request and reply types. Code that switches between the
        ''' two lookups must build the matching request type. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaPorCodProcessoPenalidade(ByVal request As consultaPorCodProcessoPenalidade1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPorCodProcessoPenalidadeResponse1
        
        ''' <summary>
        ''' This call sends incluiProcessoPenalidadeManualMigracao1 and receives
        ''' incluiProcessoPenalidadeManualMigracaoResponse1. It is the only inclusion call in this
        ''' contract whose reply part is named return. The other inclusion and recording calls
        ''' (incluiVerificacaoProntuario, incluiInformacaoMedica, gravaIndNotificaCondutor) declare
        ''' no return name. Keep each signature as it stands rather than making them uniform. The
        ''' known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function incluiProcessoPenalidadeManualMigracao(ByVal request As incluiProcessoPenalidadeManualMigracao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> incluiProcessoPenalidadeManualMigracaoResponse1
        
        ''' <summary>
        ''' This lookup takes consultaPorCodProcessoPenalidadeAndTpSituacao1 and returns
        ''' consultaPorCodProcessoPenalidadeAndTpSituacaoResponse1, with the reply part named
        ''' return. It is distinct from consultaPorCodProcessoPenalidade above even though its name
        ''' begins the same way. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaPorCodProcessoPenalidadeAndTpSituacao(ByVal request As consultaPorCodProcessoPenalidadeAndTpSituacao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPorCodProcessoPenalidadeAndTpSituacaoResponse1
        
        ''' <summary>
        ''' This call takes validaEdicaoDetJudCond1 and returns validaEdicaoDetJudCondResponse1,
        ''' with the reply part named return. Its validation result arrives in the reply like any
        ''' query result. Because no fault contract is declared, a rejection raised as a service
        ''' fault comes through as an untyped FaultException, not as a typed error. The known-type
        ''' list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function validaEdicaoDetJudCond(ByVal request As validaEdicaoDetJudCond1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> validaEdicaoDetJudCondResponse1
        
        ''' <summary>
        ''' Unlike most operations, this one returns listaInformacaoMedicaResponse itself, with no 1
        ''' suffix. That type is also absent from the known-type list, while listaInformacaoMedica,
        ''' without Response, is present. Code that reads the result works with
        ''' listaInformacaoMedicaResponse and not with a numbered wrapper. The request is still the
        ''' numbered listaInformacaoMedica1. The other two list operations,
        ''' listaTodasOrigemMedidaAdm and listaOrigemMedidaAdm, follow the same pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function listaInformacaoMedica(ByVal request As listaInformacaoMedica1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaInformacaoMedicaResponse
        
        ''' <summary>
        ''' This is the postal counterpart of consultaGeracaoNotificacaoPessoalImposicao, with
        ''' request consultaGeracaoNotificacaoPostalImposicao1 and reply
        ''' consultaGeracaoNotificacaoPostalImposicaoResponse1. The reply part is named return. It
        ''' pairs in name with geraNotificacaoPostalImposicao, but the query and the generation call
        ''' have unrelated message types. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaGeracaoNotificacaoPostalImposicao(ByVal request As consultaGeracaoNotificacaoPostalImposicao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaGeracaoNotificacaoPostalImposicaoResponse1
        
        ''' <summary>
        ''' This query takes consultaPenaResultante1 and returns consultaPenaResultanteResponse1,
        ''' with the reply part named return. The known-type list repeats the shared list; edit it
        ''' together with the other twenty-three copies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaPenaResultante(ByVal request As consultaPenaResultante1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaPenaResultanteResponse1
        
        ''' <summary>
        ''' This query takes consultaOrigemMedidaAdm1 and returns consultaOrigemMedidaAdmResponse1,
        ''' with the reply part named return. It is the only one of the three OrigemMedidaAdm
        ''' operations whose reply is a numbered wrapper. listaTodasOrigemMedidaAdm and
        ''' listaOrigemMedidaAdm return their Response types directly. The known-type list is the
        ''' shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaOrigemMedidaAdm(ByVal request As consultaOrigemMedidaAdm1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaOrigemMedidaAdmResponse1
        
        ''' <summary>
        ''' Like listaInformacaoMedica, this operation returns listaTodasOrigemMedidaAdmResponse
        ''' directly, with no 1 suffix, and that type is not in the known-type list. Only the
        ''' request element listaTodasOrigemMedidaAdm is listed there. The request passed in is the
        ''' numbered listaTodasOrigemMedidaAdm1. The name differs from listaOrigemMedidaAdm only by
        ''' Todas, and the two have separate request and reply types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function listaTodasOrigemMedidaAdm(ByVal request As listaTodasOrigemMedidaAdm1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaTodasOrigemMedidaAdmResponse
        
        ''' <summary>
        ''' This check takes verificaProcessoHAB1 and returns verificaProcessoHABResponse1, with the
        ''' reply part named return. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function verificaProcessoHAB(ByVal request As verificaProcessoHAB1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> verificaProcessoHABResponse1
        
        ''' <summary>
        ''' This generation call sends geraNotificacaoPostalInstauracao1 and receives
        ''' geraNotificacaoPostalInstauracaoResponse1. It declares no return name, like the other
        ''' generation, inclusion and cancel calls. Its request type is separate from
        ''' consultaGeracaoNotificacaoPostalInstauracao1, the query whose name contains the same
        ''' words. A blocked or failed call raises the same exceptions as any other operation.
        ''' Whether the notification was produced before a timeout cannot be learned from the
        ''' exception alone. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function geraNotificacaoPostalInstauracao(ByVal request As geraNotificacaoPostalInstauracao1) As geraNotificacaoPostalInstauracaoResponse1
        
        ''' <summary>
        ''' This call sends incluiVerificacaoProntuario1 and receives
        ''' incluiVerificacaoProntuarioResponse1, with no return name declared. The known-type list
        ''' is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function incluiVerificacaoProntuario(ByVal request As incluiVerificacaoProntuario1) As incluiVerificacaoProntuarioResponse1
        
        ''' <summary>
        ''' This query takes consultaGeracaoNotificacaoPostalInstauracao1 and returns
        ''' consultaGeracaoNotificacaoPostalInstauracaoResponse1, with the reply part named return.
        ''' It must not be confused with geraNotificacaoPostalInstauracao above, whose request type
        ''' has a similar name but a different shape and purpose. It also differs from
        ''' consultaGeracaoNotificacaoPessoalInstauracao, which uses Pessoal in place of Postal. The
        ''' known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaGeracaoNotificacaoPostalInstauracao(ByVal request As consultaGeracaoNotificacaoPostalInstauracao1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaGeracaoNotificacaoPostalInstauracaoResponse1
        
        ''' <summary>
        ''' This query takes consultaExameMedicoProntuario1 and returns
        ''' consultaExameMedicoProntuarioResponse1, with the reply part named return. The known-type
        ''' list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaExameMedicoProntuario(ByVal request As consultaExameMedicoProntuario1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaExameMedicoProntuarioResponse1
        
        ''' <summary>
        ''' This query takes consultaSamdInfMedica1 and returns consultaSamdInfMedicaResponse1, with
        ''' the reply part named return. Despite the shared words in the name, it uses different
        ''' types from listaInformacaoMedica and incluiInformacaoMedica. The known-type list is the
        ''' shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function consultaSamdInfMedica(ByVal request As consultaSamdInfMedica1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> consultaSamdInfMedicaResponse1
        
        ''' <summary>
        ''' The third list operation returns listaOrigemMedidaAdmResponse directly, with no numbered
        ''' wrapper, and that type is not in the known-type list. The request is the numbered
        ''' listaOrigemMedidaAdm1. It is distinct from listaTodasOrigemMedidaAdm: the names differ
        ''' by one word, and each operation has its own request and reply types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function listaOrigemMedidaAdm(ByVal request As listaOrigemMedidaAdm1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> listaOrigemMedidaAdmResponse
        
        ''' <summary>
        ''' This call sends incluiInformacaoMedica1 and receives incluiInformacaoMedicaResponse1,
        ''' with no return name declared. Unlike listaInformacaoMedica, its reply is a numbered
        ''' wrapper and appears in the known-type list. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function incluiInformacaoMedica(ByVal request As incluiInformacaoMedica1) As incluiInformacaoMedicaResponse1
        
        ''' <summary>
        ''' This check takes verificaBeneficioINSSCondutor1 and returns
        ''' verificaBeneficioINSSCondutorResponse1, with the reply part named return. The known-type
        ''' list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function verificaBeneficioINSSCondutor(ByVal request As verificaBeneficioINSSCondutor1) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> verificaBeneficioINSSCondutorResponse1
        
        ''' <summary>
        ''' This is the Imposicao counterpart of geraNotificacaoPostalInstauracao. It sends
        ''' geraNotificacaoPostalImposicao1 and receives geraNotificacaoPostalImposicaoResponse1,
        ''' with no return name declared. Its types are separate from those of
        ''' consultaGeracaoNotificacaoPostalImposicao. The known-type list is the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function geraNotificacaoPostalImposicao(ByVal request As geraNotificacaoPostalImposicao1) As geraNotificacaoPostalImposicaoResponse1
        
        ''' <summary>
        ''' This call sends gravaIndNotificaCondutor1 and receives
        ''' gravaIndNotificaCondutorResponse1, with no return name declared. The known-type list is
        ''' the shared one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function gravaIndNotificaCondutor(ByVal request As gravaIndNotificaCondutor1) As gravaIndNotificaCondutorResponse1
        
        ''' <summary>
        ''' This call sends cancelaProcessoPenalidadeManual1 and receives
        ''' cancelaProcessoPenalidadeManualResponse1, with no return name declared. Its types are
        ''' separate from those of validaCancelaProcessoPenalidadeManual, the first operation, even
        ''' though both names contain the same words. The known-type list is the last copy of the
        ''' shared list. teltalixED appears in every copy even though no operation takes or returns
        ''' it. Removing it from any single copy leaves only that operation unable to handle it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaCancelaProcessoPenalidadeManualResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPessoalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidade)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiProcessoPenalidadeManualMigracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPorCodProcessoPenalidadeAndTpSituacaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCond)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(validaEdicaoDetJudCondResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultante)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaPenaResultanteResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaOrigemMedidaAdmResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaTodasOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHAB)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaProcessoHABResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(teltalixED)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiVerificacaoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaGeracaoNotificacaoPostalInstauracaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuario)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaExameMedicoProntuarioResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(consultaSamdInfMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(listaOrigemMedidaAdm)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedica)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(incluiInformacaoMedicaResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(verificaBeneficioINSSCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicao)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(geraNotificacaoPostalImposicaoResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutor)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(gravaIndNotificaCondutorResponse)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManual)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(cancelaProcessoPenalidadeManualResponse))>  _
        Function cancelaProcessoPenalidadeManual(ByVal request As cancelaProcessoPenalidadeManual1) As cancelaProcessoPenalidadeManualResponse1
        
    End Interface
    
End Namespace
