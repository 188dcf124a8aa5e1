// The coclass interfaces of the EvraRia interop: each joins the class interface _X (the one
// build of it that the project takes) with the event interface of the class, under the GUID of
// _X, as the callers and the XClass files name them.
namespace EvraRia
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The CoClass attribute lets C# code write new CAjuda(). The compiler then creates a
    /// CAjudaClass and returns it typed as this interface. No event interface is joined, so only
    /// the members of _CAjuda can be reached and there is nothing to subscribe to with +=.
    /// </summary>
    [ComImport]
    [Guid("4FD21440-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(CAjudaClass))]
    public interface CAjuda : _CAjuda
    {
    }

    /// <summary>
    /// With no CoClass attribute, new CInterface() does not compile. An instance can only be had by
    /// casting an object that some other call returns, and no events are exposed.
    /// </summary>
    [ComImport]
    [Guid("4FD2139E-3472-11D7-ADFC-0040A70482AC")]
    public interface CInterface : _CInterface
    {
    }

    /// <summary>
    /// As with CInterface, there is no CoClass attribute, so an instance comes only from a cast of
    /// a returned object. It carries just the members of _CItemMenuLista.
    /// </summary>
    [ComImport]
    [Guid("414FCF2A-D3D6-4428-A403-F19C2B651BD4")]
    public interface CItemMenuLista : _CItemMenuLista
    {
    }

    /// <summary>
    /// This has the same shape as CItemMenuLista: it cannot be built with new, and its members come
    /// only from _CPagtos.
    /// </summary>
    [ComImport]
    [Guid("0AFE77DE-1EE0-413C-914D-1426C6ACBAFB")]
    public interface CPagtos : _CPagtos
    {
    }

    /// <summary>
    /// new CPAuto() yields a CPAutoClass. The same holds for CPCondutor and CPFisJur below, and
    /// none of the three joins an event interface.
    /// </summary>
    [ComImport]
    [Guid("41C9A82B-5044-4801-9945-1FADF28C827B")]
    [CoClass(typeof(CPAutoClass))]
    public interface CPAuto : _CPAuto
    {
    }

    [ComImport]
    [Guid("ADAE5135-FD6D-4398-96A1-E33F025A8B40")]
    [CoClass(typeof(CPCondutorClass))]
    public interface CPCondutor : _CPCondutor
    {
    }

    /// <summary>
    /// A cast of a COM object to a ComImport interface succeeds only if the object answers
    /// QueryInterface for the interface's GUID. The check is not .NET type identity, so this GUID
    /// decides whether a cast to CPEndereco works.
    /// </summary>
    [ComImport]
    [Guid("56AB5551-D3BC-11D7-AE48-0040A70482AC")]
    public interface CPEndereco : _CPEndereco
    {
    }

    [ComImport]
    [Guid("4FD21396-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(CPFisJurClass))]
    public interface CPFisJur : _CPFisJur
    {
    }

    /// <summary>
    /// Joining __CPMarca_Event adds the Retorna and Cancelado events. When a handler is added with
    /// += through a CPMarca reference, the runtime routes it to __CPMarca_EventProvider, whose
    /// accessors are declared in the events file.
    /// </summary>
    [ComImport]
    [Guid("4FD21398-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(CPMarcaClass))]
    public interface CPMarca : _CPMarca, __CPMarca_Event
    {
    }

    [ComImport]
    [Guid("2A89529A-3886-41F3-8B7E-B679FBE8F742")]
    public interface CPVeiculo : _CPVeiculo
    {
    }

    [ComImport]
    [Guid("4FD2139B-3472-11D7-ADFC-0040A70482AC")]
    public interface CRelatorios : _CRelatorios
    {
    }

    [ComImport]
    [Guid("30BD925A-F77A-404D-B92D-78E6D8C3A053")]
    public interface CTarifas : _CTarifas
    {
    }

    /// <summary>
    /// __prBarraStatus_Event declares no events, so joining it adds no members. The CoClass
    /// attribute still allows new prBarraStatus().
    /// </summary>
    [ComImport]
    [Guid("60060A29-A702-11D7-AE46-0040A70482AC")]
    [CoClass(typeof(prBarraStatusClass))]
    public interface prBarraStatus : _prBarraStatus, __prBarraStatus_Event
    {
    }

    /// <summary>
    /// prCombo has no CoClass attribute, so an instance comes only from a cast. Its fifteen events
    /// come from __prCombo_Event.
    /// </summary>
    [ComImport]
    [Guid("4FD213D6-3472-11D7-ADFC-0040A70482AC")]
    public interface prCombo : _prCombo, __prCombo_Event
    {
    }

    /// <summary>
    /// prCommand gains eight events. Among them is ValidaClick, whose dispatch ID 1 is lower than
    /// Click's 2 although ValidaClick is declared last in __prCommand_Event.
    /// </summary>
    [ComImport]
    [Guid("337315A2-3176-44F9-A1E5-32EDEE85F4A0")]
    [CoClass(typeof(prCommandClass))]
    public interface prCommand : _prCommand, __prCommand_Event
    {
    }

    [ComImport]
    [Guid("4FD213EB-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prCPFCNPJClass))]
    public interface prCPFCNPJ : _prCPFCNPJ, __prCPFCNPJ_Event
    {
    }

    [ComImport]
    [Guid("D9CE4526-FA01-4584-98A5-B65F3B6AD410")]
    public interface prData : _prData, __prData_Event
    {
    }

    /// <summary>
    /// prEditorRTF, prFisJur, prFrame, prImagem, prIndividuo and prVeiPagtos each join an event
    /// interface that declares no events. For them, += has no event to name.
    /// </summary>
    [ComImport]
    [Guid("DB6FD836-B0CF-4F58-9E42-DADBF605126C")]
    [CoClass(typeof(prEditorRTFClass))]
    public interface prEditorRTF : _prEditorRTF, __prEditorRTF_Event
    {
    }

    [ComImport]
    [Guid("3483FF81-06CF-450C-A37F-D3A5541C5445")]
    public interface prEndereco : _prEndereco, __prEndereco_Event
    {
    }

    [ComImport]
    [Guid("4FD213BC-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prFisJurClass))]
    public interface prFisJur : _prFisJur, __prFisJur_Event
    {
    }

    [ComImport]
    [Guid("C4571AC8-B3D4-11D7-AE48-0040A70482AC")]
    [CoClass(typeof(prFrameClass))]
    public interface prFrame : _prFrame, __prFrame_Event
    {
    }

    [ComImport]
    [Guid("4FD21423-3472-11D7-ADFC-0040A70482AC")]
    public interface prGrid : _prGrid, __prGrid_Event
    {
    }

    [ComImport]
    [Guid("18A06381-965A-425F-80D5-C2AE45A8C96B")]
    public interface prImagem : _prImagem, __prImagem_Event
    {
    }

    [ComImport]
    [Guid("7F7E4B0F-8A06-4097-96EA-8A7FB602E854")]
    public interface prIndividuo : _prIndividuo, __prIndividuo_Event
    {
    }

    /// <summary>
    /// prList has no CoClass attribute. It carries the most events in the document: __prList_Event
    /// declares twenty-seven.
    /// </summary>
    [ComImport]
    [Guid("4FD213A9-3472-11D7-ADFC-0040A70482AC")]
    public interface prList : _prList, __prList_Event
    {
    }

    [ComImport]
    [Guid("4FD213C5-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prMaskClass))]
    public interface prMask : _prMask, __prMask_Event
    {
    }

    [ComImport]
    [Guid("C4571AEC-B3D4-11D7-AE48-0040A70482AC")]
    [CoClass(typeof(prPainelClass))]
    public interface prPainel : _prPainel, __prPainel_Event
    {
    }

    [ComImport]
    [Guid("B949AE36-9F5E-4678-BA5D-084818ADFCB2")]
    [CoClass(typeof(prProtocoloClass))]
    public interface prProtocolo : _prProtocolo, __prProtocolo_Event
    {
    }

    [ComImport]
    [Guid("4FD213E6-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prSoftButtonClass))]
    public interface prSoftButton : _prSoftButton, __prSoftButton_Event
    {
    }

    [ComImport]
    [Guid("8BEDF2B9-EB68-4DAD-9A18-F5DF910AE3CC")]
    [CoClass(typeof(prTextBoxClass))]
    public interface prTextBox : _prTextBox, __prTextBox_Event
    {
    }

    [ComImport]
    [Guid("2FA16D93-5F64-4E79-8D4F-394D5C3B943B")]
    [CoClass(typeof(prUFClass))]
    public interface prUF : _prUF, __prUF_Event
    {
    }

    [ComImport]
    [Guid("4FD213F5-3472-11D7-ADFC-0040A70482AC")]
    public interface prValor : _prValor, __prValor_Event
    {
    }

    /// <summary>
    /// Each of the thirteen prVei* interfaces from here on has a CoClass attribute and joins its
    /// own __prVei*_Event. Seven of those event interfaces declare only a Change event.
    /// </summary>
    [ComImport]
    [Guid("4FD213FF-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiCarroceriaClass))]
    public interface prVeiCarroceria : _prVeiCarroceria, __prVeiCarroceria_Event
    {
    }

    [ComImport]
    [Guid("4FD21403-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiCategoriaClass))]
    public interface prVeiCategoria : _prVeiCategoria, __prVeiCategoria_Event
    {
    }

    [ComImport]
    [Guid("4FD2141B-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiChassiClass))]
    public interface prVeiChassi : _prVeiChassi, __prVeiChassi_Event
    {
    }

    [ComImport]
    [Guid("4FD21407-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiCombustivelClass))]
    public interface prVeiCombustivel : _prVeiCombustivel, __prVeiCombustivel_Event
    {
    }

    [ComImport]
    [Guid("4FD2140B-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiCorClass))]
    public interface prVeiCor : _prVeiCor, __prVeiCor_Event
    {
    }

    [ComImport]
    [Guid("4FD2140F-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiEspecieClass))]
    public interface prVeiEspecie : _prVeiEspecie, __prVeiEspecie_Event
    {
    }

    [ComImport]
    [Guid("4FD213B7-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiMarcaClass))]
    public interface prVeiMarca : _prVeiMarca, __prVeiMarca_Event
    {
    }

    [ComImport]
    [Guid("683A2E37-3A5D-46A5-B30E-90FE51FB243E")]
    [CoClass(typeof(prVeiObservacaoClass))]
    public interface prVeiObservacao : _prVeiObservacao, __prVeiObservacao_Event
    {
    }

    [ComImport]
    [Guid("66EC0A12-BF94-4C69-B7ED-D533E289C36C")]
    [CoClass(typeof(prVeiPagtosClass))]
    public interface prVeiPagtos : _prVeiPagtos, __prVeiPagtos_Event
    {
    }

    [ComImport]
    [Guid("4FD2141F-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiPlacaClass))]
    public interface prVeiPlaca : _prVeiPlaca, __prVeiPlaca_Event
    {
    }

    [ComImport]
    [Guid("4FD21413-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiProcedenciaClass))]
    public interface prVeiProcedencia : _prVeiProcedencia, __prVeiProcedencia_Event
    {
    }

    [ComImport]
    [Guid("4FD21417-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiTipoClass))]
    public interface prVeiTipo : _prVeiTipo, __prVeiTipo_Event
    {
    }

    [ComImport]
    [Guid("4FD213FA-3472-11D7-ADFC-0040A70482AC")]
    [CoClass(typeof(prVeiTxtPadClass))]
    public interface prVeiTxtPad : _prVeiTxtPad, __prVeiTxtPad_Event
    {
    }

    /// <summary>
    /// new ucTipoLancamento() creates a ucTipoLancamentoClass, and the only event it adds is Click.
    /// </summary>
    [ComImport]
    [Guid("673411A0-66BF-481E-AC7E-E93B23CD1796")]
    [CoClass(typeof(ucTipoLancamentoClass))]
    public interface ucTipoLancamento : _ucTipoLancamento, __ucTipoLancamento_Event
    {
    }
}
