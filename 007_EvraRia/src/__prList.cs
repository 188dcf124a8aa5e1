/*
 * Declares dispatch-only COM interfaces whose members are void callbacks, and one delegate per
 * callback. Each interface is imported by its Guid and called through IDispatch, so a call is
 * bound by its DispId, not by where the member sits in the declaration. The methods have no
 * managed body; calls land on whatever object implements the interface. Each delegate repeats its
 * method's parameter list and marshaling attributes, so a handler of that delegate type receives
 * the same arguments and can write back the same by-reference values.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// Twenty-seven members use DispIds 1 through 27, each exactly once. The ids, not the listed
    /// order, must match the COM side, so reordering members is harmless but renumbering one routes
    /// that call to the wrong member. The Guid must equal the interface identifier the COM side
    /// uses, or the interface is not recognised as the same one. FHidden, FNonExtensible and
    /// FDispatchable are type library flags recorded as metadata.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("EC28A7EF-B397-44A7-BF62-327E2CF362C9")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prList
    {
        /// <summary>
        /// InternalCall marks the method as having no IL body. PreserveSig keeps the void signature
        /// as written instead of rewriting it around an HRESULT return.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void BotaoImprimirClick();

        /// <summary>
        /// Both bools are in-only, so anything the handler assigns to them stays local and never
        /// reaches the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(19)]
        void DepoisDeImprimirLista([In] bool bInfoMostrouPreview, [In] bool bInfoImprimiuEmFolha);

        /// <summary>
        /// FUiDefault flags this member as the type's default member for user-interface purposes.
        /// Only this member and Change on __prMask carry that flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
        void BotaoClick();

        /// <summary>
        /// [In][Out] ref makes the bool travel both ways: whatever the handler leaves in it is
        /// copied back to the caller when the call returns. If the handler leaves it untouched, the
        /// incoming value goes back unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        void AntesDeIniciarRemocaoItens([In] [Out] ref bool bCancelar);

        /// <summary>
        /// The int index is in/out here, while DepoisDeRemoverItem below receives its index by
        /// value. Only this call can hand a changed index back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        void AntesDeRemoverItem([In] [Out] ref int iIndex);

        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DepoisDeRemoverItem([In] int iIndex);

        /// <summary>
        /// BotaoFecharClick, BotaoOKClick and BotaoCancelarClick share this shape: a single in/out
        /// bool returned to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(20)]
        void BotaoFecharClick([In] [Out] ref bool bCancelaUnloadAutomatico);

        /// <summary>
        /// The in/out bool here is followed by BotaoLocalizarEnvia, which takes no arguments and so
        /// can return nothing to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(21)]
        void BotaoLocalizarValida([In] [Out] ref bool bCancelaEnvio);

        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BotaoLocalizarEnvia();

        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ItemClick([In] int iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(7)]
        void ItemCheck([In] int iIndex);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(10)]
        void ListClear();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(23)]
        void AntesDeAgruparItens([In] [Out] ref bool bCancela);

        /// <summary>
        /// objNothing is marshaled as an IDispatch pointer in both directions, so a handler can
        /// replace the object and the caller receives the new reference. The bool beside it is also
        /// in/out.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        void AntesAbrirMenu([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object objNothing, [In] [Out] ref bool bCancelaMenu);

        /// <summary>
        /// sToolName arrives as a BSTR converted to a managed string and is input only; only the
        /// bool is returned to the caller.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ItemMenuClicado([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [Out] ref bool bCancelaItem);

        /// <summary>
        /// The index is a 16-bit short, unlike the int indices of the item methods, and it is
        /// passed in/out.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ColunaClicada([In] [Out] ref short iIndice);

        /// <summary>
        /// The first index is input only, while the second is in/out, so a handler can substitute a
        /// different position that the caller then reads.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        void AntesDeMoverItem([In] int iItemSelecionado, [In] [Out] ref int iNovaPosicao);

        /// <summary>
        /// Two in/out bools in one call let a handler set both values from the single input index.
        /// </summary>
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void HabilitaBotoesMovimento([In] int iItemSelecionado, [In] [Out] ref bool bHabBotaoUP, [In] [Out] ref bool bHabBotaoDOWN);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(24)]
        void HabilitaItensMenuLista();

        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Refreshing();

        /// <summary>
        /// All four arguments are in/out: Button and Shift as 16-bit shorts, x and Y as
        /// single-precision floats. MouseMove, MouseUp and the MouseUp on __prPainel share this
        /// exact shape.
        /// </summary>
        [DispId(17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseDown([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(18)]
        void MouseMove([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(8)]
        void MouseUp([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(9)]
        void DblClick();

        /// <summary>
        /// KeyCode and Shift are in/out shorts, the same pair used by KeyDown and KeyUp on __prMask
        /// and __prTextBox.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        void KeyUp([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(26)]
        void BotaoOKClick([In] [Out] ref bool bCancelaUnloadAutomatico);

        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BotaoCancelarClick([In] [Out] ref bool bCancelaUnloadAutomatico);
    }

    /// <summary>
    /// The delegates below map one to one onto the __prList methods and are named after them,
    /// listed alphabetically rather than by DispId. ComVisible(false) keeps them out of what is
    /// exported to COM. When a method signature changes, its delegate must change the same way.
    /// </summary>
    [ComVisible(false)]
    public delegate void __prList_AntesAbrirMenuEventHandler([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object objNothing, [In] [Out] ref bool bCancelaMenu);

    [ComVisible(false)]
    public delegate void __prList_AntesDeAgruparItensEventHandler([In] [Out] ref bool bCancela);

    [ComVisible(false)]
    public delegate void __prList_AntesDeIniciarRemocaoItensEventHandler([In] [Out] ref bool bCancelar);

    [ComVisible(false)]
    public delegate void __prList_AntesDeMoverItemEventHandler([In] int iItemSelecionado, [In] [Out] ref int iNovaPosicao);

    [ComVisible(false)]
    public delegate void __prList_AntesDeRemoverItemEventHandler([In] [Out] ref int iIndex);

    [ComVisible(false)]
    public delegate void __prList_BotaoCancelarClickEventHandler([In] [Out] ref bool bCancelaUnloadAutomatico);

    [ComVisible(false)]
    public delegate void __prList_BotaoClickEventHandler();

    [ComVisible(false)]
    public delegate void __prList_BotaoFecharClickEventHandler([In] [Out] ref bool bCancelaUnloadAutomatico);

    [ComVisible(false)]
    public delegate void __prList_BotaoImprimirClickEventHandler();

    [ComVisible(false)]
    public delegate void __prList_BotaoLocalizarEnviaEventHandler();

    [ComVisible(false)]
    public delegate void __prList_BotaoLocalizarValidaEventHandler([In] [Out] ref bool bCancelaEnvio);

    [ComVisible(false)]
    public delegate void __prList_BotaoOKClickEventHandler([In] [Out] ref bool bCancelaUnloadAutomatico);

    [ComVisible(false)]
    public delegate void __prList_ColunaClicadaEventHandler([In] [Out] ref short iIndice);

    [ComVisible(false)]
    public delegate void __prList_DblClickEventHandler();

    [ComVisible(false)]
    public delegate void __prList_DepoisDeImprimirListaEventHandler([In] bool bInfoMostrouPreview, [In] bool bInfoImprimiuEmFolha);

    [ComVisible(false)]
    public delegate void __prList_DepoisDeRemoverItemEventHandler([In] int iIndex);

    [ComVisible(false)]
    public delegate void __prList_HabilitaBotoesMovimentoEventHandler([In] int iItemSelecionado, [In] [Out] ref bool bHabBotaoUP, [In] [Out] ref bool bHabBotaoDOWN);

    [ComVisible(false)]
    public delegate void __prList_HabilitaItensMenuListaEventHandler();

    [ComVisible(false)]
    public delegate void __prList_ItemCheckEventHandler([In] int iIndex);

    [ComVisible(false)]
    public delegate void __prList_ItemClickEventHandler([In] int iIndex);

    [ComVisible(false)]
    public delegate void __prList_ItemMenuClicadoEventHandler([In] [MarshalAs(UnmanagedType.BStr)] string sToolName, [In] [Out] ref bool bCancelaItem);

    [ComVisible(false)]
    public delegate void __prList_KeyUpEventHandler([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

    [ComVisible(false)]
    public delegate void __prList_ListClearEventHandler();

    [ComVisible(false)]
    public delegate void __prList_MouseDownEventHandler([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

    [ComVisible(false)]
    public delegate void __prList_MouseMoveEventHandler([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

    [ComVisible(false)]
    public delegate void __prList_MouseUpEventHandler([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

    [ComVisible(false)]
    public delegate void __prList_RefreshingEventHandler();

    /// <summary>
    /// Two members: Selecionado passes an in-only bool, and Change takes no arguments.
    /// </summary>
    [ComImport]
    [Guid("A4D6ECD6-2244-4D00-B165-E49622CE06DB")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface __prLocalizaOrgao
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Selecionado([In] bool bSelect);

        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();
    }

    [ComVisible(false)]
    public delegate void __prLocalizaOrgao_ChangeEventHandler();

    [ComVisible(false)]
    public delegate void __prLocalizaOrgao_SelecionadoEventHandler([In] bool bSelect);

    /// <summary>
    /// Four members with DispIds 1 to 4. KeyPress passes a single in/out short, and KeyDown passes
    /// a key code and shift pair, both written back to the caller.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("4FD213C9-3472-11D7-ADFC-0040A70482AC")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prMask
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FUiDefault)]
        void Change();

        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyPress([In] [Out] ref short KeyAscii);

        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDown([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Click();
    }

    [ComVisible(false)]
    public delegate void __prMask_ChangeEventHandler();

    [ComVisible(false)]
    public delegate void __prMask_ClickEventHandler();

    [ComVisible(false)]
    public delegate void __prMask_KeyDownEventHandler([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

    [ComVisible(false)]
    public delegate void __prMask_KeyPressEventHandler([In] [Out] ref short KeyAscii);

    /// <summary>
    /// This single-member interface has the same in/out mouse signature used by the __prList mouse
    /// members, under DispId 1.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("E0BA1023-A02F-479F-BE4D-2458C27744ED")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prPainel
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseUp([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);
    }

    [ComVisible(false)]
    public delegate void __prPainel_MouseUpEventHandler([In] [Out] ref short Button, [In] [Out] ref short Shift, [In] [Out] ref float x, [In] [Out] ref float Y);

    /// <summary>
    /// The only member is an argument-less Change, so a handler learns nothing from the call beyond
    /// the fact that it happened.
    /// </summary>
    [ComImport]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [Guid("E7CB7D38-D238-4725-9A57-3B6C648B4B92")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface __prProtocolo
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Change();
    }

    [ComVisible(false)]
    public delegate void __prProtocolo_ChangeEventHandler();

    /// <summary>
    /// Three members; the Y argument differs in direction between the two Monta members below.
    /// </summary>
    [ComImport]
    [Guid("170448A2-6E9D-44E3-820B-60FB039F7907")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __prRelatorio
    {
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void NovaPagina();

        /// <summary>
        /// Y is marshaled as a VARIANT (UnmanagedType.Struct on object) and is in/out. The handler
        /// may change its value or even its type, and the caller sees the result.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MontaCabecalhoManual([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object Y);

        /// <summary>
        /// Here Y is a VARIANT passed by value, so, unlike in MontaCabecalhoManual, any change the
        /// handler makes is not returned to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        void MontaRodapeManual([In] [MarshalAs(UnmanagedType.Struct)] object Y);
    }

    /// <summary>
    /// The Y delegates keep the same split: ref for MontaCabecalhoManual, by value for
    /// MontaRodapeManual.
    /// </summary>
    [ComVisible(false)]
    public delegate void __prRelatorio_MontaCabecalhoManualEventHandler([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object Y);

    [ComVisible(false)]
    public delegate void __prRelatorio_MontaRodapeManualEventHandler([In] [MarshalAs(UnmanagedType.Struct)] object Y);

    [ComVisible(false)]
    public delegate void __prRelatorio_NovaPaginaEventHandler();

    /// <summary>
    /// Single Click member with DispId 1. Its Guid differs from that of __prMask only in the first
    /// group, so take care when copying GUIDs between these declarations.
    /// </summary>
    [ComImport]
    [Guid("4FD213E9-3472-11D7-ADFC-0040A70482AC")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface __prSoftButton
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Click();
    }

    [ComVisible(false)]
    public delegate void __prSoftButton_ClickEventHandler();

    /// <summary>
    /// Six members, DispIds 1 to 6. KeyPress, Change, Click and KeyDown share names and signatures
    /// with __prMask but carry different DispIds, so a sink bound for one interface cannot serve
    /// the other. DblClick and KeyUp exist only here.
    /// </summary>
    [ComImport]
    [Guid("3D5262BF-273D-4B63-B9E5-3EED3176C00C")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface __prTextBox
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void KeyPress([In] [Out] ref short KeyAscii);

        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Change();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Click();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        void DblClick();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        void KeyDown([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        void KeyUp([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);
    }

    /// <summary>
    /// One delegate per __prTextBox member, again listed alphabetically, with KeyDown and KeyUp
    /// keeping the in/out short pair.
    /// </summary>
    [ComVisible(false)]
    public delegate void __prTextBox_ChangeEventHandler();

    [ComVisible(false)]
    public delegate void __prTextBox_ClickEventHandler();

    [ComVisible(false)]
    public delegate void __prTextBox_DblClickEventHandler();

    [ComVisible(false)]
    public delegate void __prTextBox_KeyDownEventHandler([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);

    [ComVisible(false)]
    public delegate void __prTextBox_KeyPressEventHandler([In] [Out] ref short KeyAscii);

    [ComVisible(false)]
    public delegate void __prTextBox_KeyUpEventHandler([In] [Out] ref short KeyCode, [In] [Out] ref short Shift);
}
