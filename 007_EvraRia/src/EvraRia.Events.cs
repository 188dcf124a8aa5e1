// Event plumbing of the EvraRia interop, written from the sink helpers and the event providers:
// the source interfaces of the controls that raise no event, the event interfaces __X_Event (one
// event per method of the sink helper), and the other half of each event provider (the
// interface's events, joined to its add_/remove_ methods, and Finalize).
namespace EvraRia
{
    using System;
    using System.Runtime.InteropServices;
    using System.Threading;

    /// <summary>
    /// TypeLibType 0x1090 combines the FHidden, FNonExtensible and FDispatchable flags. This
    /// IDispatch-only interface has no members, so it describes no call at all. ComEventInterface
    /// on __prBarraStatus_Event still names it as that interface's source.
    /// </summary>
    [ComImport, Guid("43EF4F43-D05E-4CFF-B8A1-C0913A71FFCD"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prBarraStatus
    {
    }

    /// <summary>
    /// .NET matches a ComImport interface by its GUID, and that GUID is what ties each of these
    /// seven interfaces to its control. Editing a GUID breaks the link, while renaming the type
    /// does not.
    /// </summary>
    [ComImport, Guid("4A970A70-F7B3-4954-8B4E-379B22F6C7C7"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prEditorRTF
    {
    }

    [ComImport, Guid("7FCBD480-5787-4753-8C75-6AFAA919214D"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prFisJur
    {
    }

    [ComImport, Guid("C4571AC9-B3D4-11D7-AE48-0040A70482AC"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prFrame
    {
    }

    [ComImport, Guid("2824B9AF-2B7D-41B0-B247-7BA330E9B1FF"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prImagem
    {
    }

    [ComImport, Guid("AFAE32C9-FC77-4729-B41C-BC4683716C38"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prIndividuo
    {
    }

    /// <summary>
    /// This is the last of the seven member-less source interfaces. Each one has a matching empty
    /// __X_Event below and a provider part whose teardown still unadvises any sink helpers that
    /// provider holds.
    /// </summary>
    [ComImport, Guid("C878523B-8243-4D5E-AEA2-5BB0FA284F3F"), TypeLibType((short)0x1090), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prVeiPagtos
    {
    }

    /// <summary>
    /// When a caller subscribes through a COM object typed with this interface, the runtime builds
    /// the __CPMarca_EventProvider named here and sends each += and -= to it. ComVisible(false)
    /// keeps this .NET-side interface from being exposed to COM.
    /// </summary>
    [ComEventInterface(typeof(__CPMarca), typeof(__CPMarca_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __CPMarca_Event
    {
        /// <summary>
        /// Retorna holds dispatch ID 1 and Cancelado holds 2. The numbers identify the events, not
        /// their order of declaration, so swapping the two numbers would pair each name with the
        /// other event's ID.
        /// </summary>
        [DispId(1)]
        event __CPMarca_RetornaEventHandler Retorna;

        [DispId(2)]
        event __CPMarca_CanceladoEventHandler Cancelado;
    }

    /// <summary>
    /// This interface is empty, so a prBarraStatus reference offers nothing to subscribe to. The
    /// attribute still names __prBarraStatus as the source and __prBarraStatus_EventProvider as the
    /// provider.
    /// </summary>
    [ComEventInterface(typeof(__prBarraStatus), typeof(__prBarraStatus_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prBarraStatus_Event
    {
    }

    /// <summary>
    /// Change, KeyDown, KeyPress and Click take IDs 1 to 4 in declaration order. __prData_Event
    /// below uses the same four names but swaps KeyPress and KeyDown, giving them 2 and 3.
    /// </summary>
    [ComEventInterface(typeof(__prCPFCNPJ), typeof(__prCPFCNPJ_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prCPFCNPJ_Event
    {
        [DispId(1)]
        event __prCPFCNPJ_ChangeEventHandler Change;

        [DispId(2)]
        event __prCPFCNPJ_KeyDownEventHandler KeyDown;

        [DispId(3)]
        event __prCPFCNPJ_KeyPressEventHandler KeyPress;

        [DispId(4)]
        event __prCPFCNPJ_ClickEventHandler Click;
    }

    /// <summary>
    /// There are fifteen events with IDs 1 to 15, but the IDs do not follow declaration order.
    /// ObtemTrataBD is declared ninth and holds ID 15, while Change, declared tenth, holds 9.
    /// </summary>
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prCombo_Event
    {
        [DispId(1)]
        event __prCombo_ClickEventHandler Click;

        [DispId(2)]
        event __prCombo_DblClickEventHandler DblClick;

        [DispId(3)]
        event __prCombo_KeyDownEventHandler KeyDown;

        [DispId(4)]
        event __prCombo_KeyPressEventHandler KeyPress;

        [DispId(5)]
        event __prCombo_KeyUpEventHandler KeyUp;

        [DispId(6)]
        event __prCombo_MouseDownEventHandler MouseDown;

        [DispId(7)]
        event __prCombo_MouseMoveEventHandler MouseMove;

        [DispId(8)]
        event __prCombo_MouseUpEventHandler MouseUp;

        [DispId(15)]
        event __prCombo_ObtemTrataBDEventHandler ObtemTrataBD;

        [DispId(9)]
        event __prCombo_ChangeEventHandler Change;

        [DispId(10)]
        event __prCombo_DropDownEventHandler DropDown;

        [DispId(11)]
        event __prCombo_ShowEventHandler Show;

        [DispId(12)]
        event __prCombo_ResizeEventHandler Resize;

        [DispId(13)]
        event __prCombo_PaintEventHandler Paint;

        [DispId(14)]
        event __prCombo_HideEventHandler Hide;
    }

    /// <summary>
    /// The list opens with Click at ID 2 and ends with ValidaClick at ID 1, so ID 1 sits on the
    /// last event declared.
    /// </summary>
    [ComEventInterface(typeof(__prCommand), typeof(__prCommand_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prCommand_Event
    {
        [DispId(2)]
        event __prCommand_ClickEventHandler Click;

        [DispId(3)]
        event __prCommand_KeyDownEventHandler KeyDown;

        [DispId(4)]
        event __prCommand_KeyPressEventHandler KeyPress;

        [DispId(5)]
        event __prCommand_KeyUpEventHandler KeyUp;

        [DispId(6)]
        event __prCommand_MouseDownEventHandler MouseDown;

        [DispId(7)]
        event __prCommand_MouseMoveEventHandler MouseMove;

        [DispId(8)]
        event __prCommand_MouseUpEventHandler MouseUp;

        [DispId(1)]
        event __prCommand_ValidaClickEventHandler ValidaClick;
    }

    /// <summary>
    /// Invalid, at ID 5, appears in no other event interface of this file. The other four names
    /// recur elsewhere, sometimes with other numbers.
    /// </summary>
    [ComEventInterface(typeof(__prData), typeof(__prData_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prData_Event
    {
        [DispId(1)]
        event __prData_ChangeEventHandler Change;

        [DispId(2)]
        event __prData_KeyPressEventHandler KeyPress;

        [DispId(3)]
        event __prData_KeyDownEventHandler KeyDown;

        [DispId(4)]
        event __prData_ClickEventHandler Click;

        [DispId(5)]
        event __prData_InvalidEventHandler Invalid;
    }

    /// <summary>
    /// This interface is empty, so prEditorRTF, which joins it in the coclass file, shows only the
    /// members of _prEditorRTF.
    /// </summary>
    [ComEventInterface(typeof(__prEditorRTF), typeof(__prEditorRTF_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prEditorRTF_Event
    {
    }

    [ComEventInterface(typeof(__prEndereco), typeof(__prEndereco_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prEndereco_Event
    {
        /// <summary>
        /// EntradaOK at ID 1 is the whole interface. __prVeiMarca_Event further down declares an
        /// event with the same name and the same ID.
        /// </summary>
        [DispId(1)]
        event __prEndereco_EntradaOKEventHandler EntradaOK;
    }

    [ComEventInterface(typeof(__prFisJur), typeof(__prFisJur_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prFisJur_Event
    {
    }

    [ComEventInterface(typeof(__prFrame), typeof(__prFrame_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prFrame_Event
    {
    }

    /// <summary>
    /// HabilitaMenu and MenuClick are declared first but hold IDs 7 and 8. The other six, starting
    /// with AntesdeExibirControle, run from 1 to 6 in declaration order.
    /// </summary>
    [ComEventInterface(typeof(__prGrid), typeof(__prGrid_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prGrid_Event
    {
        [DispId(7)]
        event __prGrid_HabilitaMenuEventHandler HabilitaMenu;

        [DispId(8)]
        event __prGrid_MenuClickEventHandler MenuClick;

        [DispId(1)]
        event __prGrid_AntesdeExibirControleEventHandler AntesdeExibirControle;

        [DispId(2)]
        event __prGrid_AntesdeAlterarCelulaEventHandler AntesdeAlterarCelula;

        [DispId(3)]
        event __prGrid_AposAlterarCelulaEventHandler AposAlterarCelula;

        [DispId(4)]
        event __prGrid_AdicionouLinhaEventHandler AdicionouLinha;

        [DispId(5)]
        event __prGrid_AlterouSelecaoEventHandler AlterouSelecao;

        [DispId(6)]
        event __prGrid_AntesdeImprimirEventHandler AntesdeImprimir;
    }

    [ComEventInterface(typeof(__prImagem), typeof(__prImagem_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prImagem_Event
    {
    }

    /// <summary>
    /// Like __prImagem_Event just above, this interface is empty. Both still name a provider whose
    /// teardown walks m_aEventSinkHelpers.
    /// </summary>
    [ComEventInterface(typeof(__prIndividuo), typeof(__prIndividuo_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prIndividuo_Event
    {
    }

    /// <summary>
    /// Twenty-seven events use each ID from 1 to 27 exactly once, but the order jumps. The second
    /// entry is 19, and the seventh to ninth entries are 20, 21 and 22.
    /// </summary>
    [ComEventInterface(typeof(__prList), typeof(__prList_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prList_Event
    {
        [DispId(1)]
        event __prList_BotaoImprimirClickEventHandler BotaoImprimirClick;

        [DispId(19)]
        event __prList_DepoisDeImprimirListaEventHandler DepoisDeImprimirLista;

        [DispId(2)]
        event __prList_BotaoClickEventHandler BotaoClick;

        [DispId(3)]
        event __prList_AntesDeIniciarRemocaoItensEventHandler AntesDeIniciarRemocaoItens;

        [DispId(4)]
        event __prList_AntesDeRemoverItemEventHandler AntesDeRemoverItem;

        [DispId(5)]
        event __prList_DepoisDeRemoverItemEventHandler DepoisDeRemoverItem;

        [DispId(20)]
        event __prList_BotaoFecharClickEventHandler BotaoFecharClick;

        [DispId(21)]
        event __prList_BotaoLocalizarValidaEventHandler BotaoLocalizarValida;

        [DispId(22)]
        event __prList_BotaoLocalizarEnviaEventHandler BotaoLocalizarEnvia;

        [DispId(6)]
        event __prList_ItemClickEventHandler ItemClick;

        [DispId(7)]
        event __prList_ItemCheckEventHandler ItemCheck;

        [DispId(10)]
        event __prList_ListClearEventHandler ListClear;

        [DispId(23)]
        event __prList_AntesDeAgruparItensEventHandler AntesDeAgruparItens;

        [DispId(12)]
        event __prList_AntesAbrirMenuEventHandler AntesAbrirMenu;

        [DispId(13)]
        event __prList_ItemMenuClicadoEventHandler ItemMenuClicado;

        [DispId(14)]
        event __prList_ColunaClicadaEventHandler ColunaClicada;

        [DispId(15)]
        event __prList_AntesDeMoverItemEventHandler AntesDeMoverItem;

        [DispId(16)]
        event __prList_HabilitaBotoesMovimentoEventHandler HabilitaBotoesMovimento;

        [DispId(24)]
        event __prList_HabilitaItensMenuListaEventHandler HabilitaItensMenuLista;

        [DispId(25)]
        event __prList_RefreshingEventHandler Refreshing;

        [DispId(17)]
        event __prList_MouseDownEventHandler MouseDown;

        [DispId(18)]
        event __prList_MouseMoveEventHandler MouseMove;

        /// <summary>
        /// MouseUp holds 8, while MouseDown and MouseMove just above hold 17 and 18, so the three
        /// mouse events are not numbered as a block.
        /// </summary>
        [DispId(8)]
        event __prList_MouseUpEventHandler MouseUp;

        [DispId(9)]
        event __prList_DblClickEventHandler DblClick;

        [DispId(11)]
        event __prList_KeyUpEventHandler KeyUp;

        /// <summary>
        /// BotaoOKClick and BotaoCancelarClick hold 26 and 27, the highest IDs in this interface,
        /// and they are declared last.
        /// </summary>
        [DispId(26)]
        event __prList_BotaoOKClickEventHandler BotaoOKClick;

        [DispId(27)]
        event __prList_BotaoCancelarClickEventHandler BotaoCancelarClick;
    }

    /// <summary>
    /// Selecionado holds ID 1 and Change holds ID 2. The provider part for this interface forwards
    /// both and has a public Finalize teardown.
    /// </summary>
    [ComEventInterface(typeof(__prLocalizaOrgao), typeof(__prLocalizaOrgao_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prLocalizaOrgao_Event
    {
        [DispId(1)]
        event __prLocalizaOrgao_SelecionadoEventHandler Selecionado;

        [DispId(2)]
        event __prLocalizaOrgao_ChangeEventHandler Change;
    }

    /// <summary>
    /// The events are declared Change, Click, KeyDown, KeyPress but numbered 1, 4, 3, 2. Only
    /// Change and KeyDown have matching position and ID.
    /// </summary>
    [ComEventInterface(typeof(__prMask), typeof(__prMask_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prMask_Event
    {
        [DispId(1)]
        event __prMask_ChangeEventHandler Change;

        [DispId(4)]
        event __prMask_ClickEventHandler Click;

        [DispId(3)]
        event __prMask_KeyDownEventHandler KeyDown;

        [DispId(2)]
        event __prMask_KeyPressEventHandler KeyPress;
    }

    /// <summary>
    /// MouseUp at ID 1 is the only event. Unlike __prCommand_Event and __prList_Event, this
    /// interface has no MouseDown or MouseMove.
    /// </summary>
    [ComEventInterface(typeof(__prPainel), typeof(__prPainel_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prPainel_Event
    {
        [DispId(1)]
        event __prPainel_MouseUpEventHandler MouseUp;
    }

    [ComEventInterface(typeof(__prProtocolo), typeof(__prProtocolo_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prProtocolo_Event
    {
        [DispId(1)]
        event __prProtocolo_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prRelatorio), typeof(__prRelatorio_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prRelatorio_Event
    {
        /// <summary>
        /// NovaPagina, MontaCabecalhoManual and MontaRodapeManual run from 1 to 3 in declaration
        /// order. This differs from __prCombo_Event, __prCommand_Event, __prGrid_Event,
        /// __prList_Event and __prMask_Event, where the order and the IDs diverge.
        /// </summary>
        [DispId(1)]
        event __prRelatorio_NovaPaginaEventHandler NovaPagina;

        [DispId(2)]
        event __prRelatorio_MontaCabecalhoManualEventHandler MontaCabecalhoManual;

        [DispId(3)]
        event __prRelatorio_MontaRodapeManualEventHandler MontaRodapeManual;
    }

    [ComEventInterface(typeof(__prSoftButton), typeof(__prSoftButton_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prSoftButton_Event
    {
        [DispId(1)]
        event __prSoftButton_ClickEventHandler Click;
    }

    /// <summary>
    /// There are six events, with KeyPress at 1 and Change at 2. __prValor_Event reverses this
    /// pair, giving Change 1 and KeyPress 2.
    /// </summary>
    [ComEventInterface(typeof(__prTextBox), typeof(__prTextBox_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prTextBox_Event
    {
        [DispId(1)]
        event __prTextBox_KeyPressEventHandler KeyPress;

        [DispId(2)]
        event __prTextBox_ChangeEventHandler Change;

        [DispId(3)]
        event __prTextBox_ClickEventHandler Click;

        [DispId(4)]
        event __prTextBox_DblClickEventHandler DblClick;

        [DispId(5)]
        event __prTextBox_KeyDownEventHandler KeyDown;

        [DispId(6)]
        event __prTextBox_KeyUpEventHandler KeyUp;
    }

    /// <summary>
    /// Change holds 1 and KeyDown holds 2. __prVeiChassi_Event and __prVeiPlaca_Event use the same
    /// pair with the same numbering.
    /// </summary>
    [ComEventInterface(typeof(__prUF), typeof(__prUF_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prUF_Event
    {
        [DispId(1)]
        event __prUF_ChangeEventHandler Change;

        [DispId(2)]
        event __prUF_KeyDownEventHandler KeyDown;
    }

    /// <summary>
    /// Change, KeyPress, KeyDown and Click hold IDs 1 to 4. These are the same names and IDs as the
    /// first four events of __prData_Event.
    /// </summary>
    [ComEventInterface(typeof(__prValor), typeof(__prValor_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prValor_Event
    {
        [DispId(1)]
        event __prValor_ChangeEventHandler Change;

        [DispId(2)]
        event __prValor_KeyPressEventHandler KeyPress;

        [DispId(3)]
        event __prValor_KeyDownEventHandler KeyDown;

        [DispId(4)]
        event __prValor_ClickEventHandler Click;
    }

    /// <summary>
    /// This is the first of seven prVei* interfaces whose single event is Change at ID 1. The
    /// others are Categoria, Combustivel, Cor, Especie, Procedencia and Tipo.
    /// </summary>
    [ComEventInterface(typeof(__prVeiCarroceria), typeof(__prVeiCarroceria_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiCarroceria_Event
    {
        [DispId(1)]
        event __prVeiCarroceria_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prVeiCategoria), typeof(__prVeiCategoria_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiCategoria_Event
    {
        [DispId(1)]
        event __prVeiCategoria_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prVeiChassi), typeof(__prVeiChassi_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiChassi_Event
    {
        [DispId(1)]
        event __prVeiChassi_ChangeEventHandler Change;

        [DispId(2)]
        event __prVeiChassi_KeyDownEventHandler KeyDown;
    }

    [ComEventInterface(typeof(__prVeiCombustivel), typeof(__prVeiCombustivel_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiCombustivel_Event
    {
        [DispId(1)]
        event __prVeiCombustivel_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prVeiCor), typeof(__prVeiCor_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiCor_Event
    {
        [DispId(1)]
        event __prVeiCor_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prVeiEspecie), typeof(__prVeiEspecie_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiEspecie_Event
    {
        [DispId(1)]
        event __prVeiEspecie_ChangeEventHandler Change;
    }

    /// <summary>
    /// The single event here is EntradaOK, not Change, and it has the same name and ID as in
    /// __prEndereco_Event.
    /// </summary>
    [ComEventInterface(typeof(__prVeiMarca), typeof(__prVeiMarca_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiMarca_Event
    {
        [DispId(1)]
        event __prVeiMarca_EntradaOKEventHandler EntradaOK;
    }

    /// <summary>
    /// Change holds 1, Click 2 and KeyPress 3. No other prVei* event interface declares a Click
    /// event.
    /// </summary>
    [ComEventInterface(typeof(__prVeiObservacao), typeof(__prVeiObservacao_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiObservacao_Event
    {
        [DispId(1)]
        event __prVeiObservacao_ChangeEventHandler Change;

        [DispId(2)]
        event __prVeiObservacao_ClickEventHandler Click;

        [DispId(3)]
        event __prVeiObservacao_KeyPressEventHandler KeyPress;
    }

    /// <summary>
    /// This interface is empty, which matches the member-less __prVeiPagtos source interface near
    /// the top.
    /// </summary>
    [ComEventInterface(typeof(__prVeiPagtos), typeof(__prVeiPagtos_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiPagtos_Event
    {
    }

    [ComEventInterface(typeof(__prVeiPlaca), typeof(__prVeiPlaca_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiPlaca_Event
    {
        [DispId(1)]
        event __prVeiPlaca_ChangeEventHandler Change;

        [DispId(2)]
        event __prVeiPlaca_KeyDownEventHandler KeyDown;
    }

    [ComEventInterface(typeof(__prVeiProcedencia), typeof(__prVeiProcedencia_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiProcedencia_Event
    {
        [DispId(1)]
        event __prVeiProcedencia_ChangeEventHandler Change;
    }

    [ComEventInterface(typeof(__prVeiTipo), typeof(__prVeiTipo_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiTipo_Event
    {
        [DispId(1)]
        event __prVeiTipo_ChangeEventHandler Change;
    }

    /// <summary>
    /// Change holds 1 and KeyPress holds 2, the same numbering that __prValor_Event gives this
    /// pair.
    /// </summary>
    [ComEventInterface(typeof(__prVeiTxtPad), typeof(__prVeiTxtPad_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __prVeiTxtPad_Event
    {
        [DispId(1)]
        event __prVeiTxtPad_ChangeEventHandler Change;

        [DispId(2)]
        event __prVeiTxtPad_KeyPressEventHandler KeyPress;
    }

    /// <summary>
    /// Click at ID 1 is the whole interface. It is forwarded by the last provider part in the file.
    /// </summary>
    [ComEventInterface(typeof(__ucTipoLancamento), typeof(__ucTipoLancamento_EventProvider))]
    [TypeLibType((short)16)]
    [ComVisible(false)]
    public interface __ucTipoLancamento_Event
    {
        [DispId(1)]
        event __ucTipoLancamento_ClickEventHandler Click;
    }

    internal sealed partial class __CPMarca_EventProvider
    {
        /// <summary>
        /// This is an explicit implementation, so the accessor can be reached only through a
        /// __CPMarca_Event reference, which is how the runtime calls the provider it built. The
        /// caller's delegate, null included, goes to add_Retorna unchanged.
        /// </summary>
        event __CPMarca_RetornaEventHandler __CPMarca_Event.Retorna
        {
            add { add_Retorna(value); }
            remove { remove_Retorna(value); }
        }

        /// <summary>
        /// Cancelado uses the same hand-off. A -= passes its delegate to remove_Cancelado exactly
        /// as received, and no lookup happens here.
        /// </summary>
        event __CPMarca_CanceladoEventHandler __CPMarca_Event.Cancelado
        {
            add { add_Cancelado(value); }
            remove { remove_Cancelado(value); }
        }

        /// <summary>
        /// This is declared as an ordinary public method rather than a ~ destructor. The teardown
        /// therefore runs when some code calls Finalize on the provider.
        /// </summary>
        public void Finalize()
        {
            // The lock is taken on the provider object itself. A second caller of this method, or
            // any other code locking the same instance, waits until the finally below exits the
            // monitor.
            Monitor.Enter(this);
            try
            {
                // If the connection point is null, nothing is unadvised or released, and control
                // goes straight to the finally.
                if (m_ConnectionPoint != null)
                {
                    // The count is read once, before the loop starts. For example, with three
                    // helpers the loop visits indices 0, 1 and 2.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // Each entry is cast to __CPMarca_SinkHelper. An entry of another type
                        // throws InvalidCastException, which the empty catch absorbs, so the
                        // remaining entries are never reached.
                        __CPMarca_SinkHelper sinkHelper = (__CPMarca_SinkHelper)m_aEventSinkHelpers[index];
                        // m_dwCookie is the token each helper holds for its own connection.
                        // Passing it to Unadvise cuts only that sink, and the helper itself stays
                        // in m_aEventSinkHelpers.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The connection point is released once, after the loop. If any Unadvise
                    // threw, control is already in the catch and this call is not reached.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                // This runs on every path, even after the catch has swallowed an exception, so the
                // monitor entered at the top is always exited.
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prBarraStatus_EventProvider
    {
        /// <summary>
        /// __prBarraStatus_Event has no events, yet this method still unadvises every helper in
        /// m_aEventSinkHelpers before releasing the connection point.
        /// </summary>
        public void Finalize()
        {
            // This is the same lock on the provider instance that the other teardowns take, and it
            // is held for the whole loop and release.
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    // An empty list gives a count of 0. The loop body then never runs, but the
                    // connection point is still released below.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // Each helper is cast to this provider's own helper type. A mismatch ends
                        // the loop through the catch.
                        __prBarraStatus_SinkHelper sinkHelper = (__prBarraStatus_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prCPFCNPJ_EventProvider
    {
        /// <summary>
        /// Each of the four accessors hands the caller's delegate to the method of the same name
        /// without checking it, so even a null handler reaches add_Change.
        /// </summary>
        event __prCPFCNPJ_ChangeEventHandler __prCPFCNPJ_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prCPFCNPJ_KeyDownEventHandler __prCPFCNPJ_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prCPFCNPJ_KeyPressEventHandler __prCPFCNPJ_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        event __prCPFCNPJ_ClickEventHandler __prCPFCNPJ_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        /// <summary>
        /// This is a C# destructor, so the runtime's finalizer thread runs it once the provider
        /// becomes unreachable. The public Finalize methods in other provider parts here work
        /// differently: they run only when called.
        /// </summary>
        ~__prCPFCNPJ_EventProvider()
        {
            // The lock is taken even on the finalizer thread. If another thread still holds this
            // provider's monitor, finalization of the object waits for it.
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // The cast targets __prCPFCNPJ_SinkHelper. Each provider casts to its own
                        // helper type, so copying this body to another provider means changing
                        // this type name as well.
                        __prCPFCNPJ_SinkHelper sinkHelper = (__prCPFCNPJ_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prCommand_EventProvider
    {
        /// <summary>
        /// The eight accessor pairs follow __prCommand_Event's declaration order, with Click first
        /// and ValidaClick last, regardless of their dispatch IDs.
        /// </summary>
        event __prCommand_ClickEventHandler __prCommand_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        event __prCommand_KeyDownEventHandler __prCommand_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prCommand_KeyPressEventHandler __prCommand_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        event __prCommand_KeyUpEventHandler __prCommand_Event.KeyUp
        {
            add { add_KeyUp(value); }
            remove { remove_KeyUp(value); }
        }

        event __prCommand_MouseDownEventHandler __prCommand_Event.MouseDown
        {
            add { add_MouseDown(value); }
            remove { remove_MouseDown(value); }
        }

        event __prCommand_MouseMoveEventHandler __prCommand_Event.MouseMove
        {
            add { add_MouseMove(value); }
            remove { remove_MouseMove(value); }
        }

        event __prCommand_MouseUpEventHandler __prCommand_Event.MouseUp
        {
            add { add_MouseUp(value); }
            remove { remove_MouseUp(value); }
        }

        /// <summary>
        /// ValidaClick, dispatch ID 1, forwards the same way as the others; the ID plays no part in
        /// the forwarding.
        /// </summary>
        event __prCommand_ValidaClickEventHandler __prCommand_Event.ValidaClick
        {
            add { add_ValidaClick(value); }
            remove { remove_ValidaClick(value); }
        }

        /// <summary>
        /// This is the destructor form again, with the same lock, unadvise loop, single release and
        /// swallowed exceptions as the __prCPFCNPJ provider.
        /// </summary>
        ~__prCommand_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prCommand_SinkHelper sinkHelper = (__prCommand_SinkHelper)m_aEventSinkHelpers[index];
                        // For example, with two helpers whose cookies are 5 and 9, Unadvise is
                        // called with 5 and then 9, in list order.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prData_EventProvider
    {
        /// <summary>
        /// There are five accessor pairs, one per __prData_Event event. Each is a single call on to
        /// the add_ or remove_ method named after the event.
        /// </summary>
        event __prData_ChangeEventHandler __prData_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prData_KeyPressEventHandler __prData_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        event __prData_KeyDownEventHandler __prData_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prData_ClickEventHandler __prData_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        /// <summary>
        /// Invalid is the one pair here with no counterpart in the __prValor_EventProvider part
        /// further down, which forwards the other four events.
        /// </summary>
        event __prData_InvalidEventHandler __prData_Event.Invalid
        {
            add { add_Invalid(value); }
            remove { remove_Invalid(value); }
        }
    }

    internal sealed partial class __prEditorRTF_EventProvider
    {
        /// <summary>
        /// This is the finalizer for the RTF editor's provider. Its event interface is empty, but
        /// any helper in m_aEventSinkHelpers is still unadvised one by one.
        /// </summary>
        ~__prEditorRTF_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                // If m_ConnectionPoint was never set, the body shrinks to entering and then
                // leaving the monitor.
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prEditorRTF_SinkHelper sinkHelper = (__prEditorRTF_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // This is reached only once every helper has been unadvised without an
                    // exception.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prEndereco_EventProvider
    {
        /// <summary>
        /// EntradaOK is the only event this provider part forwards, and it passes the delegate on
        /// as received.
        /// </summary>
        event __prEndereco_EntradaOKEventHandler __prEndereco_Event.EntradaOK
        {
            add { add_EntradaOK(value); }
            remove { remove_EntradaOK(value); }
        }
    }

    internal sealed partial class __prFisJur_EventProvider
    {
        /// <summary>
        /// This is the public Finalize form. Like the one in __prBarraStatus_EventProvider, it
        /// serves an event interface with no events and only undoes the connections held in
        /// m_aEventSinkHelpers.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // An entry that is not a __prFisJur_SinkHelper throws at this cast, which
                        // sends control to the catch with later helpers still connected.
                        __prFisJur_SinkHelper sinkHelper = (__prFisJur_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prFrame_EventProvider
    {
        /// <summary>
        /// This is the destructor for the frame provider, run by the finalizer thread. Exceptions
        /// raised inside do not escape, because the empty catch takes every Exception.
        /// </summary>
        ~__prFrame_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // The helpers are walked in list order from index 0. Any helper that
                        // cannot be unadvised ends the walk at its own index.
                        __prFrame_SinkHelper sinkHelper = (__prFrame_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prGrid_EventProvider
    {
        /// <summary>
        /// The accessors follow __prGrid_Event's declaration order, so HabilitaMenu and MenuClick,
        /// IDs 7 and 8, come first.
        /// </summary>
        event __prGrid_HabilitaMenuEventHandler __prGrid_Event.HabilitaMenu
        {
            add { add_HabilitaMenu(value); }
            remove { remove_HabilitaMenu(value); }
        }

        event __prGrid_MenuClickEventHandler __prGrid_Event.MenuClick
        {
            add { add_MenuClick(value); }
            remove { remove_MenuClick(value); }
        }

        event __prGrid_AntesdeExibirControleEventHandler __prGrid_Event.AntesdeExibirControle
        {
            add { add_AntesdeExibirControle(value); }
            remove { remove_AntesdeExibirControle(value); }
        }

        event __prGrid_AntesdeAlterarCelulaEventHandler __prGrid_Event.AntesdeAlterarCelula
        {
            add { add_AntesdeAlterarCelula(value); }
            remove { remove_AntesdeAlterarCelula(value); }
        }

        event __prGrid_AposAlterarCelulaEventHandler __prGrid_Event.AposAlterarCelula
        {
            add { add_AposAlterarCelula(value); }
            remove { remove_AposAlterarCelula(value); }
        }

        event __prGrid_AdicionouLinhaEventHandler __prGrid_Event.AdicionouLinha
        {
            add { add_AdicionouLinha(value); }
            remove { remove_AdicionouLinha(value); }
        }

        event __prGrid_AlterouSelecaoEventHandler __prGrid_Event.AlterouSelecao
        {
            add { add_AlterouSelecao(value); }
            remove { remove_AlterouSelecao(value); }
        }

        event __prGrid_AntesdeImprimirEventHandler __prGrid_Event.AntesdeImprimir
        {
            add { add_AntesdeImprimir(value); }
            remove { remove_AntesdeImprimir(value); }
        }

        /// <summary>
        /// This is the public teardown for the grid provider. Every helper from index 0 to count
        /// minus 1 is unadvised before the one ReleaseComObject call.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                // The null check also covers a provider whose list was never used. Without it, the
                // release below would be handed a null reference.
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prGrid_SinkHelper sinkHelper = (__prGrid_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The connection point is released only after every cookie in the list has
                    // been passed to Unadvise.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prImagem_EventProvider
    {
        /// <summary>
        /// This is the finalizer of the image provider. __prImagem_Event has no events, so this is
        /// the only member in this part.
        /// </summary>
        ~__prImagem_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prImagem_SinkHelper sinkHelper = (__prImagem_SinkHelper)m_aEventSinkHelpers[index];
                        // Each cookie is handed to the same connection point, because this
                        // provider keeps one m_ConnectionPoint for all of its helpers.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prIndividuo_EventProvider
    {
        /// <summary>
        /// This is the public Finalize for the provider of the empty __prIndividuo_Event.
        /// Exceptions from the cast or from Unadvise are caught and dropped.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prIndividuo_SinkHelper sinkHelper = (__prIndividuo_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The connection point is released once per call of this method, after the
                    // loop.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prList_EventProvider
    {
        /// <summary>
        /// These are twenty-seven one-line hand-offs in the order of __prList_Event, so the first
        /// two are BotaoImprimirClick (ID 1) and DepoisDeImprimirLista (ID 19).
        /// </summary>
        event __prList_BotaoImprimirClickEventHandler __prList_Event.BotaoImprimirClick
        {
            add { add_BotaoImprimirClick(value); }
            remove { remove_BotaoImprimirClick(value); }
        }

        event __prList_DepoisDeImprimirListaEventHandler __prList_Event.DepoisDeImprimirLista
        {
            add { add_DepoisDeImprimirLista(value); }
            remove { remove_DepoisDeImprimirLista(value); }
        }

        event __prList_BotaoClickEventHandler __prList_Event.BotaoClick
        {
            add { add_BotaoClick(value); }
            remove { remove_BotaoClick(value); }
        }

        event __prList_AntesDeIniciarRemocaoItensEventHandler __prList_Event.AntesDeIniciarRemocaoItens
        {
            add { add_AntesDeIniciarRemocaoItens(value); }
            remove { remove_AntesDeIniciarRemocaoItens(value); }
        }

        event __prList_AntesDeRemoverItemEventHandler __prList_Event.AntesDeRemoverItem
        {
            add { add_AntesDeRemoverItem(value); }
            remove { remove_AntesDeRemoverItem(value); }
        }

        event __prList_DepoisDeRemoverItemEventHandler __prList_Event.DepoisDeRemoverItem
        {
            add { add_DepoisDeRemoverItem(value); }
            remove { remove_DepoisDeRemoverItem(value); }
        }

        event __prList_BotaoFecharClickEventHandler __prList_Event.BotaoFecharClick
        {
            add { add_BotaoFecharClick(value); }
            remove { remove_BotaoFecharClick(value); }
        }

        event __prList_BotaoLocalizarValidaEventHandler __prList_Event.BotaoLocalizarValida
        {
            add { add_BotaoLocalizarValida(value); }
            remove { remove_BotaoLocalizarValida(value); }
        }

        event __prList_BotaoLocalizarEnviaEventHandler __prList_Event.BotaoLocalizarEnvia
        {
            add { add_BotaoLocalizarEnvia(value); }
            remove { remove_BotaoLocalizarEnvia(value); }
        }

        event __prList_ItemClickEventHandler __prList_Event.ItemClick
        {
            add { add_ItemClick(value); }
            remove { remove_ItemClick(value); }
        }

        event __prList_ItemCheckEventHandler __prList_Event.ItemCheck
        {
            add { add_ItemCheck(value); }
            remove { remove_ItemCheck(value); }
        }

        event __prList_ListClearEventHandler __prList_Event.ListClear
        {
            add { add_ListClear(value); }
            remove { remove_ListClear(value); }
        }

        event __prList_AntesDeAgruparItensEventHandler __prList_Event.AntesDeAgruparItens
        {
            add { add_AntesDeAgruparItens(value); }
            remove { remove_AntesDeAgruparItens(value); }
        }

        event __prList_AntesAbrirMenuEventHandler __prList_Event.AntesAbrirMenu
        {
            add { add_AntesAbrirMenu(value); }
            remove { remove_AntesAbrirMenu(value); }
        }

        event __prList_ItemMenuClicadoEventHandler __prList_Event.ItemMenuClicado
        {
            add { add_ItemMenuClicado(value); }
            remove { remove_ItemMenuClicado(value); }
        }

        event __prList_ColunaClicadaEventHandler __prList_Event.ColunaClicada
        {
            add { add_ColunaClicada(value); }
            remove { remove_ColunaClicada(value); }
        }

        event __prList_AntesDeMoverItemEventHandler __prList_Event.AntesDeMoverItem
        {
            add { add_AntesDeMoverItem(value); }
            remove { remove_AntesDeMoverItem(value); }
        }

        event __prList_HabilitaBotoesMovimentoEventHandler __prList_Event.HabilitaBotoesMovimento
        {
            add { add_HabilitaBotoesMovimento(value); }
            remove { remove_HabilitaBotoesMovimento(value); }
        }

        event __prList_HabilitaItensMenuListaEventHandler __prList_Event.HabilitaItensMenuLista
        {
            add { add_HabilitaItensMenuLista(value); }
            remove { remove_HabilitaItensMenuLista(value); }
        }

        event __prList_RefreshingEventHandler __prList_Event.Refreshing
        {
            add { add_Refreshing(value); }
            remove { remove_Refreshing(value); }
        }

        event __prList_MouseDownEventHandler __prList_Event.MouseDown
        {
            add { add_MouseDown(value); }
            remove { remove_MouseDown(value); }
        }

        event __prList_MouseMoveEventHandler __prList_Event.MouseMove
        {
            add { add_MouseMove(value); }
            remove { remove_MouseMove(value); }
        }

        event __prList_MouseUpEventHandler __prList_Event.MouseUp
        {
            add { add_MouseUp(value); }
            remove { remove_MouseUp(value); }
        }

        event __prList_DblClickEventHandler __prList_Event.DblClick
        {
            add { add_DblClick(value); }
            remove { remove_DblClick(value); }
        }

        event __prList_KeyUpEventHandler __prList_Event.KeyUp
        {
            add { add_KeyUp(value); }
            remove { remove_KeyUp(value); }
        }

        event __prList_BotaoOKClickEventHandler __prList_Event.BotaoOKClick
        {
            add { add_BotaoOKClick(value); }
            remove { remove_BotaoOKClick(value); }
        }

        /// <summary>
        /// BotaoCancelarClick is the last pair. An event added to __prList_Event needs a matching
        /// pair here, or the class no longer implements the interface and the build fails.
        /// </summary>
        event __prList_BotaoCancelarClickEventHandler __prList_Event.BotaoCancelarClick
        {
            add { add_BotaoCancelarClick(value); }
            remove { remove_BotaoCancelarClick(value); }
        }

        /// <summary>
        /// This is the public teardown for the list provider, which has the largest event set in
        /// the file. The number of events makes no difference here, because the body only walks the
        /// helper list.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // For example, with five helpers, indices 0 to 4 are cast to
                        // __prList_SinkHelper and unadvised in list order.
                        __prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                // The monitor is exited here whether the loop finished or was cut short by an
                // exception.
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prLocalizaOrgao_EventProvider
    {
        /// <summary>
        /// There are two pairs, Selecionado then Change, matching IDs 1 and 2 of
        /// __prLocalizaOrgao_Event.
        /// </summary>
        event __prLocalizaOrgao_SelecionadoEventHandler __prLocalizaOrgao_Event.Selecionado
        {
            add { add_Selecionado(value); }
            remove { remove_Selecionado(value); }
        }

        event __prLocalizaOrgao_ChangeEventHandler __prLocalizaOrgao_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                // This is the same null guard as in every teardown here: no connection point means
                // no unadvise and no release.
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prLocalizaOrgao_SinkHelper sinkHelper = (__prLocalizaOrgao_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The release follows the last Unadvise of the loop.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prMask_EventProvider
    {
        /// <summary>
        /// The four pairs run in declaration order Change, Click, KeyDown, KeyPress, which reads 1,
        /// 4, 3, 2 by dispatch ID.
        /// </summary>
        event __prMask_ChangeEventHandler __prMask_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prMask_ClickEventHandler __prMask_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        event __prMask_KeyDownEventHandler __prMask_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prMask_KeyPressEventHandler __prMask_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        /// <summary>
        /// This is the destructor for the mask provider, run on the finalizer thread after the
        /// object becomes unreachable.
        /// </summary>
        ~__prMask_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    // The count is taken with the lock held, so within this method the loop bound
                    // matches the list as it stood at that moment.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prMask_SinkHelper sinkHelper = (__prMask_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prPainel_EventProvider
    {
        /// <summary>
        /// MouseUp is the single accessor pair, passing the caller's delegate straight through.
        /// </summary>
        event __prPainel_MouseUpEventHandler __prPainel_Event.MouseUp
        {
            add { add_MouseUp(value); }
            remove { remove_MouseUp(value); }
        }

        /// <summary>
        /// This is the public Finalize for the panel provider. It walks only m_aEventSinkHelpers,
        /// so the loop does not depend on which events were subscribed.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prPainel_SinkHelper sinkHelper = (__prPainel_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prProtocolo_EventProvider
    {
        /// <summary>
        /// Change is the only event this provider part forwards.
        /// </summary>
        event __prProtocolo_ChangeEventHandler __prProtocolo_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This teardown follows the same sequence as the rest: lock, null check, unadvise each
        /// helper in order, release once, then unlock.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prProtocolo_SinkHelper sinkHelper = (__prProtocolo_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prRelatorio_EventProvider
    {
        /// <summary>
        /// There are three pairs for the report events, listed in the order of their dispatch IDs,
        /// 1 to 3.
        /// </summary>
        event __prRelatorio_NovaPaginaEventHandler __prRelatorio_Event.NovaPagina
        {
            add { add_NovaPagina(value); }
            remove { remove_NovaPagina(value); }
        }

        event __prRelatorio_MontaCabecalhoManualEventHandler __prRelatorio_Event.MontaCabecalhoManual
        {
            add { add_MontaCabecalhoManual(value); }
            remove { remove_MontaCabecalhoManual(value); }
        }

        event __prRelatorio_MontaRodapeManualEventHandler __prRelatorio_Event.MontaRodapeManual
        {
            add { add_MontaRodapeManual(value); }
            remove { remove_MontaRodapeManual(value); }
        }

        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    // With no helpers, the count is 0 and only the release below runs.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prRelatorio_SinkHelper sinkHelper = (__prRelatorio_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prSoftButton_EventProvider
    {
        /// <summary>
        /// Click is the single event here, forwarded as received.
        /// </summary>
        event __prSoftButton_ClickEventHandler __prSoftButton_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        /// <summary>
        /// This is the destructor for the soft-button provider. It is the same body as the other ~
        /// forms, with __prSoftButton_SinkHelper as the cast target.
        /// </summary>
        ~__prSoftButton_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prSoftButton_SinkHelper sinkHelper = (__prSoftButton_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prTextBox_EventProvider
    {
        /// <summary>
        /// The six pairs follow __prTextBox_Event's declaration order, with KeyPress first,
        /// matching its ID 1.
        /// </summary>
        event __prTextBox_KeyPressEventHandler __prTextBox_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        event __prTextBox_ChangeEventHandler __prTextBox_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prTextBox_ClickEventHandler __prTextBox_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        event __prTextBox_DblClickEventHandler __prTextBox_Event.DblClick
        {
            add { add_DblClick(value); }
            remove { remove_DblClick(value); }
        }

        event __prTextBox_KeyDownEventHandler __prTextBox_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prTextBox_KeyUpEventHandler __prTextBox_Event.KeyUp
        {
            add { add_KeyUp(value); }
            remove { remove_KeyUp(value); }
        }

        /// <summary>
        /// This is the destructor for the text-box provider. A failure partway through is
        /// swallowed, so the finalizer thread never sees an exception from here.
        /// </summary>
        ~__prTextBox_EventProvider()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // Every cast here expects __prTextBox_SinkHelper; entries of other types
                        // never reach Unadvise.
                        __prTextBox_SinkHelper sinkHelper = (__prTextBox_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prUF_EventProvider
    {
        /// <summary>
        /// Change and KeyDown forward to their add_ and remove_ pairs, in the same order as their
        /// IDs 1 and 2.
        /// </summary>
        event __prUF_ChangeEventHandler __prUF_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prUF_KeyDownEventHandler __prUF_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        /// <summary>
        /// This is the public Finalize for the UF provider, which must be called by code to take
        /// effect.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prUF_SinkHelper sinkHelper = (__prUF_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // One release follows all the unadvises; nothing in this body clears
                    // m_ConnectionPoint afterwards.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prValor_EventProvider
    {
        /// <summary>
        /// There are four pairs, Change, KeyPress, KeyDown and Click, in the order of their IDs 1
        /// to 4.
        /// </summary>
        event __prValor_ChangeEventHandler __prValor_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prValor_KeyPressEventHandler __prValor_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        event __prValor_KeyDownEventHandler __prValor_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        event __prValor_ClickEventHandler __prValor_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }
    }

    internal sealed partial class __prVeiCarroceria_EventProvider
    {
        /// <summary>
        /// Change is the single pair, which is also the case in most of the prVei* providers below.
        /// </summary>
        event __prVeiCarroceria_ChangeEventHandler __prVeiCarroceria_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public teardown for the carroceria provider, identical in flow to the rest
        /// apart from the helper type in the cast.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiCarroceria_SinkHelper sinkHelper = (__prVeiCarroceria_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiCategoria_EventProvider
    {
        /// <summary>
        /// Change is forwarded as received, null included.
        /// </summary>
        event __prVeiCategoria_ChangeEventHandler __prVeiCategoria_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public Finalize for the categoria provider. It locks, unadvises each helper
        /// by its cookie, releases the connection point, and then unlocks.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiCategoria_SinkHelper sinkHelper = (__prVeiCategoria_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiChassi_EventProvider
    {
        /// <summary>
        /// There are two pairs, Change then KeyDown, the same set as in the UF and placa providers.
        /// </summary>
        event __prVeiChassi_ChangeEventHandler __prVeiChassi_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prVeiChassi_KeyDownEventHandler __prVeiChassi_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        /// <summary>
        /// This is the chassi provider's teardown. If the cast at any index throws, the connection
        /// point stays unreleased because the release line is skipped.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // The helper at each index supplies the cookie that the next line needs.
                        __prVeiChassi_SinkHelper sinkHelper = (__prVeiChassi_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiCombustivel_EventProvider
    {
        /// <summary>
        /// Change is the single event forwarded here.
        /// </summary>
        event __prVeiCombustivel_ChangeEventHandler __prVeiCombustivel_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public teardown for the combustivel provider, run only when called.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiCombustivel_SinkHelper sinkHelper = (__prVeiCombustivel_SinkHelper)m_aEventSinkHelpers[index];
                        // Unadvise is called with the cookie of the helper at the current index,
                        // one call per list entry.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiCor_EventProvider
    {
        /// <summary>
        /// Change is the single event, forwarded without checks.
        /// </summary>
        event __prVeiCor_ChangeEventHandler __prVeiCor_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public teardown for the cor provider, following the same sequence as the
        /// others in this file.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiCor_SinkHelper sinkHelper = (__prVeiCor_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The release is reached only if every Unadvise above returned normally.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiEspecie_EventProvider
    {
        /// <summary>
        /// Change is the only pair for the especie provider.
        /// </summary>
        event __prVeiEspecie_ChangeEventHandler __prVeiEspecie_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is one of the destructor forms, so the finalizer thread runs it for the especie
        /// provider once the provider is unreachable.
        /// </summary>
        ~__prVeiEspecie_EventProvider()
        {
            // The lock on the instance is taken here too, so the finalizer thread waits if any
            // other holder has not yet exited the monitor.
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiEspecie_SinkHelper sinkHelper = (__prVeiEspecie_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiMarca_EventProvider
    {
        /// <summary>
        /// EntradaOK is the single pair, the same event name this file gives __prEndereco_Event.
        /// </summary>
        event __prVeiMarca_EntradaOKEventHandler __prVeiMarca_Event.EntradaOK
        {
            add { add_EntradaOK(value); }
            remove { remove_EntradaOK(value); }
        }

        /// <summary>
        /// This is the public Finalize for the marca provider, where the helper type cast is
        /// __prVeiMarca_SinkHelper.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiMarca_SinkHelper sinkHelper = (__prVeiMarca_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiObservacao_EventProvider
    {
        /// <summary>
        /// There are three pairs, Change, Click and KeyPress, in ID order 1 to 3.
        /// </summary>
        event __prVeiObservacao_ChangeEventHandler __prVeiObservacao_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prVeiObservacao_ClickEventHandler __prVeiObservacao_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        event __prVeiObservacao_KeyPressEventHandler __prVeiObservacao_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        /// <summary>
        /// This is the public teardown for the observacao provider. A null m_ConnectionPoint leaves
        /// it doing nothing beyond locking and unlocking.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // An entry that is not a __prVeiObservacao_SinkHelper throws here and ends
                        // the loop through the catch.
                        __prVeiObservacao_SinkHelper sinkHelper = (__prVeiObservacao_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiPagtos_EventProvider
    {
        /// <summary>
        /// The pagtos provider serves an empty event interface, yet this method still unadvises
        /// whatever helpers the list holds.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiPagtos_SinkHelper sinkHelper = (__prVeiPagtos_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // For example, with zero helpers this line still runs, since only the null
                    // check above guards it.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiPlaca_EventProvider
    {
        /// <summary>
        /// There are two pairs, Change and KeyDown, forwarded in ID order.
        /// </summary>
        event __prVeiPlaca_ChangeEventHandler __prVeiPlaca_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prVeiPlaca_KeyDownEventHandler __prVeiPlaca_Event.KeyDown
        {
            add { add_KeyDown(value); }
            remove { remove_KeyDown(value); }
        }

        /// <summary>
        /// This is the public teardown for the placa provider, following the same lock, loop,
        /// release and unlock order as the rest.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiPlaca_SinkHelper sinkHelper = (__prVeiPlaca_SinkHelper)m_aEventSinkHelpers[index];
                        // Each cookie cuts one connection, so two helpers mean two Unadvise calls
                        // before the release.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiProcedencia_EventProvider
    {
        /// <summary>
        /// Change is the only event of the procedencia provider.
        /// </summary>
        event __prVeiProcedencia_ChangeEventHandler __prVeiProcedencia_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public Finalize for the procedencia provider; the loop bound is the helper
        /// count read once at entry.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiProcedencia_SinkHelper sinkHelper = (__prVeiProcedencia_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiTipo_EventProvider
    {
        /// <summary>
        /// Change is the single pair for the tipo provider.
        /// </summary>
        event __prVeiTipo_ChangeEventHandler __prVeiTipo_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        /// <summary>
        /// This is the public teardown for the tipo provider; any Exception inside is caught and
        /// discarded before the monitor is exited.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiTipo_SinkHelper sinkHelper = (__prVeiTipo_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __prVeiTxtPad_EventProvider
    {
        /// <summary>
        /// There are two pairs, Change and KeyPress, which hold IDs 1 and 2 on __prVeiTxtPad_Event.
        /// </summary>
        event __prVeiTxtPad_ChangeEventHandler __prVeiTxtPad_Event.Change
        {
            add { add_Change(value); }
            remove { remove_Change(value); }
        }

        event __prVeiTxtPad_KeyPressEventHandler __prVeiTxtPad_Event.KeyPress
        {
            add { add_KeyPress(value); }
            remove { remove_KeyPress(value); }
        }

        /// <summary>
        /// This is the public Finalize for the txtpad provider, with __prVeiTxtPad_SinkHelper as
        /// the cast target.
        /// </summary>
        public void Finalize()
        {
            Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint != null)
                {
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        __prVeiTxtPad_SinkHelper sinkHelper = (__prVeiTxtPad_SinkHelper)m_aEventSinkHelpers[index];
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                Monitor.Exit(this);
            }
        }
    }

    internal sealed partial class __ucTipoLancamento_EventProvider
    {
        /// <summary>
        /// Click is the single pair of the last provider, passing the delegate to add_Click or
        /// remove_Click unchanged.
        /// </summary>
        event __ucTipoLancamento_ClickEventHandler __ucTipoLancamento_Event.Click
        {
            add { add_Click(value); }
            remove { remove_Click(value); }
        }

        /// <summary>
        /// This is the final teardown in the file. Like every public Finalize here, it runs only
        /// when called, and it shares the lock-loop-release-unlock body of the destructor forms.
        /// </summary>
        public void Finalize()
        {
            // The lock is on this provider instance, so this teardown does not overlap with other
            // code that locks the same object.
            Monitor.Enter(this);
            try
            {
                // Without a connection point there is nothing to unadvise, and control drops to
                // the finally.
                if (m_ConnectionPoint != null)
                {
                    // The count is fixed at entry; for example, with one helper, the loop runs
                    // once, for index 0.
                    int count = m_aEventSinkHelpers.Count;
                    for (int index = 0; index < count; index++)
                    {
                        // The cast to __ucTipoLancamento_SinkHelper exposes the cookie; an entry
                        // of any other type throws into the catch.
                        __ucTipoLancamento_SinkHelper sinkHelper = (__ucTipoLancamento_SinkHelper)m_aEventSinkHelpers[index];
                        // The cookie undoes that helper's connection only, and the list entry is
                        // left in place.
                        m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    // The connection point is released once, after all helpers have been unadvised
                    // without an exception.
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                // The monitor is exited on every path, including after the catch has swallowed a
                // failure.
                Monitor.Exit(this);
            }
        }
    }
}
