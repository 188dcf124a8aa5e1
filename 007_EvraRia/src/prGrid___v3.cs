/*
 * Declares the managed binding through which .NET code drives an external COM grid component,
 * addressing its contents by row and column indexes. Whole-grid settings are read and set as
 * properties. Per-row, per-column and per-cell attributes go through get_/set_ accessor methods,
 * and content changes through the row, selection, clear and numbering methods. The runtime routes
 * every call to the COM object behind the wrapper, so no logic runs here; behaviour, index ranges
 * and validation belong to the component. Cell values, column names and counts travel as VARIANTs,
 * strings as BSTRs, colors as OLE_COLOR integers and column layouts as SAFEARRAYs of ColunaGrid
 * records.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must match the component's interface identifier, because ComImport makes the
    /// runtime query the COM object for this IID when casting. With no InterfaceType attribute the
    /// interface is treated as dual, so member order here fixes the vtable slots and must not be
    /// rearranged or have members inserted or removed.
    /// </summary>
    [Guid("BB7C2455-0B66-418C-BF15-F22B83A22442")]
    [ComImport]
    [ComConversionLoss]
    [TypeLibType((short) 0x10)]
    public interface prGrid___v3
    {
        /// <summary>
        /// Each accessor repeats its property's DispId so late-bound and vtable calls reach the
        /// same member; InternalCall means the bodies come from the runtime's COM wrapper, not from
        /// managed code.
        /// </summary>
        [DispId(0x68030022)]
        bool PodeClassificar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030022)] [param: In] set; }
        [DispId(0x68030021)]
        bool PodeImprimir { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030021)] [param: In] set; }
        [DispId(0x68030020)]
        bool PodeCopiar { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030020)] [param: In] set; }
        [DispId(0x6803001f)]
        bool Grade { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001f)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001f)] [param: In] set; }
        [DispId(0x6803001e)]
        bool AutoInsercaodeLinhas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001e)] [param: In] set; }
        [DispId(0x6803001d)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001d)] [param: In] set; }
        /// <summary>
        /// These selection counts have no setter; the selection itself is changed through methods
        /// such as SelecionarCelulas.
        /// </summary>
        [DispId(0x6803001c)]
        int NumCelSelecionadas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001c)] get; }
        [DispId(0x6803001b)]
        int NumLinInteiraSel { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001b)] get; }
        [DispId(0x6803001a)]
        int NumColInteiraSel { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803001a)] get; }
        /// <summary>
        /// C# allows one indexer per type, so this parameterized property becomes the indexer, and
        /// IndexerName keeps its COM name LinInteiraSel; indLin defaults to 1 for callers that may
        /// omit it.
        /// </summary>
        [IndexerName("LinInteiraSel"), DispId(0x68030019)]
        int this[[In, Optional, DefaultParameterValue(1)] int indLin] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030019)] get; }
        /// <summary>
        /// Parameterized properties that C# cannot declare as properties appear as SpecialName
        /// get_/set_ methods; here the index defaults to 1 when omitted.
        /// </summary>
        [DispId(0x68030018), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        CelulaGrid get_CelSelecionada([In, Optional, DefaultParameterValue(1)] int indCel);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030017)]
        ColunaGrid get_ColInteiraSel([In, Optional, DefaultParameterValue(1)] int indCol);
        [DispId(0x68030016), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        ColunaGrid get_Coluna([In] int indCol);
        /// <summary>
        /// The column attributes from here through set_ColTipoControle have only set_ forms, so
        /// their current values cannot be read back through these members.
        /// </summary>
        [DispId(0x68030015), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_ColVisivel([In] int indCol, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030014), SpecialName]
        void set_ColAlinhamento([In] int indCol, [In] short p1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030013), SpecialName]
        void set_ColEditavel([In] int indCol, [In] bool p1);
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_ColLista([In] int indCol, [MarshalAs(UnmanagedType.BStr), In] string p1);
        [SpecialName, DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColMascara([In] int indCol, [MarshalAs(UnmanagedType.BStr), In] string p1);
        /// <summary>
        /// The maximum size is passed as a BSTR string rather than a number, so callers supply
        /// text.
        /// </summary>
        [SpecialName, DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColTamMaximo([In] int indCol, [MarshalAs(UnmanagedType.BStr), In] string p1);
        [DispId(0x6803000f), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColTipoControle([In] int indCol, [In] ControleGrid p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        bool get_LinVisivel([In] int indLin);
        [DispId(0x6803000e), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_LinVisivel([In] int indLin, [In] bool p1);
        /// <summary>
        /// A cell value returns as a VARIANT, so the managed result may be any boxed type or null
        /// and needs a type check before casting.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000d), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_CelValor([In] int Linha, [In] int Coluna);
        /// <summary>
        /// The new value is passed by reference, so C# callers need an object variable rather than
        /// a literal, and the component may write back into it.
        /// </summary>
        [SpecialName, DispId(0x6803000d), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelValor([In] int Linha, [In] int Coluna, [MarshalAs(UnmanagedType.Struct), Out, In] ref object p2);
        /// <summary>
        /// Pictures are marshalled as IDispatch by reference, so the argument must be a COM object
        /// exposing IDispatch.
        /// </summary>
        [SpecialName, DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelPicture([In] int Linha, [In] int Coluna, [Out, MarshalAs(UnmanagedType.IDispatch), In] ref object p2);
        [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        [SpecialName, DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall)]
        short get_CelAlinhamento([In] int Linha, [In] int Coluna);
        [DispId(0x6803000a), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_StringdeFormatos();
        /// <summary>
        /// The format string is read as a plain return value but written through a ref BSTR, so
        /// assignments must go through a string variable.
        /// </summary>
        [DispId(0x68030009), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_StringdeFormatos([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Omitting both arguments sends an empty BSTR and a row value of -1.
        /// </summary>
        [DispId(0x60030023), MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaLinha([In, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] string sTexto, [In, Optional, DefaultParameterValue(-1)] int Linha);
        /// <summary>
        /// Todas defaults to false and Linha to 0; because Todas is by reference, a caller passing
        /// it must pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030024)]
        void RemoveLinha([In, Out, Optional, DefaultParameterValue(false)] ref bool Todas, [In, Optional, DefaultParameterValue(0)] int Linha);
        /// <summary>
        /// Mostrar is required and by reference, while the four corner indexes each default to 0
        /// when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
        void SelecionarCelulas([In, Out] ref bool Mostrar, [In, Optional, DefaultParameterValue(0)] int LinIni, [In, Optional, DefaultParameterValue(0)] int ColIni, [Optional, DefaultParameterValue(0), In] int LinFim, [In, Optional, DefaultParameterValue(0)] int ColFim);
        /// <summary>
        /// OLE_COLOR values are carried as uint; ComAliasName records the stdole type name without
        /// changing the marshalled value.
        /// </summary>
        [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelForeColor([In] int Linha, [In] int Coluna);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008), SpecialName]
        void set_CelForeColor([In] int Linha, [In] int Coluna, [ComAliasName("stdole.OLE_COLOR"), In] uint p2);
        [SpecialName, DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelBackColor([In] int Linha, [In] int Coluna);
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_CelBackColor([In] int Linha, [In] int Coluna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        [DispId(0x68030006)]
        bool MostrarNumLinhas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030006)] [param: In] set; }
        [DispId(0x68030005), ComAliasName("stdole.OLE_COLOR")]
        uint SelecaoForeColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030005)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        [ComAliasName("stdole.OLE_COLOR"), DispId(0x68030004)]
        uint SelecaoBackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        [DispId(0x68030003), ComAliasName("stdole.OLE_COLOR")]
        uint GridForeColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030003)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        [ComAliasName("stdole.OLE_COLOR"), DispId(0x68030002)]
        uint GridBackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        /// <summary>
        /// The row count is a VARIANT in both directions, so the getter's boxed value needs
        /// converting before use as an int; NumColunas below has only a getter.
        /// </summary>
        [DispId(0x68030001)]
        object NumLinhas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        [DispId(0x68030000)]
        object NumColunas { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        /// <summary>
        /// ArrayColunas crosses as a SAFEARRAY of ColunaGrid records, so its elements must be
        /// ColunaGrid. The array, the IDispatch flex object and bSalvaString (default true) are all
        /// by reference, so the component can replace the array or change the caller's variables.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall)]
        void MontaString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(ColunaGrid))] ref Array ArrayColunas, [MarshalAs(UnmanagedType.IDispatch), Out, In] ref object flex, [DefaultParameterValue(true), In, Optional, Out] ref bool bSalvaString);
        /// <summary>
        /// Takes the same array and IDispatch pairing as MontaString, but bNaPage is a required ref
        /// bool rather than an optional one.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall)]
        void LeString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(ColunaGrid))] ref Array ArrayColunas, [MarshalAs(UnmanagedType.IDispatch), In, Out] ref object flex, [In, Out] ref bool bNaPage);
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall)]
        void MostraSelecao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        void NumeraLinhas([In] int LinhaInicial);
        /// <summary>
        /// All four bounds default to 0 when omitted, and the component decides what range that
        /// covers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005c)]
        void Clear([In, Optional, DefaultParameterValue(0)] int LinIni, [In, Optional, DefaultParameterValue(0)] int ColIni, [Optional, DefaultParameterValue(0), In] int LinFim, [Optional, DefaultParameterValue(0), In] int ColFim);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005d)]
        void PosicionaCelula([In] int Lin, [In] int Col);
        /// <summary>
        /// The window handle comes back as a VARIANT rather than an IntPtr, so callers convert the
        /// boxed value themselves.
        /// </summary>
        [DispId(0x68030060)]
        object hWnd { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030060)] [return: MarshalAs(UnmanagedType.Struct)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803005f), SpecialName]
        short get_MousePointer();
        /// <summary>
        /// The setter takes its value by reference, so callers must pass a short variable.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803005f)]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(0x6803005e), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// The OLE_COLOR is taken by reference here, unlike the other color setters, which take
        /// theirs by value.
        /// </summary>
        [DispId(0x6803005e), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_BackColor([Out, In, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// sMenuExt is an optional VARIANT with no default, so C# callers that omit it pass
        /// Type.Missing rather than null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetaMenu([Optional, MarshalAs(UnmanagedType.Struct), In] object sMenuExt);
        [DispId(0x68030097)]
        float AlturaLinha { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030097)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030097)] [param: In] set; }
        /// <summary>
        /// Column names cross as VARIANTs both ways, so any boxed value may come back.
        /// </summary>
        [DispId(0x68030098), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ColNome([In] int indCol);
        [SpecialName, DispId(0x68030098), MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColNome([In] int indCol, [In, MarshalAs(UnmanagedType.Struct)] object p1);
        /// <summary>
        /// The row-level setters from here through set_LinBold are write-only; bold state can still
        /// be read per cell through get_CelBold.
        /// </summary>
        [DispId(0x6803009d), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_LinMergeavel([In] int indLin, [In] bool p1);
        [SpecialName, DispId(0x6803009c), MethodImpl(MethodImplOptions.InternalCall)]
        void set_LinBackColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [DispId(0x6803009b), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_LinForeColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803009a)]
        void set_LinBold([In] int indLin, [In] bool p1);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030099)]
        bool get_CelBold([In] int Linha, [In] int Coluna);
        [SpecialName, DispId(0x68030099), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelBold([In] int Linha, [In] int Coluna, [In] bool p2);
        /// <summary>
        /// The font crosses as a stdole.StdFont interface pointer, so the value must be a COM font
        /// object, not a System.Drawing.Font.
        /// </summary>
        [DispId(0x6803009e)]
        stdole.StdFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803009e)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803009e)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
    }
}
