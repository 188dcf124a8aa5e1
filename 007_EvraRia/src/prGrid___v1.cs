/*
 * Declares, for managed callers, a COM interface whose members address rows, columns and cells by
 * index (Linha, Coluna, indLin, indCol). None of the members has a managed body: each is marked
 * InternalCall with Runtime code type, so the runtime's COM interop routes every call to the COM
 * object behind the interface. Plain settings appear as C# properties. Settings that take index
 * arguments appear as separate get_/set_ methods that share one DispId. Strings travel as BSTR,
 * object values as VARIANT, and colors as OLE_COLOR values carried in a uint.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid ties the interface to the COM interface of the same IID, so casting
    /// a COM object to it throws InvalidCastException when the object lacks that IID. No
    /// InterfaceType attribute is given, so the interop default of dual applies and member order
    /// fixes the vtable slots. Inserting, removing or reordering members shifts every later slot
    /// and sends calls to the wrong COM method, even though the DispIds are unchanged.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("C4571AE3-B3D4-11D7-AE48-0040A70482AC"), ComConversionLoss]
    public interface prGrid___v1
    {
        /// <summary>
        /// The same DispId appears on the property and on both accessors; changing one without the
        /// others gives the accessors an identifier that differs from the property's.
        /// </summary>
        [DispId(0x68040022)]
        bool PodeClassificar
        {
            // InternalCall with MethodCodeType.Runtime means the runtime supplies the body through
            // COM interop, so no managed body can be written for any member here.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040022)]
            get;
            // [param: In] marks the assigned value as marshaled only into the COM object, with
            // nothing marshaled back to the caller.
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040022)]
            [param: In]
            set;
        }
        [DispId(0x68040021)]
        bool PodeImprimir
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040021)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040021)]
            [param: In]
            set;
        }
        [DispId(0x68040020)]
        bool PodeCopiar
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040020)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040020)]
            [param: In]
            set;
        }
        [DispId(0x6804001f)]
        bool Grade
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001f)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001f)]
            [param: In]
            set;
        }
        [DispId(0x6804001e)]
        bool AutoInsercaodeLinhas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001e)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001e)]
            [param: In]
            set;
        }
        [DispId(0x6804001d)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001d)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001d)]
            [param: In]
            set;
        }
        /// <summary>
        /// This count is read-only: no setter slot is declared, so assigning it does not compile.
        /// </summary>
        [DispId(0x6804001c)]
        int NumCelSelecionadas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001c)]
            get;
        }
        [DispId(0x6804001b)]
        int NumLinInteiraSel
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001b)]
            get;
        }
        [DispId(0x6804001a)]
        int NumColInteiraSel
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804001a)]
            get;
        }
        /// <summary>
        /// COM and languages that see the indexer by name call it LinInteiraSel, while C# calls it
        /// with obj[n]. When indLin is omitted, the compiler writes the default of 1 into each call
        /// site, so changing the default here does not affect callers that are already built.
        /// </summary>
        [DispId(0x68040019), IndexerName("LinInteiraSel")]
        int this[[In] int indLin = 1]
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040019)]
            get;
        }
        [DispId(0x68040018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        CelulaGrid get_CelSelecionada([In] int indCel = 1);
        [DispId(0x68040017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        ColunaGrid get_ColInteiraSel([In] int indCol = 1);
        /// <summary>
        /// Unlike get_ColInteiraSel, indCol has no default here, so every call must pass a column
        /// index.
        /// </summary>
        [DispId(0x68040016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        ColunaGrid get_Coluna([In] int indCol);
        /// <summary>
        /// This setter and the ones through set_ColTipoControle have no matching getters. A
        /// column's visibility, alignment, editability, list, mask, maximum size and control type
        /// can be written through this interface but not read back.
        /// </summary>
        [DispId(0x68040015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColVisivel([In] int indCol, [In] bool p1);
        [DispId(0x68040014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColAlinhamento([In] int indCol, [In] short p1);
        [DispId(0x68040013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColEditavel([In] int indCol, [In] bool p1);
        [DispId(0x68040012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColLista([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(0x68040011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColMascara([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The maximum size is passed as a BSTR string, not as an integer, so the caller must
        /// convert a numeric value to text first.
        /// </summary>
        [DispId(0x68040010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColTamMaximo([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [DispId(0x6804000f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColTipoControle([In] int indCol, [In] ControleGrid p1);
        /// <summary>
        /// get_LinVisivel and set_LinVisivel share DispId 0x6804000e and together form one indexed
        /// COM property. C# cannot declare a named property with parameters, so it appears as two
        /// methods.
        /// </summary>
        [DispId(0x6804000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_LinVisivel([In] int indLin);
        [DispId(0x6804000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_LinVisivel([In] int indLin, [In] bool p1);
        /// <summary>
        /// The result is marshaled as a VARIANT, so the managed value is boxed and its runtime type
        /// follows whatever VARIANT type the COM side returns. Callers must test or convert it
        /// rather than assume one type.
        /// </summary>
        [DispId(0x6804000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_CelValor([In] int Linha, [In] int Coluna);
        /// <summary>
        /// The value goes in by ref as a VARIANT, so the argument must be an assignable object
        /// variable. On a ComImport interface, C# also lets the caller omit the ref keyword and
        /// passes a temporary.
        /// </summary>
        [DispId(0x6804000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelValor([In] int Linha, [In] int Coluna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object p2);
        /// <summary>
        /// The picture is marshaled as an IDispatch pointer, so the argument must be something the
        /// marshaler can pass as IDispatch rather than an arbitrary value.
        /// </summary>
        [DispId(0x6804000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelPicture([In] int Linha, [In] int Coluna, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p2);
        [DispId(0x6804000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        [DispId(0x6804000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_CelAlinhamento([In] int Linha, [In] int Coluna);
        [DispId(0x6804000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        /// <summary>
        /// get_StringdeFormatos and set_StringdeFormatos form one property under DispId 0x68040009.
        /// The setter takes its BSTR by ref, so it needs a string variable or a call that omits
        /// ref.
        /// </summary>
        [DispId(0x68040009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_StringdeFormatos();
        [DispId(0x68040009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_StringdeFormatos([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// When Linha is omitted, -1 is compiled into the call site.
        /// </summary>
        [DispId(0x60030023), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AdicionaLinha([In, MarshalAs(UnmanagedType.BStr)] string sTexto = "", [In] int Linha = -1);
        /// <summary>
        /// Todas is a ref parameter, yet it is optional with a false default. On a ComImport
        /// interface, C# lets callers leave it out or pass a plain value without ref. Linha
        /// defaults to 0 when omitted.
        /// </summary>
        [DispId(0x60030024), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RemoveLinha([In, Out, Optional, DefaultParameterValue(false)] ref bool Todas, [In] int Linha = 0);
        /// <summary>
        /// Unlike Todas above, Mostrar is a required ref bool. The four range bounds each default
        /// to 0 when omitted.
        /// </summary>
        [DispId(0x60030025), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SelecionarCelulas([In, Out] ref bool Mostrar, [In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        /// <summary>
        /// OLE_COLOR is carried as a 32-bit uint, and the ComAliasName only records the
        /// type-library name without converting anything. A System.Drawing.Color must be converted,
        /// for example with ColorTranslator.ToOle, whose int result is then cast to uint.
        /// </summary>
        [DispId(0x68040008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelForeColor([In] int Linha, [In] int Coluna);
        [DispId(0x68040008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelForeColor([In] int Linha, [In] int Coluna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        [DispId(0x68040007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelBackColor([In] int Linha, [In] int Coluna);
        [DispId(0x68040007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelBackColor([In] int Linha, [In] int Coluna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        [DispId(0x68040006)]
        bool MostrarNumLinhas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040006)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040006)]
            [param: In]
            set;
        }
        [DispId(0x68040005), ComAliasName("stdole.OLE_COLOR")]
        uint SelecaoForeColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040005)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040005)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        [DispId(0x68040004), ComAliasName("stdole.OLE_COLOR")]
        uint SelecaoBackColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040004)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040004)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        [DispId(0x68040003), ComAliasName("stdole.OLE_COLOR")]
        uint GridForeColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040003)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040003)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        [DispId(0x68040002), ComAliasName("stdole.OLE_COLOR")]
        uint GridBackColor
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040002)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040002)]
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// NumLinhas is a VARIANT in both directions. Reading yields a boxed value whose type the
        /// COM side chooses, and writing sends whatever boxed value is assigned.
        /// </summary>
        [DispId(0x68040001)]
        object NumLinhas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040001)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040001)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// Unlike NumLinhas, NumColunas has only a getter, so this property cannot set the column
        /// count.
        /// </summary>
        [DispId(0x68040000)]
        object NumColunas
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040000)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        /// <summary>
        /// ArrayColunas is marshaled as a SAFEARRAY of VT_RECORD with ColunaGrid as the record
        /// type, so the Array passed must have ColunaGrid elements. flex travels as IDispatch.
        /// bSalvaString is an optional ref bool that defaults to true when omitted.
        /// </summary>
        [DispId(0x60030045), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MontaString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=(VarEnum.VT_RECORD), SafeArrayUserDefinedSubType=typeof(ColunaGrid))] ref Array ArrayColunas, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [Optional, In, Out, DefaultParameterValue(true)] ref bool bSalvaString);
        /// <summary>
        /// Marshals ArrayColunas and flex the same way as MontaString, but bNaPage is a required
        /// ref bool with no default.
        /// </summary>
        [DispId(0x60030046), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LeString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=(VarEnum.VT_RECORD), SafeArrayUserDefinedSubType=typeof(ColunaGrid))] ref Array ArrayColunas, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In, Out] ref bool bNaPage);
        /// <summary>
        /// As in MontaString and LeString, flex is passed by ref as an IDispatch pointer. iTipo is
        /// a plain int passed by value.
        /// </summary>
        [DispId(0x60030049), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MostraSelecao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);
        [DispId(0x60030056), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void NumeraLinhas([In] int LinhaInicial);
        /// <summary>
        /// All four bounds default to 0 when omitted, and the compiler writes those defaults into
        /// each call site.
        /// </summary>
        [DispId(0x6003005c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear([In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        [DispId(0x6003005d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void PosicionaCelula([In] int Lin, [In] int Col);
        /// <summary>
        /// The handle comes back as a boxed VARIANT rather than an IntPtr. Before use with Win32
        /// calls it must be converted, for example with Convert.ToInt64 followed by new IntPtr.
        /// </summary>
        [DispId(0x68040060)]
        object hWnd
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040060)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        /// <summary>
        /// MousePointer is exposed only as methods, and its setter takes the short by ref, so
        /// callers pass a variable or omit ref.
        /// </summary>
        [DispId(0x6804005f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_MousePointer();
        [DispId(0x6804005f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(0x6804005e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// This setter also takes its OLE_COLOR by ref. It uses its own DispId, separate from
        /// GridBackColor, SelecaoBackColor and the per-cell and per-row colors.
        /// </summary>
        [DispId(0x6804005e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// sMenuExt is optional with no default value. When it is omitted, C# passes Type.Missing,
        /// which reaches COM as a missing-parameter VARIANT.
        /// </summary>
        [DispId(0x60030096), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetaMenu([In, Optional, MarshalAs(UnmanagedType.Struct)] object sMenuExt);
        /// <summary>
        /// The row height is a 32-bit float (COM single) in both directions.
        /// </summary>
        [DispId(0x68040097)]
        float AlturaLinha
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040097)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040097)]
            [param: In]
            set;
        }
        [DispId(0x68040098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ColNome([In] int indCol);
        /// <summary>
        /// Unlike set_CelValor, this setter takes its VARIANT by value, so any boxed value can be
        /// passed directly without a variable.
        /// </summary>
        [DispId(0x68040098), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_ColNome([In] int indCol, [In, MarshalAs(UnmanagedType.Struct)] object p1);
        /// <summary>
        /// set_LinMergeavel, set_LinBackColor, set_LinForeColor and set_LinBold are write-only
        /// per-row settings. Of these row and cell formats, only the per-cell bold flag below has a
        /// getter.
        /// </summary>
        [DispId(0x6804009d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_LinMergeavel([In] int indLin, [In] bool p1);
        [DispId(0x6804009c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_LinBackColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [DispId(0x6804009b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_LinForeColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [DispId(0x6804009a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_LinBold([In] int indLin, [In] bool p1);
        /// <summary>
        /// get_CelBold and set_CelBold share DispId 0x68040099 and form one indexed property over a
        /// row and column pair.
        /// </summary>
        [DispId(0x68040099), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_CelBold([In] int Linha, [In] int Coluna);
        [DispId(0x68040099), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_CelBold([In] int Linha, [In] int Coluna, [In] bool p2);
        /// <summary>
        /// Font uses stdole.StdFont, so the project must reference the stdole interop assembly. The
        /// value is marshaled as a COM interface pointer in both directions.
        /// </summary>
        [DispId(0x6804009e)]
        stdole.StdFont Font
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804009e)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6804009e)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
    }
}
