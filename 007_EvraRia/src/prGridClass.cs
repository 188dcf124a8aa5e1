/*
 * Declares the managed face of a COM grid control so .NET code can drive it through the runtime's
 * interop layer. No member has a managed body: each is extern with InternalCall, so the runtime
 * routes every call to the COM object and marshals arguments as their attributes direct. Most
 * members are property accessors split into get_ and set_ methods, indexed by a row, a column or
 * both. A getter and setter that share a DispId are the two halves of one property. Events come
 * from the source interface named in ComSourceInterfaces and surface through __prGrid_Event.
 */
namespace EvraRia {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// ComImport with the Guid below means constructing this class creates the registered COM
    /// object. ClassInterfaceType.None stops the runtime from generating a class interface, so
    /// callers reach members through _prGrid, prGrid or this class. The source interface list is
    /// null-delimited and ends in a double null. FControl marks the type as a control in the type
    /// library.
    /// </summary>
    [ComSourceInterfaces("EvraRia.__prGrid\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("4FD21424-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(TypeLibTypeFlags.FControl)]
    [ComImport()]
    public class prGridClass : _prGrid, prGrid, __prGrid_Event {
        
        /// <summary>
        /// indCel is optional, and the compiler fills in 1 at the call site, so
        /// get_CelSelecionada() and get_CelSelecionada(1) make the same call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027096)]
        public virtual extern CelulaGrid get_CelSelecionada([In] int indCel = 1);
        
        /// <summary>
        /// As with get_CelSelecionada, omitting indCol passes 1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027095)]
        public virtual extern ColunaGrid get_ColInteiraSel([In] int indCol = 1);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027094)]
        public virtual extern ColunaGrid get_Coluna([In] int indCol);
        
