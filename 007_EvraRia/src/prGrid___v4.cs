/*
 * Declares a COM interface through which managed code drives an existing COM grid object. The
 * runtime wraps that object, and casting the wrapper to this type queries the object for the
 * interface by its GUID. From then on, every property access and method call is forwarded to the
 * object's own implementation. Nothing is computed here: each member is only a signature, and its
 * position, DispId, parameter directions and marshalling must match the COM side exactly. Values
 * cross as VARIANTs, BSTRs, IDispatch pointers, OLE_COLOR integers or SAFEARRAYs of ColunaGrid
 * records, and several setters take ref arguments that the COM side may rewrite.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// The flag value 16 is TypeLibTypeFlags.FHidden, which marks the interface as hidden in
    /// type-library browsers. It is descriptive metadata and takes no part in how calls are
    /// dispatched.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibType((short)16)]
    [global::System.Runtime.InteropServices.Guid("C2D20E6F-DA25-46AD-9AA8-6B05FBFC0086")]
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.ComConversionLoss]
    public interface prGrid___v4
    {
        /// <summary>
        /// Getter and setter repeat the property's DispId so that late-bound callers see a single
        /// read-write property. Each accessor still occupies its own vtable slot, in the order
        /// written. A bool in a COM interface is marshalled as VARIANT_BOOL, where true crosses as
        /// -1.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027106)]
        bool PodeClassificar
        {
            // InternalCall marks the accessor as having no managed body; the runtime supplies the
            // stub that calls into the COM object.
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027106)]
            get;
            // [param: In] copies the value to the COM side only; nothing is copied back to the
            // caller.
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027106)]
            [param: In]
            set;
        }

        /// <summary>
        /// Same layout as the property above: a bool read-write pair sharing one DispId, occupying
        /// two consecutive vtable slots.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027105)]
        bool PodeImprimir
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027105)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027105)]
            [param: In]
            set;
        }

        [global::System.Runtime.InteropServices.DispId(1745027104)]
        bool PodeCopiar
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027104)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027104)]
            [param: In]
            set;
        }

        /// <summary>
        /// As with the other bool properties, the meaning of the flag lies entirely in the COM
        /// object; this side passes the value through unchecked.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027103)]
        bool Grade
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027103)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027103)]
            [param: In]
            set;
        }

        [global::System.Runtime.InteropServices.DispId(1745027102)]
        bool AutoInsercaodeLinhas
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027102)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027102)]
            [param: In]
            set;
        }

        /// <summary>
        /// Declared with its own DispId like the rest, so a late-bound caller reaching it by name
        /// gets this member rather than any Enabled defined by a host container.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027101)]
        bool Enabled
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027101)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027101)]
            [param: In]
            set;
        }

        /// <summary>
        /// Read-only: no setter is declared, so managed code can query this count but never assign
        /// it through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027100)]
        int NumCelSelecionadas
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027100)]
            get;
        }

        /// <summary>
        /// Read-only count, like the one above; it pairs with the LinInteiraSel indexer, which
        /// takes a position among the selected rows.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027099)]
        int NumLinInteiraSel
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027099)]
            get;
        }

        /// <summary>
        /// Read-only count that pairs with get_ColInteiraSel, which takes a position among the
        /// selected columns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027098)]
        int NumColInteiraSel
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027098)]
            get;
        }

        /// <summary>
        /// IndexerName publishes the C# indexer under the name LinInteiraSel, so managed code
        /// writes grid[i] while COM and late-bound callers see a parameterised property of that
        /// name. When the index is omitted, the compiler inserts 1 at the call site.
        /// </summary>
        [global::System.Runtime.CompilerServices.IndexerName("LinInteiraSel")]
        [global::System.Runtime.InteropServices.DispId(1745027097)]
        int this[[In] int indLin = 1]
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027097)]
            get;
        }

        /// <summary>
        /// SpecialName get_/set_ methods stand for parameterised properties that C# cannot declare
        /// by name, so callers invoke them as ordinary methods. The default of 1 is baked into each
        /// caller at compile time; changing it here affects only code rebuilt against this
        /// interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027096)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        CelulaGrid get_CelSelecionada([In] int indCel = 1);

        [global::System.Runtime.InteropServices.DispId(1745027095)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        ColunaGrid get_ColInteiraSel([In] int indCol = 1);

        /// <summary>
        /// Unlike the two selection getters above, the column index has no default and must always
        /// be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027094)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        ColunaGrid get_Coluna([In] int indCol);

        /// <summary>
        /// Write-only: no matching getter is declared, so the visibility set here cannot be read
        /// back through this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027093)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColVisivel([In] int indCol, [In] bool p1);

        /// <summary>
        /// Takes a 16-bit short; this side does no range check, so any short value is passed to the
        /// COM object as given.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027092)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColAlinhamento([In] int indCol, [In] short p1);

        [global::System.Runtime.InteropServices.DispId(1745027091)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColEditavel([In] int indCol, [In] bool p1);

        /// <summary>
        /// The string is marshalled as a BSTR allocated for the duration of the call. A null string
        /// crosses as a null BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027090)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColLista([In] int indCol, [In] [global::System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string p1);

        [global::System.Runtime.InteropServices.DispId(1745027089)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColMascara([In] int indCol, [In] [global::System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Takes a BSTR rather than a number, so callers must format the value as text before
        /// passing it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027088)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColTamMaximo([In] int indCol, [In] [global::System.Runtime.InteropServices.MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// The ControleGrid value is marshalled according to that type's own declaration; like the
        /// other column setters, this one has no getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027087)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColTipoControle([In] int indCol, [In] ControleGrid p1);

        /// <summary>
        /// Getter and setter share DispId 1745027086, so late-bound callers see one indexed
        /// property. Unlike column visibility, row visibility can be read back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027086)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_LinVisivel([In] int indLin);

        /// <summary>
        /// The flag is passed by value ([In]); the caller's variable is never modified.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027086)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LinVisivel([In] int indLin, [In] bool p1);

        /// <summary>
        /// UnmanagedType.Struct on an object means a VARIANT, so the cell comes back boxed as
        /// whatever VARIANT type the COM side stored. For example, VT_I4 arrives as an int and
        /// VT_BSTR as a string. Callers must check the runtime type or use Convert before treating
        /// the result as a specific type.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027085)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_CelValor([In] int Linha, [In] int Coluna);

        /// <summary>
        /// The new value travels as an In/Out VARIANT by reference, so after the call the caller's
        /// variable holds whatever the COM side left in it. Pass a local copy if the original value
        /// must survive. It shares its DispId with get_CelValor.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027085)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelValor([In] int Linha, [In] int Coluna, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object p2);

        /// <summary>
        /// The picture argument is marshalled as an IDispatch pointer. Because it is ref In/Out,
        /// the caller's reference may be replaced when the call returns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CelPicture([In] int Linha, [In] int Coluna, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object p2);

        /// <summary>
        /// Write-only: no getter is declared for picture alignment, unlike the text alignment pair
        /// that follows.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027083)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);

        /// <summary>
        /// This getter pairs with set_CelAlinhamento through the shared DispId 1745027082.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_CelAlinhamento([In] int Linha, [In] int Coluna);

        [global::System.Runtime.InteropServices.DispId(1745027082)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short p2);

        /// <summary>
        /// Returns a BSTR, which the marshaller converts to a managed string and then frees.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        string get_StringdeFormatos();

        /// <summary>
        /// The setter takes the string by ref In/Out while the getter returns it by value. Calling
        /// the setter may therefore rewrite the caller's string variable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_StringdeFormatos([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// When Linha is omitted the caller passes -1. Which position -1 selects is decided by the
        /// COM object, not here.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809379)]
        void AdicionaLinha([In] [MarshalAs(UnmanagedType.BStr)] string sTexto = "", [In] int Linha = -1);

        /// <summary>
        /// Todas is an optional ref bool. Callers of a COM interface may omit it or pass a value
        /// without ref; the compiler then passes a temporary initialised to false (or to the given
        /// value) and discards anything written back. Linha defaults to 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809380)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveLinha([In] [Out] [Optional] [DefaultParameterValue(false)] ref bool Todas, [In] int Linha = 0);

        /// <summary>
        /// Mostrar has no default and so must always be supplied. Because it is ref, a variable
        /// passed with ref may be changed by the call. The four bounds default to 0 when omitted.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809381)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        void SelecionarCelulas([In] [Out] ref bool Mostrar, [In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);

        /// <summary>
        /// An OLE_COLOR arrives as a uint; ComAliasName only records the COM type name and performs
        /// no conversion. A System.Drawing.Color must be converted first, for instance by casting
        /// the int from ColorTranslator.ToOle to uint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_CelForeColor([In] int Linha, [In] int Coluna);

        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CelForeColor([In] int Linha, [In] int Coluna, [In] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// Same OLE_COLOR handling as the foreground colour; getter and setter share DispId
        /// 1745027079.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027079)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_CelBackColor([In] int Linha, [In] int Coluna);

        [global::System.Runtime.InteropServices.DispId(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CelBackColor([In] int Linha, [In] int Coluna, [In] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// Another bool read-write property with a shared DispId. The getter comes first in the
        /// vtable, then the setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027078)]
        bool MostrarNumLinhas
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027078)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027078)]
            [param: In]
            set;
        }

        /// <summary>
        /// ComAliasName appears on the property and again on the getter's return and the setter's
        /// parameter. Each records OLE_COLOR for type-library export, and the value stays a plain
        /// uint.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027077)]
        [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint SelecaoForeColor
        {
            [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027077)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027077)]
            [param: In]
            [param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// Same OLE_COLOR layout as the selection foreground property, with the accessor attributes
        /// written in a different order; attribute order has no effect on binding.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027076)]
        [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint SelecaoBackColor
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027076)]
            [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            [global::System.Runtime.InteropServices.DispId(1745027076)]
            set;
        }

        /// <summary>
        /// A grid-wide colour property, distinct from the per-cell colour setters above.
        /// </summary>
        [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.InteropServices.DispId(1745027075)]
        uint GridForeColor
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027075)]
            [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            get;
            [param: In]
            [param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            [global::System.Runtime.InteropServices.DispId(1745027075)]
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Note that get_BackColor and set_BackColor further down are a separate member with their
        /// own DispId, and their setter takes the colour by ref.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint GridBackColor
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027074)]
            [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027074)]
            [param: In]
            [param: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// The row count travels as a VARIANT, so the getter returns a boxed value whose exact
        /// numeric type is chosen by the COM side. Use Convert.ToInt32 rather than a direct (int)
        /// cast, which throws InvalidCastException when the box holds another type such as a short.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027073)]
        object NumLinhas
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [global::System.Runtime.InteropServices.DispId(1745027073)]
            get;
            // The setter takes the count as a VARIANT too, so any boxed value can be passed; this
            // side does not check it.
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            [global::System.Runtime.InteropServices.DispId(1745027073)]
            set;
        }

        /// <summary>
        /// Read-only VARIANT: the column count can be queried but not assigned here, and the same
        /// boxing caveat as NumLinhas applies.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        object NumColunas
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [global::System.Runtime.InteropServices.DispId(1745027072)]
            get;
        }

        /// <summary>
        /// ArrayColunas must be an array of ColunaGrid, marshalled as a SAFEARRAY of VT_RECORD;
        /// flex goes as an IDispatch pointer. All three arguments are ref In/Out, so the array, the
        /// object reference and the flag may each be replaced on return. bSalvaString may be
        /// omitted, in which case true is passed.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809413)]
        void MontaString([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bSalvaString);

        /// <summary>
        /// Marshalled like MontaString, but its last flag, bNaPage, has no default and must always
        /// be supplied.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809414)]
        void LeString([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] [Out] ref bool bNaPage);

        /// <summary>
        /// flex goes across as an IDispatch pointer by reference and may be replaced on return;
        /// iTipo is passed by value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809417)]
        void MostraSelecao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);

        /// <summary>
        /// Takes the starting row by value and has no default, so callers must always supply it.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809430)]
        void NumeraLinhas([In] int LinhaInicial);

        /// <summary>
        /// All four bounds default to 0 when omitted, the same convention SelecionarCelulas uses.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809436)]
        void Clear([In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);

        /// <summary>
        /// Both coordinates are required and passed by value; no range check is made on this side.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809437)]
        void PosicionaCelula([In] int Lin, [In] int Col);

        /// <summary>
        /// The handle comes back as a VARIANT rather than an IntPtr. Convert the boxed value, for
        /// example with Convert.ToInt64 and then new IntPtr, before passing it to Win32 APIs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027168)]
        object hWnd
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [global::System.Runtime.InteropServices.DispId(1745027168)]
            get;
        }

        /// <summary>
        /// Getter for a 16-bit value that shares DispId 1745027167 with the ref setter below.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027167)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_MousePointer();

        /// <summary>
        /// The setter takes the value by ref In/Out, so callers pass a variable whose content may
        /// be rewritten by the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027167)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_MousePointer([In] [Out] ref short p0);

        /// <summary>
        /// A control-level colour, separate from GridBackColor. It uses the same OLE_COLOR-as-uint
        /// marshalling.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027166)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        [global::System.Runtime.CompilerServices.SpecialName]
        uint get_BackColor();

        /// <summary>
        /// As with set_MousePointer, the colour is passed by ref In/Out, so the caller's variable
        /// may change on return.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027166)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_BackColor([In] [Out] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The argument is an optional VARIANT with no default value. When it is omitted, C# passes
        /// Type.Missing, which is marshalled as VT_ERROR with DISP_E_PARAMNOTFOUND, the COM
        /// convention for an absent optional argument.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1610809494)]
        void SetaMenu([In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sMenuExt);

        /// <summary>
        /// float maps to the COM 4-byte single. Whatever unit the height is measured in, the value
        /// is passed through unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027223)]
        float AlturaLinha
        {
            [global::System.Runtime.InteropServices.DispId(1745027223)]
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [global::System.Runtime.InteropServices.DispId(1745027223)]
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The column name is exchanged as a VARIANT, so the getter may return any boxed type. Call
        /// ToString or check the type before use.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027224)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [global::System.Runtime.CompilerServices.SpecialName]
        object get_ColNome([In] int indCol);

        /// <summary>
        /// The setter also takes a VARIANT by value, so a string or any other boxed value can be
        /// stored; it pairs with get_ColNome through DispId 1745027224.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027224)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_ColNome([In] int indCol, [In] [MarshalAs(UnmanagedType.Struct)] object p1);

        /// <summary>
        /// This and the next three row setters are write-only; none has a getter on this interface.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027229)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LinMergeavel([In] int indLin, [In] bool p1);

        /// <summary>
        /// The row colour is an OLE_COLOR uint, converted as for the cell colours above.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027228)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LinBackColor([In] int indLin, [In] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p1);

        [global::System.Runtime.InteropServices.DispId(1745027227)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LinForeColor([In] int indLin, [In] [global::System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// The flag is passed by value as VARIANT_BOOL; there is no way to read a row's bold state
        /// back, only each cell's through get_CelBold.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027226)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LinBold([In] int indLin, [In] bool p1);

        /// <summary>
        /// Per-cell getter that shares DispId 1745027225 with set_CelBold, so late-bound callers
        /// see one indexed property.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispId(1745027225)]
        [global::System.Runtime.CompilerServices.SpecialName]
        bool get_CelBold([In] int Linha, [In] int Coluna);

        [global::System.Runtime.InteropServices.DispId(1745027225)]
        [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_CelBold([In] int Linha, [In] int Coluna, [In] bool p2);

        /// <summary>
        /// The font is exchanged as a pointer to the stdole.StdFont COM interface. The setter needs
        /// an object that can be marshalled as that interface, such as one returned by the getter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027230)]
        stdole.StdFont Font
        {
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027230)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [global::System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.InternalCall)]
            [global::System.Runtime.InteropServices.DispId(1745027230)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
    }
}
