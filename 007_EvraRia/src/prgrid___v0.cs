#pragma warning disable CS1591

namespace EvraRia
{
    /// <summary>
    /// ComImport tells the runtime the interface is defined in COM, not in managed code. The Guid
    /// is the interface ID the runtime asks for through QueryInterface when a COM object is cast to
    /// _prGrid, and the cast throws InvalidCastException if the object does not answer to that ID.
    /// FHidden marks the interface as hidden in type-library browsers. ComConversionLoss flags that
    /// part of the COM description has no exact managed form.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.GuidAttribute("4FD21423-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.ComConversionLossAttribute()]
    public interface _prGrid
    {
        /// <summary>
        /// PodeClassificar is a read-write Boolean. In a COM interface a bool marshals by default
        /// as VARIANT_BOOL, so true crosses as -1 and false as 0. The DispId on the property and on
        /// both accessors is the identifier late-bound callers use to reach it through IDispatch.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)]
        bool PodeClassificar { [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027106)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// PodeImprimir is read-write. The managed side keeps no copy of the value, so reading it
        /// after an assignment returns whatever the COM object reports, which need not be the value
        /// just written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        bool PodeImprimir { [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027105)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// PodeCopiar is a read-write flag. Like the flags around it, an assignment is forwarded to
        /// the COM object at once through the runtime-supplied accessor.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        bool PodeCopiar { [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027104)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Grade is a read-write flag with no arguments, so C# exposes it as an ordinary property
        /// and not as get_/set_ methods.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)]
        bool Grade { [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027103)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// AutoInsercaodeLinhas is read-write. The InAttribute on the setter's value parameter
        /// limits marshaling to the inbound direction, so nothing is copied back after the
        /// assignment.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)]
        bool AutoInsercaodeLinhas { [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027102)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// Enabled is a plain read-write Boolean on this interface. Any link to other members is
        /// decided by the COM object, not by these declarations.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        bool Enabled { [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027101)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// NumCelSelecionadas declares only a getter, so assigning to it is a compile-time error.
        /// Each read calls into the COM object again, so two reads can return different counts if
        /// the object changes in between.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        int NumCelSelecionadas { [global::System.Runtime.InteropServices.DispIdAttribute(1745027100)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// NumLinInteiraSel is a read-only int that is fetched fresh from the COM object on every
        /// access.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        int NumLinInteiraSel { [global::System.Runtime.InteropServices.DispIdAttribute(1745027099)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// NumColInteiraSel is a read-only int, like the two counts above it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)]
        int NumColInteiraSel { [global::System.Runtime.InteropServices.DispIdAttribute(1745027098)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// IndexerName makes this C# indexer compile to get_LinInteiraSel, so grid[2] calls the COM
        /// getter with indLin = 2. The default of 1 helps only languages that allow an index to be
        /// left out, because C# element access still needs an explicit argument. No setter is
        /// declared.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)]
        [global::System.Runtime.CompilerServices.IndexerNameAttribute("LinInteiraSel")]
        int this[[global::System.Runtime.InteropServices.InAttribute()] int indLin = 1] { [global::System.Runtime.InteropServices.DispIdAttribute(1745027097)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// SpecialName marks get_CelSelecionada as a property accessor. C# cannot declare named
        /// properties that take arguments, so callers invoke the method directly, for example
        /// get_CelSelecionada(3). If indCel is left out, 1 is passed. The result comes back typed
        /// as CelulaGrid.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027096)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        EvraRia.CelulaGrid get_CelSelecionada([global::System.Runtime.InteropServices.InAttribute()] int indCel = 1);

        /// <summary>
        /// get_ColInteiraSel is another argument-taking accessor called as a method. If indCol is
        /// omitted, 1 is passed, and the result is typed as ColunaGrid.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027095)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        EvraRia.ColunaGrid get_ColInteiraSel([global::System.Runtime.InteropServices.InAttribute()] int indCol = 1);

        /// <summary>
        /// Unlike the two accessors above, indCol has no default here, so every call to get_Coluna
        /// must supply it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027094)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        EvraRia.ColunaGrid get_Coluna([global::System.Runtime.InteropServices.InAttribute()] int indCol);

        /// <summary>
        /// set_ColVisivel is write-only because no get_ColVisivel is declared, so the current value
        /// cannot be read back through this interface. Following the COM property-put convention,
        /// the last parameter, p1, is the value being assigned and indCol selects where it goes.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027093)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColVisivel([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute()] bool p1);

        /// <summary>
        /// p1 is a short, a 16-bit signed value, so a caller holding an int must cast it, for
        /// example (short)2. Values outside -32768..32767 do not fit.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027092)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColAlinhamento([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute()] short p1);

        /// <summary>
        /// set_ColEditavel is write-only and takes the new Boolean value as p1, which crosses as
        /// VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027091)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColEditavel([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute()] bool p1);

        /// <summary>
        /// The string marshals as a BSTR. Standard interop sends a null string as a null BSTR and
        /// an empty string as a zero-length BSTR. The callee sees these as two different inputs,
        /// and how it treats each is up to the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027090)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColLista([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// set_ColMascara is write-only and takes p1 as a BSTR, marshaled inbound only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027089)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColMascara([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// set_ColTamMaximo takes its value as a string (BSTR), not a number, so a caller holding a
        /// numeric value must turn it into text before passing it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027088)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColTamMaximo([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string p1);

        /// <summary>
        /// p1 is typed as ControleGrid. That type's values are passed as declared and are not
        /// checked on the managed side.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027087)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColTipoControle([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute()] EvraRia.ControleGrid p1);

        /// <summary>
        /// get_LinVisivel shares its DispId with set_LinVisivel below, so together they form one
        /// indexed COM property. Unlike the column setting above, this one can be read back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_LinVisivel([global::System.Runtime.InteropServices.InAttribute()] int indLin);

        /// <summary>
        /// set_LinVisivel writes the value read by get_LinVisivel. indLin comes first and the new
        /// Boolean comes last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027086)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_LinVisivel([global::System.Runtime.InteropServices.InAttribute()] int indLin, [global::System.Runtime.InteropServices.InAttribute()] bool p1);

        /// <summary>
        /// UnmanagedType.Struct on an object return means the COM value arrives as a VARIANT and is
        /// converted to a boxed managed value. VT_EMPTY becomes null, VT_NULL becomes DBNull.Value,
        /// VT_I4 becomes a boxed int, and VT_BSTR becomes a string. Callers should therefore check
        /// the runtime type, or use Convert, before casting.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_CelValor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna);

        /// <summary>
        /// The new value is passed by reference and marshaled both in and out as a VARIANT. After
        /// the call, the caller's variable holds whatever the COM side left in it. The Linha and
        /// Coluna arguments match those of get_CelValor, since both share one DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelValor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] ref object p2);

        /// <summary>
        /// Unlike set_CelValor, p2 marshals as an IDispatch pointer rather than a VARIANT, so the
        /// object passed must be exposable through IDispatch. A null reference crosses as a null
        /// pointer. No getter is declared.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelPicture([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p2);

        /// <summary>
        /// set_CelPictureAlinhamento is write-only and takes a 16-bit short by value, so no value
        /// comes back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelPictureAlinhamento([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute()] short p2);

        /// <summary>
        /// get_CelAlinhamento returns a short for the (Linha, Coluna) pair. It shares its DispId
        /// with the setter below, making the pair one readable and writable property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_CelAlinhamento([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna);

        /// <summary>
        /// This setter takes its value by value (short p2), unlike set_CelValor and set_CelPicture,
        /// which pass theirs by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelAlinhamento([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute()] short p2);

        /// <summary>
        /// get_StringdeFormatos takes no arguments yet is still declared as a method, paired with a
        /// setter whose signature differs from a plain property setter. The string returns as a
        /// BSTR converted to a managed string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_StringdeFormatos();

        /// <summary>
        /// The setter takes its value by reference, marshaled in and out as a BSTR, so the caller's
        /// string variable may be replaced with whatever the COM object leaves there after the
        /// call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_StringdeFormatos([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Both arguments are optional. AdicionaLinha() passes sTexto = "" and Linha = -1, and
        /// AdicionaLinha("x") passes "x" and -1. What the callee does with either default is up to
        /// the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AdicionaLinha([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto = "", [global::System.Runtime.InteropServices.InAttribute()] int Linha = -1);

        /// <summary>
        /// Todas is marked Optional with DefaultParameterValue false, and Linha defaults to 0.
        /// Because Todas is passed by reference in and out, the callee may change the caller's
        /// variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809380)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveLinha([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(false), global::System.Runtime.InteropServices.OptionalAttribute()] ref bool Todas, [global::System.Runtime.InteropServices.InAttribute()] int Linha = 0);

        /// <summary>
        /// Mostrar is required and passed by reference. The four bounds default to 0, so
        /// SelecionarCelulas(ref show, 1, 1, 3, 2) passes LinIni 1, ColIni 1, LinFim 3 and ColFim
        /// 2, while SelecionarCelulas(ref show) passes zeros for all four.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SelecionarCelulas([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute()] ref bool Mostrar, [global::System.Runtime.InteropServices.InAttribute()] int LinIni = 0, [global::System.Runtime.InteropServices.InAttribute()] int ColIni = 0, [global::System.Runtime.InteropServices.InAttribute()] int LinFim = 0, [global::System.Runtime.InteropServices.InAttribute()] int ColFim = 0);

        /// <summary>
        /// ComAliasName records that this uint is a stdole OLE_COLOR. In that format, the low three
        /// bytes hold red, green and blue from low to high. For example, pure blue is 0x00FF0000
        /// and pure red is 0x000000FF. A value with the top bit set, 0x80000000 and above, names a
        /// system color.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_CelForeColor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna);

        /// <summary>
        /// To set a color from System.Drawing.Color, use ColorTranslator.ToOle, which returns an
        /// int that must be cast to uint. For example, Color.Red gives 0x000000FF. The value is
        /// passed in by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelForeColor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// get_CelBackColor uses the same OLE_COLOR layout as get_CelForeColor. For example,
        /// RGB(128, 128, 128) reads back as 0x00808080.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_CelBackColor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna);

        /// <summary>
        /// set_CelBackColor shares its DispId with get_CelBackColor, so the two form one readable
        /// and writable indexed color property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelBackColor([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// MostrarNumLinhas is a read-write flag with no arguments, so C# exposes it as an ordinary
        /// property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        bool MostrarNumLinhas { [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027078)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// The OLE_COLOR alias is applied to both the getter's return value and the setter's value.
        /// White, for example, is 0x00FFFFFF.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint SelecaoForeColor { [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)] [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027077)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// SelecaoBackColor is a read-write OLE_COLOR. Color.Black converts through
        /// ColorTranslator.ToOle to 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint SelecaoBackColor { [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)] [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027076)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// GridForeColor is a read-write OLE_COLOR with the same byte layout as the colors above.
        /// The managed side does not validate it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint GridForeColor { [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)] [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027075)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// GridBackColor is a read-write OLE_COLOR. ColorTranslator.FromOle turns a value read here
        /// back into a System.Drawing.Color.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        [global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint GridBackColor { [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)] [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027074)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// NumLinhas is read-write but typed as a VARIANT, so its runtime type is chosen by the COM
        /// side. A VT_I4 comes back as a boxed int and a VT_I2 as a boxed short, which is why
        /// Convert.ToInt32 is a safer way to read it than a direct cast.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        object NumLinhas { [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)] [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027073)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// NumColunas is a read-only VARIANT. No setter is declared, so any change to the column
        /// count has to happen through other members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        object NumColunas { [global::System.Runtime.InteropServices.DispIdAttribute(1745027072)] [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// ArrayColunas marshals as a SAFEARRAY of VT_RECORD elements whose record type is
        /// ColunaGrid, so the array passed must hold ColunaGrid values. Because it is passed by
        /// reference in and out, the callee may hand back a different array. flex crosses as an
        /// IDispatch pointer, and bSalvaString is optional with a default of true.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809413)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MontaString([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.ColunaGrid))] ref global::System.Array ArrayColunas, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object flex, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.DefaultParameterValueAttribute(true), global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bSalvaString);

        /// <summary>
        /// LeString takes the same record array and IDispatch object as MontaString. Here, however,
        /// the Boolean bNaPage has no default and must be supplied, and all three arguments are
        /// copied back after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LeString([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.SafeArray, SafeArraySubType=global::System.Runtime.InteropServices.VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(EvraRia.ColunaGrid))] ref global::System.Array ArrayColunas, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object flex, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute()] ref bool bNaPage);

        /// <summary>
        /// flex is passed by reference as IDispatch, so the callee may replace the caller's object
        /// reference. iTipo is a plain int passed inbound only.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809417)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MostraSelecao([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object flex, [global::System.Runtime.InteropServices.InAttribute()] int iTipo);

        /// <summary>
        /// NumeraLinhas has one required int, LinhaInicial, passed by value.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809430)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void NumeraLinhas([global::System.Runtime.InteropServices.InAttribute()] int LinhaInicial);

        /// <summary>
        /// All four bounds are optional and default to 0, so Clear() sends four zeros and Clear(2,
        /// 1) sends LinIni 2, ColIni 1 and zeros for the last two.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809436)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Clear([global::System.Runtime.InteropServices.InAttribute()] int LinIni = 0, [global::System.Runtime.InteropServices.InAttribute()] int ColIni = 0, [global::System.Runtime.InteropServices.InAttribute()] int LinFim = 0, [global::System.Runtime.InteropServices.InAttribute()] int ColFim = 0);

        /// <summary>
        /// PosicionaCelula has no defaults, so both Lin and Col must always be passed.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809437)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void PosicionaCelula([global::System.Runtime.InteropServices.InAttribute()] int Lin, [global::System.Runtime.InteropServices.InAttribute()] int Col);

        /// <summary>
        /// hWnd comes back as a VARIANT, not an IntPtr. To use it as a window handle, the caller
        /// must convert the boxed value, for example new IntPtr(Convert.ToInt64(value)), after
        /// checking that it is not null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027168)]
        object hWnd { [global::System.Runtime.InteropServices.DispIdAttribute(1745027168)] [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// get_MousePointer has no arguments but is declared as a method. It returns a 16-bit short
        /// and shares its DispId with set_MousePointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027167)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        short get_MousePointer();

        /// <summary>
        /// The setter takes the short by reference, marshaled both ways, so the caller's variable
        /// may hold a different value after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027167)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_MousePointer([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute()] ref short p0);

        /// <summary>
        /// get_BackColor returns an OLE_COLOR with the same layout as the cell colors. It is a
        /// method here because its setter takes a reference parameter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027166)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")]
        uint get_BackColor();

        /// <summary>
        /// set_BackColor takes the color by reference in and out, so the uint variable passed may
        /// be overwritten by the COM object.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027166)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_BackColor([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OutAttribute(), global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// sMenuExt is an optional VARIANT with no default value. When a C# caller omits it,
        /// Type.Missing is sent, which COM interop passes as a VARIANT reporting that the parameter
        /// was not supplied.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809494)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaMenu([global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.OptionalAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object sMenuExt);

        /// <summary>
        /// AlturaLinha is a 32-bit float, so a value such as 0.1 is stored only approximately, as
        /// about 0.100000001.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027223)]
        float AlturaLinha { [global::System.Runtime.InteropServices.DispIdAttribute(1745027223)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027223)] [param: global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

        /// <summary>
        /// get_ColNome returns a VARIANT for the given indCol, so the caller must check the runtime
        /// type of the result before using it as text.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027224)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)]
        object get_ColNome([global::System.Runtime.InteropServices.InAttribute()] int indCol);

        /// <summary>
        /// Unlike set_StringdeFormatos, this setter takes its VARIANT by value, so the caller's
        /// variable is never changed by the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027224)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_ColNome([global::System.Runtime.InteropServices.InAttribute()] int indCol, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Struct)] object p1);

        /// <summary>
        /// set_LinMergeavel is write-only and takes the row index first, with the Boolean value
        /// last.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027229)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_LinMergeavel([global::System.Runtime.InteropServices.InAttribute()] int indLin, [global::System.Runtime.InteropServices.InAttribute()] bool p1);

        /// <summary>
        /// set_LinBackColor is a write-only OLE_COLOR for one row. Unlike the cell colors, no
        /// getter is declared, so it cannot be read back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027228)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_LinBackColor([global::System.Runtime.InteropServices.InAttribute()] int indLin, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// set_LinForeColor is write-only and takes an OLE_COLOR such as 0x000000FF for red.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027227)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_LinForeColor([global::System.Runtime.InteropServices.InAttribute()] int indLin, [global::System.Runtime.InteropServices.InAttribute(), global::System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint p1);

        /// <summary>
        /// The row-level set_LinBold has no getter, whereas the CelBold pair below can be both read
        /// and written.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027226)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_LinBold([global::System.Runtime.InteropServices.InAttribute()] int indLin, [global::System.Runtime.InteropServices.InAttribute()] bool p1);

        /// <summary>
        /// get_CelBold shares its DispId with set_CelBold, so the two form one indexed Boolean
        /// property over (Linha, Coluna).
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027225)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool get_CelBold([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna);

        /// <summary>
        /// The new Boolean value, p2, comes after both indexes and crosses as VARIANT_BOOL.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027225)]
        [global::System.Runtime.CompilerServices.SpecialNameAttribute()]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_CelBold([global::System.Runtime.InteropServices.InAttribute()] int Linha, [global::System.Runtime.InteropServices.InAttribute()] int Coluna, [global::System.Runtime.InteropServices.InAttribute()] bool p2);

        /// <summary>
        /// Font is typed as stdole.StdFont and marshals as a COM interface pointer in both
        /// directions. Assigning it passes a font object to the COM side, not a copy of its fields.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1745027230)]
        global::stdole.StdFont Font { [global::System.Runtime.InteropServices.DispIdAttribute(1745027230)] [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] get; [global::System.Runtime.InteropServices.DispIdAttribute(1745027230)] [param: global::System.Runtime.InteropServices.InAttribute()] [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] set; }

    }
}