        /// <summary>
        /// The column setters from here through set_ColTipoControle have no getter in this class,
        /// so these settings are write-only through it. indCol comes before the value, as in any
        /// indexed property put.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027093)]
        public virtual extern void set_ColVisivel([In] int indCol, [In] bool value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027092)]
        public virtual extern void set_ColAlinhamento([In] int indCol, [In] short value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027091)]
        public virtual extern void set_ColEditavel([In] int indCol, [In] bool value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027090)]
        public virtual extern void set_ColLista([In] int indCol, [In] [MarshalAs(UnmanagedType.BStr)] string value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027089)]
        public virtual extern void set_ColMascara([In] int indCol, [In] [MarshalAs(UnmanagedType.BStr)] string value);
        
        /// <summary>
        /// The value is passed as a BSTR string, not as a number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027088)]
        public virtual extern void set_ColTamMaximo([In] int indCol, [In] [MarshalAs(UnmanagedType.BStr)] string value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027087)]
        public virtual extern void set_ColTipoControle([In] int indCol, [In] ControleGrid value);
        
        /// <summary>
        /// get_LinVisivel and set_LinVisivel share DispId 1745027086, making them the read and
        /// write sides of one row-indexed property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        public virtual extern bool get_LinVisivel([In] int indLin);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        public virtual extern void set_LinVisivel([In] int indLin, [In] bool value);
        
        /// <summary>
        /// The cell value crosses as a VARIANT (UnmanagedType.Struct on object), so any
        /// VARIANT-compatible type can come back boxed in the returned object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_CelValor([In] int Linha, [In] int Coluna);
        
        /// <summary>
        /// The value is ref with In and Out, so the caller must pass a variable rather than a
        /// literal, and whatever the COM side leaves in it is copied back after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027085)]
        public virtual extern void set_CelValor([In] int Linha, [In] int Coluna, [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object value);
        
        /// <summary>
        /// The picture is marshaled as an IDispatch pointer, not as a VARIANT like the cell value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        public virtual extern void set_CelPicture([In] int Linha, [In] int Coluna, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027083)]
        public virtual extern void set_CelPictureAlinhamento([In] int Linha, [In] int Coluna, [In] short value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027082)]
        public virtual extern short get_CelAlinhamento([In] int Linha, [In] int Coluna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027082)]
        public virtual extern void set_CelAlinhamento([In] int Linha, [In] int Coluna, [In] short value);
        
        /// <summary>
        /// The setter for this string takes it by ref, so a variable is needed even to assign a
        /// constant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_StringdeFormatos();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027081)]
        public virtual extern void set_StringdeFormatos([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string value);
        
        /// <summary>
        /// Both arguments are optional: AdicionaLinha() sends sTexto as an empty string and Linha
        /// as -1, values the compiler supplies at the call site.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809379)]
        public virtual extern void AdicionaLinha([In] [MarshalAs(UnmanagedType.BStr)] string sTexto = "", [In] int Linha = -1);
        
        /// <summary>
        /// Todas is a ref parameter marked optional with a default of false, so callers may omit
        /// it. Linha then defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809380)]
        public virtual extern void RemoveLinha([In] [Out] [Optional] [DefaultParameterValue(false)] ref bool Todas, [In] int Linha = 0);
        
        /// <summary>
        /// Mostrar is ref and not optional, so it must always be given as a variable. The four
        /// bounds default to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809381)]
        public virtual extern void SelecionarCelulas([In] [Out] ref bool Mostrar, [In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        
        /// <summary>
        /// Colors cross as OLE_COLOR, carried here as a uint; this getter and the next setter share
        /// DispId 1745027080.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_CelForeColor([In] int Linha, [In] int Coluna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027080)]
        public virtual extern void set_CelForeColor([In] int Linha, [In] int Coluna, [In] [ComAliasName("stdole.OLE_COLOR")] uint value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_CelBackColor([In] int Linha, [In] int Coluna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027079)]
        public virtual extern void set_CelBackColor([In] int Linha, [In] int Coluna, [In] [ComAliasName("stdole.OLE_COLOR")] uint value);
        
        /// <summary>
        /// ArrayColunas travels as a SAFEARRAY of ColunaGrid records and flex as IDispatch.
        /// bSalvaString is an optional ref that defaults to true. All three are In/Out, so changes
        /// the COM side makes to the array, the object reference or the flag are copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809413)]
        public virtual extern void MontaString([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] [Out] [Optional] [DefaultParameterValue(true)] ref bool bSalvaString);
        
        /// <summary>
        /// The array and flex are marshaled as in MontaString, but bNaPage has no default and must
        /// always be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809414)]
        public virtual extern void LeString([In] [Out] [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(ColunaGrid))] ref Array ArrayColunas, [In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] [Out] ref bool bNaPage);
        
        /// <summary>
        /// flex is ref IDispatch, so the call can replace the reference held in the caller's
        /// variable. iTipo goes by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809417)]
        public virtual extern void MostraSelecao([In] [Out] [MarshalAs(UnmanagedType.IDispatch)] ref object flex, [In] int iTipo);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809430)]
        public virtual extern void NumeraLinhas([In] int LinhaInicial);
        
        /// <summary>
        /// Clear() with no arguments sends four zeros.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809436)]
        public virtual extern void Clear([In] int LinIni = 0, [In] int ColIni = 0, [In] int LinFim = 0, [In] int ColFim = 0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809437)]
        public virtual extern void PosicionaCelula([In] int Lin, [In] int Col);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027167)]
        public virtual extern short get_MousePointer();
        
        /// <summary>
        /// Unlike the indexed setters, this setter and set_BackColor below take their value by ref,
        /// so they need a variable of the exact type (short here, uint there).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027167)]
        public virtual extern void set_MousePointer([In] [Out] ref short value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027166)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027166)]
        public virtual extern void set_BackColor([In] [Out] [ComAliasName("stdole.OLE_COLOR")] ref uint value);
        
        /// <summary>
        /// sMenuExt is optional with no default value. When it is omitted, C# passes Type.Missing,
        /// which reaches the COM side as a missing VARIANT argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809494)]
        public virtual extern void SetaMenu([In] [Optional] [MarshalAs(UnmanagedType.Struct)] object sMenuExt);
        
        /// <summary>
        /// Column names are read and written as VARIANTs rather than strings, so the caller must
        /// cast the returned object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027224)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_ColNome([In] int indCol);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027224)]
        public virtual extern void set_ColNome([In] int indCol, [In] [MarshalAs(UnmanagedType.Struct)] object value);
        
        /// <summary>
        /// The row styling setters through set_LinBold have no matching getter here; of the bold
        /// settings, only cell boldness below can be read back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027229)]
        public virtual extern void set_LinMergeavel([In] int indLin, [In] bool value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027228)]
        public virtual extern void set_LinBackColor([In] int indLin, [In] [ComAliasName("stdole.OLE_COLOR")] uint value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027227)]
        public virtual extern void set_LinForeColor([In] int indLin, [In] [ComAliasName("stdole.OLE_COLOR")] uint value);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027226)]
        public virtual extern void set_LinBold([In] int indLin, [In] bool value);
        
        /// <summary>
        /// get_CelBold and set_CelBold share DispId 1745027225 and address one cell by Linha and
        /// Coluna.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027225)]
        public virtual extern bool get_CelBold([In] int Linha, [In] int Coluna);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027225)]
        public virtual extern void set_CelBold([In] int Linha, [In] int Coluna, [In] bool value);
    }
}
