/*
 * Declares the COM dual interface through which managed code drives a grid object. Each member is
 * an InternalCall stub with no managed body: the runtime forwards the call to the COM object. A
 * get_ and set_ pair that shares one DispId forms a single property, usually indexed by column, by
 * row, or by row and column. Several properties have only a setter here. The bulk methods pass a
 * SafeArray of ColunaGrid records, together with an IDispatch object, by reference.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// The Guid must match the interface ID that the COM object answers to. Because the interface
    /// is dual, the order in which members are declared fixes their vtable slots. Reordering,
    /// inserting or removing a member misroutes early-bound calls even when every DispId is still
    /// correct.
    /// </summary>
    [ComImport, ComConversionLoss, Guid("09094e56-9509-4faf-a56b-e0a8059c7a0b"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual)]
    public interface _prGrid
    {
        /// <summary>
        /// indCel defaults to 1 when the caller omits it; get_ColInteiraSel likewise defaults
        /// indCol to 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030018), SpecialName]
        EvraRia.CelulaGrid get_CelSelecionada([In] int indCel = 1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030017)]
        EvraRia.ColunaGrid get_ColInteiraSel([In] int indCol = 1);
        [DispId(0x68030016), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        EvraRia.ColunaGrid get_Coluna([In] int indCol);
        /// <summary>
        /// This property is write-only through this interface because no get_ColVisivel is
        /// declared. The same holds for every set_Col* member down to set_ColTipoControle, so none
        /// of these column settings can be read back here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030015), SpecialName]
        void set_ColVisivel([In] int indCol, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030014)]
        void set_ColAlinhamento([In] int indCol, [In] short p1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030013), SpecialName]
        void set_ColEditavel([In] int indCol, [In] bool p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030012)]
        void set_ColLista([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030011)]
        void set_ColMascara([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        /// <summary>
        /// The maximum size travels as a BStr string, not as a number.
        /// </summary>
        [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_ColTamMaximo([In] int indCol, [In, MarshalAs(UnmanagedType.BStr)] string p1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000F), SpecialName]
        void set_ColTipoControle([In] int indCol, [In] EvraRia.ControleGrid p1);
        /// <summary>
        /// get_LinVisivel and set_LinVisivel share DispId 0x6803000E, which makes them the getter
        /// and setter of one row-indexed LinVisivel property.
        /// </summary>
        [DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_LinVisivel([In] int indLin);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000E)]
        void set_LinVisivel([In] int indLin, [In] bool p1);
        /// <summary>
        /// UnmanagedType.Struct marshals the object as a VARIANT, so the cell value can come back
        /// as any variant type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000D), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_CelValor([In] int Linha, [In] int Coluna);
        /// <summary>
        /// The value is passed by reference as a VARIANT, so a C# caller must supply a variable,
        /// and the callee is able to write back into it.
        /// </summary>
        [SpecialName, DispId(0x6803000D), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelValor([In] int Linha, [In] int Coluna, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object p2);
        /// <summary>
        /// The picture is passed by reference as an IDispatch pointer, and no getter is declared
        /// for it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000C)]
        void set_CelPicture([In] int Linha, [In] int Coluna, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object p2);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000B)]
        void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000A)]
        short get_CelAlinhamento([In] int Linha, [In] int Coluna);
        [DispId(0x6803000A), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_StringdeFormatos();
        /// <summary>
        /// The setter takes the string by reference, so the COM side may overwrite the caller's
        /// variable.
        /// </summary>
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_StringdeFormatos([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// Both arguments are optional; Linha defaults to -1 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030023)]
        void AdicionaLinha([In, MarshalAs(UnmanagedType.BStr)] string sTexto = "", [In] int Linha = -1);
        /// <summary>
        /// Todas is optional with a default of false but is still passed by reference, so the
        /// callee may change it. Linha defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030024)]
        void RemoveLinha([In, Out, Optional, DefaultParameterValue(false)] ref bool Todas, [In] int Linha = 0);
        /// <summary>
        /// Mostrar is required and passed by reference, while the four corner coordinates all
        /// default to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
        void SelecionarCelulas([In, Out] ref bool Mostrar, [In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        /// <summary>
        /// The color is carried as a uint under the OLE_COLOR alias; the same convention applies to
        /// every color member in this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelForeColor([In] int Linha, [In] int Coluna);
        [SpecialName, DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelForeColor([In] int Linha, [In] int Coluna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030007)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_CelBackColor([In] int Linha, [In] int Coluna);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007), SpecialName]
        void set_CelBackColor([In] int Linha, [In] int Coluna, [In, ComAliasName("stdole.OLE_COLOR")] uint p2);
        /// <summary>
        /// SafeArrayUserDefinedSubType ties the VT_RECORD array to ColunaGrid, so the array passed
        /// must hold ColunaGrid elements. bSalvaString is optional, defaults to true, and is passed
        /// by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030045)]
        void MontaString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.ColunaGrid))] ref Array ArrayColunas, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In, Out, Optional, DefaultParameterValue(true)] ref bool bSalvaString);
        /// <summary>
        /// This uses the same ColunaGrid record-array marshalling as MontaString, but bNaPage is
        /// required and passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030046)]
        void LeString([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.ColunaGrid))] ref Array ArrayColunas, [In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In, Out] ref bool bNaPage);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030049)]
        void MostraSelecao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030056)]
        void NumeraLinhas([In] int LinhaInicial);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005C)]
        void Clear([In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005D)]
        void PosicionaCelula([In] int Lin, [In] int Col);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803005F), SpecialName]
        short get_MousePointer();
        /// <summary>
        /// Unlike most setters here, set_MousePointer and set_BackColor take their value by
        /// reference.
        /// </summary>
        [DispId(0x6803005F), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_MousePointer([In, Out] ref short p0);
        [DispId(0x6803005E), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [SpecialName, DispId(0x6803005E), MethodImpl(MethodImplOptions.InternalCall)]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// sMenuExt is an optional VARIANT, so values of different types can be passed to it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030096)]
        void SetaMenu([In, Optional, MarshalAs(UnmanagedType.Struct)] object sMenuExt);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030098), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ColNome([In] int indCol);
        /// <summary>
        /// ColNome is read and written as a VARIANT through DispId 0x68030098.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030098), SpecialName]
        void set_ColNome([In] int indCol, [In, MarshalAs(UnmanagedType.Struct)] object p1);
        /// <summary>
        /// The row-level setters from here through set_LinBold are write-only, because no matching
        /// getter is declared.
        /// </summary>
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803009D)]
        void set_LinMergeavel([In] int indLin, [In] bool p1);
        [SpecialName, DispId(0x6803009C), MethodImpl(MethodImplOptions.InternalCall)]
        void set_LinBackColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803009B), SpecialName]
        void set_LinForeColor([In] int indLin, [In, ComAliasName("stdole.OLE_COLOR")] uint p1);
        [SpecialName, DispId(0x6803009A), MethodImpl(MethodImplOptions.InternalCall)]
        void set_LinBold([In] int indLin, [In] bool p1);
        /// <summary>
        /// get_CelBold and set_CelBold share DispId 0x68030099 and form one property indexed by row
        /// and column.
        /// </summary>
        [DispId(0x68030099), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        bool get_CelBold([In] int Linha, [In] int Coluna);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030099)]
        void set_CelBold([In] int Linha, [In] int Coluna, [In] bool p2);
    }
}
