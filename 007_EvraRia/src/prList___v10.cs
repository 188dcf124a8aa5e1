/*
 * Declares the COM contract through which managed code drives an unmanaged list object: its rows,
 * columns, check boxes and selection, its menu items, status bar, criteria bar, colours, fonts and
 * print settings. No member has a body. The interface is ComImport and each member is an
 * InternalCall runtime method, so the runtime's COM interop forwards every call to the object
 * behind the interface pointer and converts arguments as BSTR, VARIANT, VARIANT_BOOL, IDispatch or
 * SAFEARRAY, as the attributes say. Many properties appear as separate get_ and set_ methods, and
 * their setters take the value by ref. The interface has no InterfaceType attribute, so it is
 * treated as dual: early-bound calls use vtable slots in declaration order, and late-bound calls
 * use the DispId values.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

namespace EvraRia
{
    /// <summary>
    /// This is the IID the runtime asks for through QueryInterface when a COM object is cast to
    /// this interface. If the object does not support it, the cast throws InvalidCastException, so
    /// the GUID has to stay exactly as declared.
    /// </summary>
    [Guid("A4BACB42-7486-4422-BC40-E208B64FCAEC")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prList___v10
    {
        /// <summary>
        /// This is an ordinary C# property, and both accessors share DispId 1073938432, so
        /// late-bound callers see one property. The bool crosses as a 16-bit VARIANT_BOOL (true is
        /// -1, false is 0), which is the COM interop default even without a MarshalAs attribute.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao
        {
            // Accessors take vtable slots in the order they are declared, getter first here.
            // Swapping them or moving the property shifts every later slot, and early-bound calls
            // then reach the wrong entry.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938432)]
            get;
            // With [param: In] the new value is marshalled only into the object and nothing is
            // copied back to the caller.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1073938432)]
            [param: In]
            set;
        }

        /// <summary>
        /// -552 is the standard DISPID_ABOUTBOX, the identifier containers look up to offer an
        /// About command, so it cannot be renumbered like the others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(-552)]
        void About();

        /// <summary>
        /// This takes no arguments and returns nothing. A failing HRESULT from the object surfaces
        /// as a COMException in the caller, not as a return value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809395)]
        void Refresh();

        /// <summary>
        /// This is declared as a bare SpecialName method, not a C# property, so callers write
        /// get_PodeCopiar() explicitly. It shares DispId 1745027121 with set_PodeCopiar so that
        /// late binding sees a single property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027121)]
        bool get_PodeCopiar();
        /// <summary>
        /// The value is passed by ref with [In][Out], so the object may write a different value
        /// back into the caller's variable. C# allows ref to be omitted on calls through a
        /// ComImport interface, in which case a temporary receives any write-back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027121)]
        void set_PodeCopiar([In][Out] [MarshalAs(UnmanagedType.VariantBool)] ref bool p0);

        /// <summary>
        /// This follows the same property pattern as CancelaImpressao: one DispId for both
        /// accessors and a VARIANT_BOOL on the wire.
        /// </summary>
        [DispId(1745027120)]
        bool MultiSelect
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027120)]
            get;
            // The setter follows the getter in slot order, as in every property-syntax member of
            // this interface.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027120)]
            [param: In]
            set;
        }

        /// <summary>
        /// PrTipoMenuLista crosses as its underlying integer. The marshaller does not check that
        /// the value is one of the enum's declared members, so a cast integer reaches the object
        /// unchanged.
        /// </summary>
        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027119)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027119)]
            [param: In]
            set;
        }
        /// <summary>
        /// This has the same enum type and accessor layout as TipoMenu but its own DispId,
        /// 1745027118, so the object sees the two as separate members.
        /// </summary>
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027118)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027118)]
            [param: In]
            set;
        }
        /// <summary>
        /// IndexerName gives this indexer the metadata name ItemMenuCaption. C# code writes
        /// list[key], while late binding resolves it through DispId 1745027116, and the key is a
        /// menu item key of the same kind the get_ItemMenu* methods take.
        /// </summary>
        [IndexerName("ItemMenuCaption")]
        [DispId(1745027116)]
        string this[[In][MarshalAs(UnmanagedType.BStr)] string sToolName]
        {
            // The caption comes back as a BSTR that interop turns into a managed string and then
            // frees.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027116)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The key and the new caption both go in as BSTRs, key first, matching the order COM
            // uses for parameterised property puts.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027116)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// E.g. prList.get_ItemMenuEnabled("ADICIONAR")
        /// </summary>
        /// <param name="sToolName">Este parâmetro deve ser a CHAVE do item do menu a ser verificado.
        /// Esta chave é definida pelo desenvolvedor em:
        /// Classe: CItemMenuLista
        /// Propriedade: Chave
        /// Ou no Menu da PRList>Menu Principal>Nº Coluna>Itens do Menu
        /// Propriedade "Chave:" Default: Texto do item do menu retirando os espaços</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027115)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// In COM parameterised property puts the new value comes last. So this setter takes the
        /// key first and the VARIANT_BOOL flag as p1, under the same DispId as get_ItemMenuEnabled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027115)]
        void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// E.g.: prList.get_ItemMenuSemPermissao("ADICIONAR")
        /// Obtém se o usuário logado NÃO possui a permissão para utilizar este item do menu
        /// </summary>
        /// <param name="sToolName">Este parâmetro deve ser a CHAVE do item do menu a ser verificado.
        /// Esta chave é definida pelo desenvolvedor em:
        /// Classe: CItemMenuLista
        /// Propriedade: Chave
        /// Ou no Menu da PRList>Menu Principal>Nº Coluna>Itens do Menu
        /// Propriedade "Chave:" Default: Texto do item do menu retirando os espaços</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027114)]
        bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// This has the same shape as set_ItemMenuEnabled: BSTR key, then the VARIANT_BOOL value
        /// p1, both by value, so nothing is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027114)]
        void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// E.g: prList.get_ItemMenuVisible("ADICIONAR")
        /// </summary>
        /// <param name="sToolName">Este parâmetro deve ser a CHAVE do item do menu a ser verificado.
        /// Esta chave é definida pelo desenvolvedor em:
        /// Classe: CItemMenuLista
        /// Propriedade: Chave
        /// Ou no Menu da PRList>Menu Principal>Nº Coluna>Itens do Menu
        /// Propriedade "Chave:" Default: Texto do item do menu retirando os espaços</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027113)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// FNonBrowsable hides this setter from type library browsers, as it does its getter. The
        /// flag changes only tooling, not whether the call is dispatched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027113)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);

        /// <summary>
        /// The property is typed as object but marshalled as an IDispatch pointer, so the value
        /// must be a COM object that exposes IDispatch, or null. A managed object is handed over
        /// through a COM callable wrapper.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons
        {
            // The getter returns a runtime callable wrapper over the IDispatch. Its members are
            // reached through dynamic or reflection, because no static type is declared here.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027112)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
            // The setter sends the reference in only, so the caller keeps its own reference
            // afterwards.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027112)]
            [param: In]
            [param: MarshalAs(UnmanagedType.IDispatch)]
            set;
        }
        /// <summary>
        /// E.g.:
        /// Me.OfraBarPesquisar.Menu = Me.OfraList.pItemMenu("PESQUISAR").Menu
        /// Me.OfraList.SetaMenuPersonalizadoPorBand Me.OfraBarPesquisar
        /// Me.ofraMovBanco.SetaMenuPersonalizadoPorBand Me.pmMenuEditar
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809396)]
        void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);
        /// <summary>
        /// The SAFEARRAY here is passed by ref with no declared element type, so its element type
        /// comes from the managed array the caller builds. SetaMenuPersonalizado, by contrast, pins
        /// its elements to PrItemMenuLista records.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809397)]
        void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);
        /// <summary>
        /// Seta os menus personalizados para um menu.
        /// Exemplo de utilização:
        /// (Há também utilizando código VBA um Wizard.dot para geração do código)
        /// Dim MenusPersonalizado(1 To 11) As EvraRia.PrItemMenuLista
        /// MenusPersonalizado(1).Caption = "-"
        ///
        /// MenusPersonalizado(2).Caption = "&Cancelar pesquisa"
        /// MenusPersonalizado(2).Chave = "CANCELAR"
        /// MenusPersonalizado(2).Tooltip = "Cancelar pesquisa"
        /// MenusPersonalizado(2).Picture = ""
        /// MenusPersonalizado(2).HelpContextId = 0
        /// MenusPersonalizado(2).Visible = False
        /// MenusPersonalizado(2).Enabled = False
        ///
        /// prList.SetaMenuPersonalizado MenusPersonalizado
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809398)]
        void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);
        /// <summary>
        /// E.g.:
        /// Me.OfraList.AdicionaMenuNaAplicacao Me.pmMenuEditar, "E&ditar"
        /// Me.OfraList.EscondeMenuNaAplicacao
        /// Me.OfraList.MostraMenuNaAplicacao
        /// Nota: Para esconder ou mostrar o menu é preciso que tenha adicionado o menu antes com o AdicionaMenuNaAplicacao
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809401)]
        void AdicionaMenuNaAplicacao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In][MarshalAs(UnmanagedType.BStr)] string sCaption);
        /// <summary>
        /// This takes no argument and acts on the menu registered by the earlier
        /// AdicionaMenuNaAplicacao call. MostraMenuNaAplicacao is its counterpart.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809402)]
        void EscondeMenuNaAplicacao();
        /// <summary>
        /// This is the counterpart of EscondeMenuNaAplicacao on its own DispId, 1610809403. It
        /// likewise needs no argument because the menu was supplied when it was added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809403)]
        void MostraMenuNaAplicacao();

        /// <summary>
        /// Obtém a quantidade de itens checados.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809404)]
        int ContaItensChecados();
        /// <summary>
        /// Obtém a quantidade de itens selecionados.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809405)]
        int ContaItensSelecionados();
        /// <summary>
        /// Obtém os índices dos itens selecionados.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809406)]
        bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

        /// <summary>
        /// NaoSelecionar is a plain VARIANT_BOOL property with both accessors under DispId
        /// 1745027111.
        /// </summary>
        [DispId(1745027111)]
        bool NaoSelecionar
        {
            // The getter comes first, then the setter, fixing their two consecutive vtable slots.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027111)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027111)]
            [param: In]
            set;
        }
        /// <summary>
        /// Here the setter is declared before the getter, the reverse of most pairs above.
        /// Declaration order fixes vtable slots, so this order must be kept.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027110)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_EnabledAtualizaStatus([In][Out] ref bool p0);
        /// <summary>
        /// The getter takes the slot after set_EnabledAtualizaStatus. Both are FNonBrowsable, which
        /// affects only what type library browsers show.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027110)]
        bool get_EnabledAtualizaStatus();
        /// <summary>
        /// The caption goes in as a BSTR by ref with [In][Out], so a string the object writes back
        /// replaces the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027109)]
        void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// This reads the caption back as a managed string converted from the returned BSTR. It
        /// uses the setter's DispId, 1745027109.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();
        /// <summary>
        /// The flag is explicitly a VARIANT_BOOL and is passed by ref, so call it with a bool
        /// variable or rely on C#'s ref omission for COM calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027108)]
        void set_BotaoVisivel([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
        /// <summary>
        /// The getter of the BotaoVisivel pair follows its setter in slot order, as with the other
        /// Botao* pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027108)]
        bool get_BotaoVisivel();
        /// <summary>
        /// This uses the same by-ref VARIANT_BOOL pattern as set_BotaoVisivel, under DispId
        /// 1745027107.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027107)]
        void set_BotaoEnabled([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
        /// <summary>
        /// The getter is the partner of set_BotaoEnabled and shares DispId 1745027107.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027107)]
        bool get_BotaoEnabled();
        /// <summary>
        /// This is another by-ref VARIANT_BOOL setter. The set-then-get order of the pair fixes its
        /// two slots.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027106)]
        void set_BotaoEliminar([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
        /// <summary>
        /// The getter of the BotaoEliminar pair shares DispId 1745027106 with its setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027106)]
        bool get_BotaoEliminar();
        /// <summary>
        /// The singular counter text goes in as a by-ref BSTR. It and ContadorPlural are separate
        /// members with separate DispIds, so each must be set on its own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027105)]
        void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// This returns the singular counter text set through set_ContadorSingular.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027105)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();
        /// <summary>
        /// The plural counter text uses the same by-ref BSTR pattern, under DispId 1745027104.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027104)]
        void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// This returns the plural counter text as a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027104)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();
        /// <summary>
        /// The property is read-only: only a getter exists, so assigning ColunaCount in C# does not
        /// compile and no setter slot is reserved.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount
        {
            // FNonBrowsable on this getter hides it from browsers without changing how it is
            // called.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027103)]
            get;
        }
        /// <summary>
        /// ListCount is a read-only 32-bit count. Several row parameters below, such as
        /// ListRemove's iIndex and GetRowIndex's result, are 16-bit shorts, so rows above 32767
        /// cannot be addressed through them.
        /// </summary>
        [DispId(1745027102)]
        int ListCount
        {
            // The getter is the only accessor, likewise FNonBrowsable.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027102)]
            get;
        }
        /// <summary>
        /// This bool has no MarshalAs but still crosses as VARIANT_BOOL, the COM interface default.
        /// Passing it by ref lets the object write a value back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027101)]
        void set_OrdenaPorColuna([In][Out] ref bool p0);
        /// <summary>
        /// The getter of the OrdenaPorColuna pair is declared after the setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027101)]
        bool get_OrdenaPorColuna();
        /// <summary>
        /// SelecaoPorLinha uses the same set-then-get by-ref bool pattern, under DispId 1745027100.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027100)]
        void set_SelecaoPorLinha([In][Out] ref bool p0);
        /// <summary>
        /// This returns the current SelecaoPorLinha flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027100)]
        bool get_SelecaoPorLinha();
        /// <summary>
        /// QuebraColunasImpressao uses property syntax, so its setter takes the value by value,
        /// unlike the by-ref set_ methods around it.
        /// </summary>
        [DispId(1745027099)]
        bool QuebraColunasImpressao
        {
            // The getter comes first, then the setter, in slot order.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027099)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027099)]
            [param: In]
            set;
        }
        /// <summary>
        /// GridLines is a by-ref bool setter, declared before its getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027098)]
        void set_GridLines([In][Out] ref bool p0);
        /// <summary>
        /// The getter of the GridLines pair shares DispId 1745027098.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027098)]
        bool get_GridLines();
        /// <summary>
        /// CheckBox is a by-ref bool setter. The note on CheckList below says that method consults
        /// this flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027097)]
        void set_CheckBox([In][Out] ref bool p0);
        /// <summary>
        /// The getter of the CheckBox pair shares DispId 1745027097.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027097)]
        bool get_CheckBox();
        /// <summary>
        /// This is an indexed setter: a 32-bit row index, then the VARIANT_BOOL value p1, both by
        /// value. Unlike the parameterless setters, nothing is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027096)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_Check([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// This reads the check state of the row given by iIndex, using the same index type as
        /// set_Check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027096)]
        bool get_Check([In] int iIndex);
        /// <summary>
        /// Column visibility is indexed by a 32-bit column number here, while ColunaOrdena and
        /// OrdenarColuna below take a 16-bit short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027095)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ColunaVisivel([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// The getter counterpart takes the same int column index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027095)]
        bool get_ColunaVisivel([In] int iIndex);
        /// <summary>
        /// This is an indexed setter for whether a column may be sorted: column first, VARIANT_BOOL
        /// value second.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027094)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// This reads the per-column sort permission and shares DispId 1745027094 with its setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027094)]
        bool get_ColunaPodeOrdenar([In] int iIndex);
        /// <summary>
        /// Passado uma variante como Array de Variant de uma planilha do excel.
        /// A PRList já irá colocar os itens checados na lista.
        /// Obs.: A PRList verifica na primeira linha se tem CheckBox na coluna de acordo com a propriedade CheckBox.
        /// Se não tiver ele adiciona a checkbox e depois copia os dados para a lista.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809407)]
        void CheckList([In][Out] ref Array sLista);
        /// <summary>
        /// The status text goes in as a by-ref BSTR, under DispId 1745027093.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027093)]
        void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// This returns the status text as a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027093)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();
        /// <summary>
        /// This is a by-ref VARIANT_BOOL setter for status bar visibility.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027092)]
        void set_StatusBarVisible([In][Out][MarshalAs(UnmanagedType.VariantBool)] ref bool p0);
        /// <summary>
        /// The getter partner of set_StatusBarVisible.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027092)]
        bool get_StatusBarVisible();
        /// <summary>
        /// The selected item number is a by-ref 32-bit int, so the object may write a different
        /// value back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027091)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        void set_ItemSelecionado([In][Out] ref int p0);
        /// <summary>
        /// This returns the selected item number as int. The setter comes before the getter in slot
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027091)]
        int get_ItemSelecionado();

        /// <summary>
        /// iColuna is optional with a default of 1 but comes before the required value p2. C#
        /// therefore cannot skip it by position; use a named argument, as in set_ListItemTag(3, p2:
        /// tag). The tag crosses as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027090)]
        void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);

        /// <summary>
        /// The column default of 1 matches the setter, so get_ListItemTag(3) reads the same cell
        /// that set_ListItemTag(3, p2: tag) writes. The value comes back as a boxed VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027090)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// This has the same layout as set_ListItemTag, but the cell value is a BSTR. An optional
        /// column before a required value again calls for a named argument to skip it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027089)]
        void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column defaults to 1, so get_ListItem(5) and get_ListItem(5, 1) read the same cell.
        /// The row index is a 32-bit int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027089)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// This has no row parameter, unlike set_ListItem. The optional column (default 1) precedes
        /// the required BSTR p1, so skip it with set_ListSelected(p1: text).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027088)]
        void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Called with no argument, this reads column 1, the same default set_ListSelected uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [DispId(1745027088)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);

        /// <summary>
        /// Both the row and the column are VARIANTs here, while get_ListItem fixes int and short.
        /// The C# type of each argument therefore decides the VARIANT type the object receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027087)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);
        /// <summary>
        /// The setter mirrors the getter's two VARIANT arguments and appends the BSTR value p2, in
        /// the usual COM order with the value last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027087)]
        void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column is a VARIANT, so any value a VARIANT can hold is accepted at the interop
        /// level.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);

        /// <summary>
        /// The setter takes the VARIANT column, then the BSTR value p1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027086)]
        void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// OLE_COLOR arrives as uint laid out 0x00BBGGRR. Pure red is 0x000000FF and pure blue is
        /// 0x00FF0000. A high byte of 0x80 marks a system colour index rather than an RGB value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027085)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The colour goes by ref as a uint in the same OLE_COLOR layout. Converting a
        /// System.Drawing.Color requires building the BGR value, for example ColorTranslator.ToOle.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027085)]
        void set_BackColor([In][Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The getter uses the same OLE_COLOR uint layout as get_BackColor.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027084)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        /// <summary>
        /// This is a by-ref OLE_COLOR setter, declared after its getter, unlike most of the
        /// set-first pairs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027084)]
        void set_ForeColor([In][Out] [ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The font is the stdole StdFont interface from the imported stdole library. Assigning it
        /// passes a whole font object rather than individual attributes.
        /// </summary>
        [DispId(1745027083)]
        StdFont Font
        {
            // The getter returns the font as an interface pointer wrapped for managed use.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027083)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            // The setter marshals the font as an interface pointer and passes it in only.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027083)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// E.g. prList.ListRemove prList.ItemSelecionado
        /// ListRemove prList.ListCount - 1
        /// Remove um item da lista pelo índice passado pelo parâmetro
        /// </summary>
        /// <param name="iIndex">Índice Onde o Item está na Lista</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809408)]
        void ListRemove([In] short iIndex);
        /// <summary>
        /// E.g. prList.AtualizardStatus ou Me.prList.AtualizaStatus
        /// Atualiza o texto do StatusBar da lista. StatusBar
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809409)]
        void AtualizaStatus();
        /// <summary>
        /// Atualiza as colunas da lista. Verifica se há alguma inconsistência nas propriedade das colunas
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809410)]
        void AtualizaColunas();
        /// <summary>
        /// Adiciona Uma linha conforme a colunas da lista.
        /// </summary>
        /// <param name="sElementos">Um objeto do tipo Array (Arrays em VBA), onde sElementos(0 to 5)
        /// onde cada elemento do elemento será uma coluna da lista (cada elemento será preenchido correspondente a uma coluna ex.: iIndice 0 = 1o Coluna)</param>
        /// <param name="iIndice">(Opcional.) Para definir em que posição o item foi adicionado.</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809411)]
        void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);
        /// <summary>
        /// Alterar um item já adicionado anteriormente
        /// </summary>
        /// <param name="iIndex">Índice do item que será alterado</param>
        /// <param name="sElementos">Objeto do tipo Array igual a do AdicionaItens</param>
        /// <returns>Passa True ou False em caso de Sucesso ou insucesso</returns>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809412)]
        bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

        /// <summary>
        /// Every argument may be omitted. iInd defaults to the short -1, object parameters without
        /// a default arrive as missing VARIANTs, and bVisivel and bPodeOrdenar default to true but
        /// travel by ref, so the object may write them back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809413)]
        void ColunaAdiciona([In][Optional][DefaultParameterValue((short)(-1))][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// iInd is required here, unlike in ColunaAdiciona. Also bVisivel is passed by value, so a
        /// C# call cannot observe any write-back on it, while bPodeOrdenar stays by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809414)]
        void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// All arguments after iInd are by-ref outputs. Pass variables and read them after the
        /// call. An omitted bVisivel defaults to false, while an omitted bPodeOrdenar defaults to
        /// true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809415)]
        void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);
        /// <summary>
        /// bAscendente is an optional by-ref VARIANT. When omitted it reaches the object as a
        /// missing VARIANT, which the object can tell apart from an explicit false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809416)]
        void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);
        /// <summary>
        /// This takes only a 16-bit column index and no direction argument, unlike OrdenarColuna.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809417)]
        void ColunaOrdena([In] short iIndex);
        /// <summary>
        /// The column to remove is a VARIANT, so the caller's C# type decides what the object
        /// receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809418)]
        void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);
        /// <summary>
        /// bBotaoEnabled is optional with no declared default. Omitting it in C# passes false by
        /// ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809419)]
        void ListClear([In][Out][Optional] ref bool bBotaoEnabled);

        /// <summary>
        /// E.g.:
        /// Private Sub OfraList_ItemMenuChanged(B As Boolean, ByVal sToolName As String)
        /// Select Case sToolName
        ///     Case "COPIARCOMOTEXTO"
        ///         prList.CopiarComotexto
        ///     Case "COPIARCOMOPLANILHA"
        ///         prList.CopiarComoPlanilha
        /// End Select
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809433)]
        void CopiarComotexto();
        /// <summary>
        /// This is the second copy command, with no arguments and its own DispId, 1610809434.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809434)]
        void CopiarComoPlanilha();
        /// <summary>
        /// BotaoImprimirVisivel is a by-ref bool setter, declared before its getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027082)]
        void set_BotaoImprimirVisivel([In][Out] ref bool p0);
        /// <summary>
        /// The getter partner of set_BotaoImprimirVisivel.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027082)]
        bool get_BotaoImprimirVisivel();
        /// <summary>
        /// BotaoImprimirEnabled is a by-ref bool setter, under DispId 1745027081.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027081)]
        void set_BotaoImprimirEnabled([In][Out] ref bool p0);
        /// <summary>
        /// The getter partner of set_BotaoImprimirEnabled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027081)]
        bool get_BotaoImprimirEnabled();
        /// <summary>
        /// Obtém o número máximo de linhas. Valor default =64000.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027080)]
        void set_NumeroMaximoLinhas([In][Out] ref int p0);
        /// <summary>
        /// This reads the row limit as a 32-bit int. The setter above takes a by-ref int under the
        /// same DispId, 1745027080.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027080)]
        int get_NumeroMaximoLinhas();
        /// <summary>
        /// E.g.: prList.SetaClasseGeral OfraMovBanco.pGeral
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809450)]
        void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);
        /// <summary>
        /// Já sam utilizado.
        /// Ou item do botão fim do PR_FR_DBPRList
        /// Comandos para parar o progressbar de pesquisa.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809451)]
        void SetaFimDeConsulta();
        /// <summary>
        /// Cabeçalho utilizado na impressão.
        /// E.g.: Me.OfraList.CabecalhoImpressao = "Impressão: " & OfraGeral.Rs.fields("UsuarioEx").Value & ", Data: " & Now()
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027079)]
        void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// This returns the print header text as a managed string converted from the BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027079)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();
        /// <summary>
        /// CabecalhoCriterio is a by-ref BSTR setter, separate from CabecalhoImpressao with its own
        /// DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027078)]
        void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// The getter partner of set_CabecalhoCriterio.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027078)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();
        /// <summary>
        /// CaracteresPorLinha
        /// Valor Default = 150
        /// Maximo = 200
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027077)]
        void set_CaracteresPorLinha([In][Out] ref short p0);
        /// <summary>
        /// The characters-per-line value is a 16-bit short, so values such as 150 fit easily. The
        /// setter above takes it by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027077)]
        short get_CaracteresPorLinha();
        /// <summary>
        /// This takes no arguments and, unlike the BotaoImprimir* getters and setters, is a plain
        /// method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809452)]
        void BotaoImprimir();

        /// <summary>
        /// The enumSaidaImpressao value goes by ref as its underlying integer, so the object may
        /// write back a different member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027076)]
        void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);
        /// <summary>
        /// The getter partner of set_SaidaImpressao, declared after it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027076)]
        enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// The row index here is a 32-bit int, wider than the short index ListRemove takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809455)]
        void PosicionaListaNoItem([In] int iIndex);
        /// <summary>
        /// This takes no index, unlike PosicionaListaNoItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809456)]
        void PosicionaListaNoItemSelecionado();
        /// <summary>
        /// Enabled is a plain VARIANT_BOOL property under DispId 1745027075.
        /// </summary>
        [DispId(1745027075)]
        bool Enabled
        {
            // The getter is declared before the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027075)]
            [param: In]
            set;
        }
        /// <summary>
        /// Both row and column are required here, unlike get_ListItem, so the column has no
        /// default. The colour comes back in the OLE_COLOR uint layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027074)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

        /// <summary>
        /// The per-cell setter takes row, column, then the OLE_COLOR value p2, all by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027074)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In] [ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// This sets a colour for a row with no column argument, using the same OLE_COLOR uint
        /// layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809457)]
        void SetForeColorLinha([In] int iLinha, [In] [ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// The per-cell bold flag also requires both row and column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027073)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);

        /// <summary>
        /// The per-cell bold setter puts the VARIANT_BOOL value p2 last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027073)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] [MarshalAs(UnmanagedType.VariantBool)] bool p2);
        /// <summary>
        /// This is the row-wide variant of set_ListItemBold and needs no column.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809458)]
        void SetBoldLinha([In] int iLinha, [In] [MarshalAs(UnmanagedType.VariantBool)] bool bValor);
        /// <summary>
        /// enumBotoesMovimentoItens crosses as its underlying integer in both directions.
        /// </summary>
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        {
            // The getter comes first, then the setter, in slot order.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027072)]
            [param: In]
            set;
        }
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809461)]
        void EscondeJanelaProcuraLista();
        /// <summary>
        /// The icon key is a VARIANT, so the caller's C# type decides whether a number or a string
        /// reaches the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809462)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);
        /// <summary>
        /// Here the icon is chosen from enumIconesPreDefinidosPRList rather than by key. PegaIcone
        /// below reports which form a cell uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809463)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);
        /// <summary>
        /// E.g.:
        /// prList.SelecionarItem("admin") (Será selecionado a linha da primeira coluna <seja qual for coluna selecionada> (considerando a coluna 1) onde encontrar a palavra admin como texto inicial)
        /// prList.SelecionarItem("admin", 2) (Será selecionado a linha da 1o coluna onde encontrar a palavra admin como texto inicial somente na 2o coluna)
        /// prList.SelecionarItem 55, 2, False, False, 55 (Será selecionado a primeiro item apartir da linha 55 onde o número é exatamente 55 na 2o coluna)
        /// prList.SelecionarItem 855, 2, True, True, False (Será selecionado somente item onde o texto for igual (texto inteiro) ao texto 855 considerando se tem a mesma casing <Maiusc/Minusc> na 2o coluna)
        /// </summary>
        /// <param name="vProcurarConteudo">Conteúdo a procurar</param>
        /// <param name="iColuna">Coluna padrão 0 (Procura na 1o coluna) or seja qual for a coluna selecionada</param>
        /// <param name="bDiferenciarMaiuscMinusc">Diferencia minuscula de maiuscula.</param>
        /// <param name="bProcurarConteudoInteiro">Verifica se é para procurar conteúdo inteiro</param>
        /// <param name="iApartirItem">Verifica a partir de qual item começar a procura</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809464)]
        int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809465)]
        void ListaItensMenuImmediate();
        /// <summary>
        /// pMenuLista is read-only and returned as an IDispatch wrapper, so its members are reached
        /// late-bound.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista
        {
            // The sole accessor, marshalled as IDispatch.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027194)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        /// <summary>
        /// This is indexed by a 32-bit int and returns a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027197)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);
        /// <summary>
        /// The setter takes the int index, then the BSTR value p1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027197)]
        void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// hWnd is read-only and returned as a boxed VARIANT rather than an integer or IntPtr.
        /// Check the boxed type before converting it.
        /// </summary>
        [DispId(1745027201)]
        object hWnd
        {
            // The sole accessor; its return is marshalled as a VARIANT.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027201)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        /// <summary>
        /// The mouse pointer value is a 16-bit short, and the getter is declared before the setter
        /// here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027200)]
        short get_MousePointer();
        /// <summary>
        /// The pointer value goes by ref, so the object may write back into the caller's short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027200)]
        void set_MousePointer([In][Out] ref short p0);
        /// <summary>
        /// E.g.:
        ///  If prList.ItemMenuChecked("FILTRO") Then
        ///     Me.indSql.Caption = "sim"
        ///  Else
        ///     Me.indSql.Caption = "não"
        ///  End If
        /// </summary>
        /// <param name="sToolName">Chave do item do menu</param>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027204)]
        bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// The setter takes the menu key, then the VARIANT_BOOL value p1, by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027204)]
        void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In][MarshalAs(UnmanagedType.VariantBool)] bool p1);
        /// <summary>
        /// The two coordinates are single-precision floats, and the result is a 32-bit int. The
        /// parameter names differ only in case and do not affect the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809515)]
        int HitTest([In] float x, [In] float Y);
        /// <summary>
        /// oObjImpressao is a by-ref IDispatch, so the object may replace the caller's reference.
        /// bSomenteSelecionados defaults to false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809553)]
        bool ObterImpressao([In][Out] [MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] [Optional][DefaultParameterValue(false)] bool bSomenteSelecionados);
        /// <summary>
        /// All options after the text are optional: column 0, and case and whole-word matching both
        /// off.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809600)]
        int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);
        /// <summary>
        /// The key is a VARIANT, so its C# type decides what the object receives.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809614)]
        void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The row is a VARIANT while the column is a short defaulting to 1, so get_Item(5) reads
        /// column 1 of row 5.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027337)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809615)]
        void ListRemoveSelecionados();

        /// <summary>
        /// Compared with AdicionaItens, this adds an optional by-ref VARIANT of keys, and iIndice
        /// is a by-value short defaulting to 0 rather than a by-ref one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809616)]
        void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

        /// <summary>
        /// E.g.:
        /// * Me.OfraListColNumPlc = Me.OfraList.GetColumnIndex("NumeroPlc")
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027336)]
        short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);
        /// <summary>
        /// E.g.:
        /// Dim Menu(1 To 5) As evraRia.PrItemMenuListaEx
        ///
        /// '//MENU 1
        /// Menu(1).Caption = "-"
        ///
        /// '//MENU 2
        /// Menu(2).Caption = "Excluir"
        /// Menu(2).Chave = ALTERAR
        /// Menu(2).Tooltip = "Alterar item selecionado na lista"
        /// Menu(2).Visible = True
        /// Menu(2).Picture = ""
        /// Menu(2).Enabled = False
        ///
        /// '//MENU 3
        /// Menu(3).Caption = "Excluir"
        /// Menu(3).Chave = ALTERAR
        /// Menu(3).Tooltip = "Alterar item selecionado na lista"
        /// Menu(3).Visible = True
        /// Menu(3).Picture = ""
        /// Menu(3).Enabled = False
        ///
        /// '//MENU 4
        /// Menu(4).Caption = "-"
        ///
        /// '//MENU 5
        /// Set Menu(5).Menu(1) = prList.pItemMenu("COPIARCOMOPLANILHA").Menu
        /// Set Menu(5).Menu(2) = prList.pItemMenu("COPIARCOMOTEXTO").Menu
        ///
        /// '//Seta Menu
        /// prList.SetaMenuPersonalizadoEx Menu
        ///
        /// '//Adiciona Menu na Aplicação
        /// prList.AdicionaMenuNaAplicacao OfraBarMain.Menu, "&Ferramentas"
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809626)]
        void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809669)]
        void AjustaTamanhoColunas();

        /// <summary>
        /// E.g.: prList.ShowInfoMouse = True
        /// </summary>
        [DispId(1745027405)]
        bool ShowInfoMouse
        {
            // The getter is declared first and shares DispId 1745027405 with the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027405)]
            get;
            // The setter takes its value in only.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027405)]
            [param: In]
            set;
        }
        /// <summary>
        /// bConsideraAcentos is appended after the parameters SelecionarAgrupando already has, so
        /// positional calls written for SelecionarAgrupando compile unchanged here with the new
        /// flag defaulting to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809726)]
        int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);
        /// <summary>
        /// bConsideraAcentos sits before iApartirItem, so positional arguments do not carry over
        /// from SelecionarItem. SelecionarItem(x, 2, false, false, 55) works, but the same
        /// arguments here place the int 55 in a bool slot and fail to compile; name iApartirItem
        /// instead. The result is a VARIANT, not an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809727)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);
        /// <summary>
        /// BarraCriteriosAtiva is a plain VARIANT_BOOL property under DispId 1745027468.
        /// </summary>
        [DispId(1745027468)]
        bool BarraCriteriosAtiva
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027468)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027468)]
            [param: In]
            set;
        }
        /// <summary>
        /// BarraCriteriosAutoOcultar is another VARIANT_BOOL property with its own DispId.
        /// </summary>
        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027467)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027467)]
            [param: In]
            set;
        }
        /// <summary>
        /// The height is a single-precision float, the only float property in this interface.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura
        {
            // The getter returns the float height.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027466)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027466)]
            [param: In]
            set;
        }
        /// <summary>
        /// The message is a BSTR property whose accessors are both FNonBrowsable, so browsers hide
        /// it while calls work normally.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {
            // The getter's BSTR result is converted to a managed string.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027465)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter takes the value in only, as a BSTR.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027465)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// AncorarAoForm is a plain VARIANT_BOOL property under DispId 1745027464.
        /// </summary>
        [DispId(1745027464)]
        bool AncorarAoForm
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027464)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027464)]
            [param: In]
            set;
        }
        /// <summary>
        /// vKey and bPreDefinido are by-ref outputs. Pass variables and read them afterwards to
        /// learn the icon key and whether it came from the predefined set used by
        /// SetaIconePreDefinido.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809796)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out] [MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809865)]
        void ExecutaBotaoLocalizar();
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809866)]
        void EscondeBarraCriterios();
        /// <summary>
        /// Unlike SetaMenuPersonalizadoEx, which takes a typed record SAFEARRAY by ref, this takes
        /// a single VARIANT by value, so nothing is returned through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809877)]
        void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);
        /// <summary>
        /// The control goes in as a by-ref IDispatch, so the object may replace the caller's
        /// reference. bEscondeListView is a plain VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610809940)]
        void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);
        /// <summary>
        /// BarraCriteriosSemLocalizar is a VARIANT_BOOL property with its own DispId.
        /// </summary>
        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027678)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027678)]
            [param: In]
            set;
        }
        /// <summary>
        /// BotoesLaterais is a VARIANT_BOOL property under DispId 1745027677.
        /// </summary>
        [DispId(1745027677)]
        bool BotoesLaterais
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027677)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027677)]
            [param: In]
            set;
        }
        /// <summary>
        /// This returns the CItemMenuLista interface for a menu key, marshalled as an interface
        /// pointer. Its Menu member is what the examples above read, as in
        /// pItemMenu("PESQUISAR").Menu.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027688)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);
        /// <summary>
        /// PrCtrlBorderStyle crosses as its underlying integer.
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027687)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027687)]
            [param: In]
            set;
        }

        /// <summary>
        /// ColumnHeadersVisible is a VARIANT_BOOL property under DispId 1745027697.
        /// </summary>
        [DispId(1745027697)]
        bool ColumnHeadersVisible
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027697)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027697)]
            [param: In]
            set;
        }
        /// <summary>
        /// BotoesFecharAjuda is a VARIANT_BOOL property under DispId 1745027706.
        /// </summary>
        [DispId(1745027706)]
        bool BotoesFecharAjuda
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027706)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745027706)]
            [param: In]
            set;
        }
        /// <summary>
        /// The title is passed by value as a BSTR, so nothing is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810052)]
        void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);
        /// <summary>
        /// The getter returns an IDispatch wrapper and is declared before its by-ref setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027789)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();
        /// <summary>
        /// The setter takes a by-ref IDispatch, so the object may replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745027789)]
        void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810098)]
        void HabilitaFmTabs();
        /// <summary>
        /// This returns a VARIANT_BOOL as a managed bool and takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810174)]
        bool OrdenacaoAtualCrescente();
        /// <summary>
        /// This extends AdicionaItens2 with an optional by-ref VARIANT of icons placed before
        /// iIndice. A positional call written for AdicionaItens2 therefore lands its index in
        /// aIcones; name iIndice instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810191)]
        void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);
        /// <summary>
        /// bAcionaExcel is optional, defaults to false and travels by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810229)]
        void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);
        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810312)]
        void Finaliza();

        /// <summary>
        /// E.g.: Me.prList.SelecionarItem(Me.prList.GetRowIndex("1234")
        /// Exemplo com formulário filho. Onde o formulário pai tem o campo do ID que seleciona o formulário filho utilizando
        /// Utilizar onde o campo do ID no formulário pai. EventExit
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745028049)]
        short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);
        /// <summary>
        /// This is declared as a bare getter method, read as get_ForcarBotoesItensMenu().
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745028058)]
        bool get_ForcarBotoesItensMenu();
        /// <summary>
        /// The setter takes a by-ref bool and follows its getter in slot order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [SpecialName]
        [DispId(1745028058)]
        void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

        /// <summary>
        /// This takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(1610810421)]
        void AtualizaResize();

        /// <summary>
        /// E.g.: prList.TotalizacaoAtiva = False
        /// Ativa ou desativa o sistema de Totalização
        /// </summary>
        [DispId(1745028150)]
        bool TotalizacaoAtiva
        {
            // The getter comes first and shares DispId 1745028150 with the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745028150)]
            get;
            // The setter takes its value in only.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745028150)]
            [param: In]
            set;
        }
        /// <summary>
        /// Dialogo is a VARIANT_BOOL property and the last member, so its two accessors take the
        /// final vtable slots.
        /// </summary>
        [DispId(1745028151)]
        bool Dialogo
        {
            // The getter comes first, then the setter.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745028151)]
            get;
            // The last slot of the interface. New members can only be appended after it without
            // shifting existing slots.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
            [DispId(1745028151)]
            [param: In]
            set;
        }
    }
}
