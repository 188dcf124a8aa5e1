/*
 * Declares the managed side of a COM interface so .NET code can call an existing COM object with
 * early binding. No member has a body. Each one is marked InternalCall, so the runtime's COM
 * interop layer forwards the call to the object and marshals arguments as the attributes describe:
 * strings as BSTR, object parameters as VARIANT or IDispatch, and arrays as SAFEARRAY. The
 * interface has no InterfaceType attribute, so it is treated as dual. That means declaration order
 * fixes the vtable slots and must follow the type library, while the DispIds serve late-bound
 * callers. The getter and setter of each property carry the same DispId.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the interface ID in the type library, because the runtime casts a COM
    /// object to this interface by calling QueryInterface with it; a different value makes the cast
    /// throw InvalidCastException. TypeLibType 0x10 is the hidden flag, so type-library browsers
    /// don't list the interface.
    /// </summary>
    [ComImport, Guid("07DB4CBC-D9C7-46D8-A908-3E80E3C32E90"), TypeLibType((short) 0x10)]
    public interface prList___v32
    {
        /// <summary>
        /// Declared as a C# property, so callers read and assign it directly. Its setter takes the
        /// value by value ([In]), unlike the get_/set_ method pairs further down, whose setters
        /// take ref.
        /// </summary>
        [DispId(0x40030000)]
        bool CancelaImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] [param: In] set; }

        /// <summary>
        /// -552 is the standard OLE Automation dispatch ID for an About box, which hosts use to
        /// find this method without knowing its name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();

        /// <summary>
        /// Takes nothing and returns nothing; a failing HRESULT from the COM object surfaces in
        /// .NET as a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030033)]
        void Refresh();

        /// <summary>
        /// The setter below takes its value by ref, which a C# property setter can't express, so
        /// the property stays as two SpecialName methods that C# code calls by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        bool get_PodeCopiar();

        /// <summary>
        /// [In, Out] ref marshals the bool back after the call, so the caller's variable holds
        /// whatever the COM side left in it; C# requires a variable here, not a literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030031)]
        void set_PodeCopiar([In, Out] ref bool p0);

        [DispId(0x68030030)]
        bool MultiSelect { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030030)] [param: In] set; }

        /// <summary>
        /// Enum values cross the boundary as their underlying integers, so the PrTipoMenuLista
        /// members must keep the numbers the type library gives them.
        /// </summary>
        [DispId(0x6803002f)]
        PrTipoMenuLista TipoMenu { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002f)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002f)] [param: In] set; }

        [DispId(0x6803002e)]
        PrTipoMenuLista TipoMenuComPersonalizado { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002e)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002e)] [param: In] set; }

        /// <summary>
        /// Exposed to C# as an indexer keyed by a tool name, e.g. list["name"] = "text".
        /// IndexerName makes the compiled property ItemMenuCaption, which is the name reflection
        /// and other .NET languages see. Both the key and the text travel as BSTR.
        /// </summary>
        [IndexerName("ItemMenuCaption"), DispId(0x6803002c)]
        string this[[In, MarshalAs(UnmanagedType.BStr)] string sToolName]
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803002c)] [param: In, MarshalAs(UnmanagedType.BStr)] set;
        }

        /// <summary>
        /// TypeLibFunc 0x400 is the non-browsable flag, so property browsers skip this member;
        /// calls from code are unaffected. C# can't declare a named indexed property, so this pair
        /// is called as get_/set_ methods with the tool name as the key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x6803002b)]
        bool get_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Unlike the scalar setters, the new value goes by value as the last argument, after the
        /// key.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x6803002b)]
        void set_ItemMenuEnabled([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// This pair and the ItemMenuVisible pair follow the same keyed pattern; the only
        /// difference is that this pair lacks the non-browsable flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002a)]
        bool get_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803002a)]
        void set_ItemMenuSemPermissao([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030029), TypeLibFunc((short) 0x400)]
        bool get_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030029), TypeLibFunc((short) 0x400)]
        void set_ItemMenuVisible([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// Marshaled as IDispatch in both directions, so an assigned object must support IDispatch.
        /// A .NET object is passed through a COM callable wrapper. The getter returns a runtime
        /// callable wrapper typed as object, which callers use late-bound or cast to a known
        /// interface.
        /// </summary>
        [DispId(0x68030028)]
        object SmallIcons { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [return: MarshalAs(UnmanagedType.IDispatch)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)] [param: In, MarshalAs(UnmanagedType.IDispatch)] set; }

        /// <summary>
        /// oBand goes by reference, so after the call the caller's variable may point to a
        /// different object if the COM side replaced it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030034)]
        void SetaMenuPersonalizadoPorBand([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// A ref Array is a SAFEARRAY passed by reference. Its element type comes from the array
        /// the caller supplies, and the COM side may hand back a resized or different array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030035)]
        void SetaMenuPersonalizadoPorArray([In, Out] ref Array vMenu);

        /// <summary>
        /// The SAFEARRAY is declared as VT_RECORD of PrItemMenuLista, so the caller must pass a
        /// PrItemMenuLista[] and the marshaler rejects other element types. The struct layout must
        /// also match the record in the type library.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030036)]
        void SetaMenuPersonalizado([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuLista))] ref Array vMenu);

        /// <summary>
        /// The target menu object goes by reference, and the caption goes by value as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030039)]
        void AdicionaMenuNaAplicacao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In, MarshalAs(UnmanagedType.BStr)] string sCaption);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003a)]
        void EscondeMenuNaAplicacao();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        void MostraMenuNaAplicacao();

        /// <summary>
        /// This count and the selected-item count below are 32-bit values computed entirely by the
        /// COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003c)]
        int ContaItensChecados();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003d)]
        int ContaItensSelecionados();

        /// <summary>
        /// The bool is the call's result, and the indices come back through the by-reference
        /// SAFEARRAY; read iIndices after the call rather than relying on the array that was passed
        /// in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        bool RetornaIndicesSelecionados([In, Out] ref Array iIndices);

        [DispId(0x68030027)]
        bool NaoSelecionar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)] [param: In] set; }

        /// <summary>
        /// Here the setter is declared before the getter. That order must stay, because vtable
        /// slots follow declaration order and swapping the two would call the wrong entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030026)]
        void set_EnabledAtualizaStatus([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030026)]
        bool get_EnabledAtualizaStatus();

        /// <summary>
        /// The caption goes by reference as a BSTR, so after the call the caller's string variable
        /// may hold a new string written by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030025)]
        void set_BotaoCaption([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// The returned BSTR is converted to a managed string by the marshaler, and a null BSTR
        /// comes back as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030025)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030024)]
        void set_BotaoVisivel([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030024)]
        bool get_BotaoVisivel();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030023)]
        void set_BotaoEnabled([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030023)]
        bool get_BotaoEnabled();

        /// <summary>
        /// This is the same ref-setter shape as the other Botao pairs; each call needs a bool
        /// variable, not a literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030022)]
        void set_BotaoEliminar([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030022)]
        bool get_BotaoEliminar();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030021)]
        void set_ContadorSingular([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030021)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030020)]
        void set_ContadorPlural([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030020)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();

        /// <summary>
        /// Read-only: there is no setter, so an assignment does not compile. The count is read from
        /// the COM object on every access.
        /// </summary>
        [DispId(0x6803001f)]
        int ColunaCount { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x400), DispId(0x6803001f)] get; }

        /// <summary>
        /// Also read-only and non-browsable, so each read crosses into the COM object.
        /// </summary>
        [DispId(0x6803001e)]
        int ListCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e), TypeLibFunc((short) 0x400)] get; }

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001d)]
        void set_OrdenaPorColuna([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001d)]
        bool get_OrdenaPorColuna();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001c)]
        void set_SelecaoPorLinha([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001c)]
        bool get_SelecaoPorLinha();

        [DispId(0x6803001b)]
        bool QuebraColunasImpressao { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001a)]
        void set_GridLines([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803001a)]
        bool get_GridLines();

        /// <summary>
        /// set_CheckBox takes ref, while the per-row set_Check below takes the row as an int and
        /// the value by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        void set_CheckBox([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030019)]
        bool get_CheckBox();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030018), TypeLibFunc((short) 0x400)]
        void set_Check([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030018), TypeLibFunc((short) 0x400)]
        bool get_Check([In] int iIndex);

        /// <summary>
        /// The column index here is an int, whereas ListItem, ListItemTag and the other cell
        /// members take the column as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030017)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030017), TypeLibFunc((short) 0x400)]
        bool get_ColunaVisivel([In] int iIndex);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030016)]
        bool get_ColunaPodeOrdenar([In] int iIndex);

        /// <summary>
        /// The list goes as a by-reference SAFEARRAY, so the COM side can modify or replace the
        /// caller's array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003f)]
        void CheckList([In, Out] ref Array sLista);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030015)]
        void set_InfoStatus([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030015)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        void set_StatusBarVisible([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        bool get_StatusBarVisible();

        /// <summary>
        /// The selected index travels as a 32-bit int by reference, so it has the same range as the
        /// row index in get_ListItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030013)]
        void set_ItemSelecionado([In, Out] ref int p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030013), TypeLibFunc((short) 0x400)]
        int get_ItemSelecionado();

        /// <summary>
        /// iColuna is optional with default 1 but sits before the required value. C# callers must
        /// therefore pass it positionally or name p2, e.g. set_ListItemTag(3, p2: x). p2 goes as a
        /// VARIANT, so any value the marshaler can turn into a VARIANT can be stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        void set_ListItemTag([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object p2);

        /// <summary>
        /// Omitting iColuna reads column 1, so get_ListItemTag(5) sends the same arguments as
        /// get_ListItemTag(5, 1). The VARIANT result comes back boxed, so callers cast it to the
        /// type they stored.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// The row is an int and the column a short, so column numbers above 32767 can't be
        /// expressed in any of the cell accessors.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030011), TypeLibFunc((short) 0x400)]
        void set_ListItem([In] int iLinha, [In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030011)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);

        /// <summary>
        /// Only the column is optional here. Since it comes first, a C# call that skips it must
        /// name the string argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030010), TypeLibFunc((short) 0x400)]
        void set_ListSelected([In, Optional, DefaultParameterValue((short) 1)] short iColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, TypeLibFunc((short) 0x400), DispId(0x68030010)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);

        /// <summary>
        /// Both the row and the column go as VARIANTs, so the marshaler accepts numbers or strings;
        /// what each means is decided by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000f)]
        void set_ItemPorColuna([In, MarshalAs(UnmanagedType.Struct)] object vIndex, [In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column selector is a VARIANT and the text is a BSTR, mirroring get_ItemPorColuna
        /// without the row argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        void set_SelectedByColumn([In, MarshalAs(UnmanagedType.Struct)] object vColuna, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// ComAliasName only records that the uint is an OLE_COLOR; the value travels as a plain
        /// 32-bit unsigned integer. Converting to or from System.Drawing.Color is up to the caller,
        /// for example ColorTranslator.ToOle with an unchecked cast to uint.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000d)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();

        /// <summary>
        /// The colour goes by reference, so the caller needs a uint variable, and the COM side can
        /// write a value back into it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000d)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000c)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000c)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// Typed as stdole.StdFont, so the stdole interop assembly must be referenced. Both
        /// accessors pass the font as an interface pointer.
        /// </summary>
        [DispId(0x6803000b)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }

        /// <summary>
        /// The index is a short, while row reads such as get_ListItem take an int, so a row beyond
        /// 32767 can't be passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030040)]
        void ListRemove([In] short iIndex);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030041)]
        void AtualizaStatus();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030042)]
        void AtualizaColunas();

        /// <summary>
        /// iIndice is an optional ref short defaulting to 0. C# allows omitting an optional ref
        /// argument only on COM interop methods like this one; the compiler then supplies a
        /// temporary, so any value written back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        void AdicionaItens([In, Out] ref Array sElementos, [In, Out, Optional, DefaultParameterValue((short) 0)] ref short iIndice);

        /// <summary>
        /// Takes the row as an int by value, passes the new elements as a by-reference SAFEARRAY,
        /// and reports its result as a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030044)]
        bool AlteraItens([In] int iIndex, [In, Out] ref Array sElementos);

        /// <summary>
        /// Most arguments are VARIANTs with no default. An omitted one reaches the COM side as
        /// Type.Missing, the missing-argument VARIANT, which lets the callee tell an absent
        /// argument from a supplied value. Only iInd has a default, a boxed short -1, and both
        /// flags default to true and travel by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        void ColunaAdiciona([In, Optional, DefaultParameterValue((short) (-1)), MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Out, Optional, DefaultParameterValue(true)] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// This has the same shape as ColunaAdiciona, except that iInd is required and bVisivel
        /// goes by value while bPodeOrdenar stays by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void ColunaAltera([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sKey, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sText, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iWidth, [In, Optional, MarshalAs(UnmanagedType.Struct)] object iAlign, [In, Optional, MarshalAs(UnmanagedType.Struct)] object sTAG, [In, Optional, DefaultParameterValue(true)] bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// Every descriptive argument is by reference, so passing variables lets the COM object
        /// fill them in. bVisivel has no DefaultParameterValue, so when it is omitted C# passes
        /// false; an omitted bPodeOrdenar passes true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030047)]
        void ColunaInfo([In, MarshalAs(UnmanagedType.Struct)] object iInd, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sKey, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sText, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In, Out, Optional] ref bool bVisivel, [In, Out, Optional, DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// bAscendente is an optional VARIANT by reference, so when it is omitted the COM side
        /// receives Type.Missing rather than a direction value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030048)]
        void OrdenarColuna([In] short iIndex, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

        /// <summary>
        /// Unlike OrdenarColuna, this takes only a short column index and no direction argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        void ColunaOrdena([In] short iIndex);

        /// <summary>
        /// The column is identified by a VARIANT, the same as the iInd of ColunaAltera and
        /// ColunaInfo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004a)]
        void ColunaRemove([In, MarshalAs(UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// bBotaoEnabled is optional without a default, so an omitted argument passes false by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003004b)]
        void ListClear([In, Out, Optional] ref bool bBotaoEnabled);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030059)]
        void CopiarComotexto();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005a)]
        void CopiarComoPlanilha();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000a)]
        void set_BotaoImprimirVisivel([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000a)]
        bool get_BotaoImprimirVisivel();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        void set_BotaoImprimirEnabled([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030009)]
        bool get_BotaoImprimirEnabled();

        /// <summary>
        /// The limit is a 32-bit int passed by reference, like the other scalar setters declared as
        /// methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        void set_NumeroMaximoLinhas([In, Out] ref int p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030008)]
        int get_NumeroMaximoLinhas();

        /// <summary>
        /// The object goes by reference as IDispatch, so the caller must pass a variable, and the
        /// COM side may replace what it refers to.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006a)]
        void SetaClasseGeral([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006b)]
        void SetaFimDeConsulta();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        void set_CabecalhoImpressao([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        void set_CabecalhoCriterio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030006)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();

        /// <summary>
        /// Characters per line is a short, limiting the value to -32768 through 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        void set_CaracteresPorLinha([In, Out] ref short p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030005)]
        short get_CaracteresPorLinha();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006c)]
        void BotaoImprimir();

        /// <summary>
        /// The enum goes by reference as its underlying integer, so the caller passes an
        /// enumSaidaImpressao variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_SaidaImpressao([In, Out] ref enumSaidaImpressao p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        enumSaidaImpressao get_SaidaImpressao();

        /// <summary>
        /// Takes a 32-bit row index by value, unlike ListRemove, which takes a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006f)]
        void PosicionaListaNoItem([In] int iIndex);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030070)]
        void PosicionaListaNoItemSelecionado();

        [DispId(0x68030003)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In] set; }

        /// <summary>
        /// Both the row and the column are required here, with no default column, unlike
        /// get_ListItem.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030002)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// The colour goes by value here, while the whole-control set_ForeColor takes it by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030071)]
        void SetForeColorLinha([In] int iLinha, [In, ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// Per-cell bold with both indices required; SetBoldLinha below takes only a row.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030072)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);

        [DispId(0x68030000)]
        enumBotoesMovimentoItens BotoesMovimentoItens { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030075)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// The icon key is a VARIANT, while SetaIconePreDefinido passes an enum value for the same
        /// cell position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030076)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In, MarshalAs(UnmanagedType.Struct)] object vKey);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030077)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// Everything except the search value is optional: the column defaults to 0 (where ListItem
        /// defaults to 1), both flags default to false, and the start item defaults to 0.
        /// SelecionarItem(v) therefore sends (v, 0, false, false, 0).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030078)]
        int SelecionarItem([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030079)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// Read-only IDispatch reference, returned as a runtime callable wrapper typed as object.
        /// </summary>
        [DispId(0x6803007a)]
        object pMenuLista { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803007a)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }

        /// <summary>
        /// Keyed by a 32-bit column index, with the text marshaled as a BSTR in both directions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803007d)]
        void set_ColunaHistorico([In] int iIndex, [In, MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Returned as a VARIANT surfaced as object. The boxed type depends on what the COM side
        /// stores, so convert it with Convert or a type check rather than a fixed cast.
        /// </summary>
        [DispId(0x68030081)]
        object hWnd { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030081)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        /// <summary>
        /// A short read by value and written by reference through set_MousePointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        short get_MousePointer();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030080)]
        void set_MousePointer([In, Out] ref short p0);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        bool get_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030084)]
        void set_ItemMenuChecked([In, MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// The coordinates are single-precision floats passed by value, and the int result comes
        /// from the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300ab)]
        int HitTest([In] float x, [In] float Y);

        /// <summary>
        /// oObjImpressao is by reference, so the COM side can hand an object back through it;
        /// bSomenteSelecionados defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300d1)]
        bool ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

        /// <summary>
        /// All arguments after the text are optional: column 0 and both flags false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030100)]
        int SelecionarAgrupando([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010e)]
        void SelecionarByKey([In, MarshalAs(UnmanagedType.Struct)] object Index);

        /// <summary>
        /// The row selector is a VARIANT, while the column is a short defaulting to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030109)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In, MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010f)]
        void ListRemoveSelecionados();

        /// <summary>
        /// aChaves is an optional by-reference VARIANT, so when it is omitted Type.Missing is sent.
        /// Unlike AdicionaItens, iIndice here goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030110)]
        void AdicionaItens2([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

        /// <summary>
        /// Maps a BSTR column name to a short column index computed by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030108)]
        short get_GetColumnIndex([In, MarshalAs(UnmanagedType.BStr)] string sColuna);

        /// <summary>
        /// The same VT_RECORD rule as SetaMenuPersonalizado applies, with PrItemMenuListaEx as the
        /// element struct.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003011a)]
        void SetaMenuPersonalizadoEx([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(PrItemMenuListaEx))] ref Array vMenu);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030145)]
        void AjustaTamanhoColunas();

        [DispId(0x6803014d)]
        bool ShowInfoMouse { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803014d)] [param: In] set; }

        /// <summary>
        /// Extends SelecionarAgrupando with a trailing bConsideraAcentos flag defaulting to false,
        /// so calls written for the older method also compile here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017e)]
        int SelecionarAgrupando2([In, MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

        /// <summary>
        /// Returns a VARIANT instead of an int, and bConsideraAcentos comes before iApartirItem.
        /// Positional calls written for SelecionarItem can't be reused, because the fifth argument
        /// there is the start item and here it is a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003017f)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In, MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

        [DispId(0x6803018c)]
        bool BarraCriteriosAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018c)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018c)] [param: In] set; }

        [DispId(0x6803018b)]
        bool BarraCriteriosAutoOcultar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018b)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018b)] [param: In] set; }

        /// <summary>
        /// The height is a single-precision float, passed by value in both directions.
        /// </summary>
        [DispId(0x6803018a)]
        float BarraCriteriosAltura { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018a)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803018a)] [param: In] set; }

        /// <summary>
        /// Both accessors carry the non-browsable flag; the message travels as a BSTR.
        /// </summary>
        [DispId(0x68030189)]
        string BarraCriteriosInfoMsg { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x400), DispId(0x68030189)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030189), TypeLibFunc((short) 0x400)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x68030188)]
        bool AncorarAoForm { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030188)] [param: In] set; }

        /// <summary>
        /// Both vKey and bPreDefinido are by reference, so the caller passes variables and reads
        /// the icon key and the predefined flag after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600301c4)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object vKey, [In, Out] ref bool bPreDefinido);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030209)]
        void ExecutaBotaoLocalizar();

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003020a)]
        void EscondeBarraCriterios();

        /// <summary>
        /// The items go as a single VARIANT by value, unlike the SAFEARRAY forms of
        /// SetaMenuPersonalizado and SetaMenuPersonalizadoEx.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030215)]
        void SetaMenuPersonalizadoEx2([In, MarshalAs(UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// oControle goes by reference as IDispatch, and the bool goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030254)]
        void SubstituiListView([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

        [DispId(0x6803025e)]
        bool BarraCriteriosSemLocalizar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025e)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025e)] [param: In] set; }

        [DispId(0x6803025d)]
        bool BotoesLaterais { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803025d)] [param: In] set; }

        /// <summary>
        /// MarshalAs Interface returns the object's CItemMenuLista interface pointer wrapped for
        /// .NET, already typed, so no cast from object is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030268)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In, MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Enum property marshaled as its underlying integer, like TipoMenu.
        /// </summary>
        [DispId(0x68030267)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030267)] [param: In] set; }

        [DispId(0x68030271)]
        bool ColumnHeadersVisible { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030271)] [param: In] set; }

        [DispId(0x6803027a)]
        bool BotoesFecharAjuda { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027a)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803027a)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302c4)]
        void AlteraTituloBotaoFechar([In, MarshalAs(UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// The getter returns an IDispatch wrapper, while the setter below takes the object by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302cd)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680302cd)]
        void set_BarraCriteriosSSTab([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600302f2)]
        void HabilitaFmTabs();

        /// <summary>
        /// A by-value bool result read from the COM object's current state.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003033e)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// aChaves and aIcones are both optional by-reference VARIANTs that become Type.Missing
        /// when omitted; iIndice goes by value with a default of 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003034f)]
        void AdicionaItens3([In, Out] ref Array aElementos, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In, Out, Optional, MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

        /// <summary>
        /// bAcionaExcel is an optional ref bool defaulting to false; when it is omitted, C#
        /// supplies a temporary.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030375)]
        void MenuCopiarPlanilha([In, Out, Optional, DefaultParameterValue(false)] ref bool bAcionaExcel);

        /// <summary>
        /// Takes nothing and returns nothing; any state this call affects is held inside the COM
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600303c8)]
        void Finaliza();

        /// <summary>
        /// The value is a BSTR and the column is a short defaulting to 1; the short result can't
        /// express a row past 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303d1)]
        short get_GetRowIndex([In, MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

        /// <summary>
        /// Here the getter comes before the setter; both share one DispId and keep their vtable
        /// slots in this order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303da)]
        bool get_ForcarBotoesItensMenu();

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x680303da)]
        void set_ForcarBotoesItensMenu([In, Out] ref bool p0);

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030435)]
        void AtualizaResize();

        [DispId(0x68030436)]
        bool TotalizacaoAtiva { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030436)] [param: In] set; }

        /// <summary>
        /// This is the last vtable slot. New members can only be appended after it, because
        /// inserting one earlier shifts every later slot.
        /// </summary>
        [DispId(0x68030437)]
        bool Dialogo { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030437)] [param: In] set; }
    }
}
