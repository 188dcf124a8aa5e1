#pragma warning disable 1591


namespace EvraRia
{

    /// <summary>
    /// The flag value 16 maps to TypeLibTypeFlags.FHidden, which marks the interface as hidden in
    /// its type library. No InterfaceType attribute is given, so the runtime treats this ComImport
    /// interface as dual. Early-bound calls therefore go through vtable slots assigned in
    /// declaration order, after the seven IUnknown and IDispatch slots. Inserting, removing or
    /// reordering any member, or any get or set accessor, shifts every later slot and sends calls
    /// to the wrong native function. Dispatch ids only matter to late-bound callers. Casting an
    /// object that lacks this interface id throws InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(((short)(16)))]
    [System.Runtime.InteropServices.Guid("36F59561-54BB-11D7-AE0D-0040A70482AC")]
    [System.Runtime.InteropServices.ComImport()]
    public interface CRelatorios___v1
    {

        /// <summary>
        /// The property and both of its accessors carry the same dispatch id, so a late-bound
        /// caller reaches get and set through one member. The string crosses the boundary as a
        /// BSTR: a managed null becomes a null BSTR, and the returned BSTR is copied into a new
        /// managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938435)]
        string PrinterDriver
        {
            [System.Runtime.InteropServices.DispId(1073938435)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            // The In-only parameter means the value is copied to the COM object and never copied
            // back, unlike the ref setters declared as methods further down.
            [System.Runtime.InteropServices.DispId(1073938435)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// Marshaled the same way as PrinterDriver. It is a separate property with its own dispatch
        /// id, so setting one of the three printer strings does not, on the managed side, change
        /// the other two.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938436)]
        string PrinterDevice
        {
            [System.Runtime.InteropServices.DispId(1073938436)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938436)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// Read and write BSTR property, one of the three printer strings. InicializaImpressora
        /// takes three strings of the same kinds by ref in a single call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938437)]
        string PrinterPort
        {
            [System.Runtime.InteropServices.DispId(1073938437)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938437)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// A bool in a COM interface signature is marshaled as VARIANT_BOOL by default: true
        /// travels as -1 (all sixteen bits set) and false as 0. A native return of any nonzero
        /// value reads back as true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938438)]
        bool PrintPreview
        {
            [System.Runtime.InteropServices.DispId(1073938438)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938438)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set;
        }


        /// <summary>
        /// Read and write flag, marshaled as VARIANT_BOOL exactly like PrintPreview.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938439)]
        bool AreaImpressaoReduzida
        {
            [System.Runtime.InteropServices.DispId(1073938439)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938439)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set;
        }


        /// <summary>
        /// Read and write flag, marshaled as VARIANT_BOOL. Its dispatch id is far from those of the
        /// neighbouring properties, but the early-bound slot still follows its position in this
        /// list.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938472)]
        bool SemImprimindo
        {
            [System.Runtime.InteropServices.DispId(1073938472)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938472)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set;
        }


        /// <summary>
        /// Read and write BSTR property. Assigning null sends a null BSTR, which is distinct from
        /// an empty string on the native side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938473)]
        string DescricaoUltimoRPT
        {
            [System.Runtime.InteropServices.DispId(1073938473)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938473)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// The value crosses as an IDispatch pointer. A COM object obtained from another interop
        /// call is passed straight through; a managed object is wrapped in a callable wrapper and
        /// must be visible to COM to expose IDispatch. The getter returns a runtime callable
        /// wrapper typed as object, so members are reached by casting to a known interface or
        /// through dynamic.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938474)]
        object CurrentRecordSet
        {
            [System.Runtime.InteropServices.DispId(1073938474)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1073938474)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set;
        }


        /// <summary>
        /// Read-only: no setter is declared, so assigning it from C# does not compile. The value is
        /// whatever BSTR the COM object returns.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027085)]
        string Credenciado
        {
            [System.Runtime.InteropServices.DispId(1745027085)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// Read-only BSTR property. The lowercase name is the member name the compiler binds to and
        /// must stay as it is.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027084)]
        string operador
        {
            [System.Runtime.InteropServices.DispId(1745027084)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// Read-only BSTR property, marshaled like Credenciado.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027083)]
        string MunicCreden
        {
            [System.Runtime.InteropServices.DispId(1745027083)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// PathRPT is exposed as a pair of special-name methods instead of a C# property because
        /// its setter takes the value by ref, which a C# property setter cannot express. Callers
        /// invoke set_PathRPT(ref s) directly with a writable string variable. The parameter is In
        /// and Out, so the COM object may replace the caller's string. The setter sits in the slot
        /// before the getter, and that order has to stay.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027082)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_PathRPT([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string p0);


        /// <summary>
        /// Getter paired with set_PathRPT under the same dispatch id. The BSTR result is converted
        /// to a new managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027082)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_PathRPT();


        /// <summary>
        /// Same by-ref setter pattern as set_PathRPT, and the same risk: the variable passed in may
        /// hold a different string when the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027081)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_PathMDB([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string p0);


        /// <summary>
        /// Getter paired with set_PathMDB under the same dispatch id.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027081)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_PathMDB();


        /// <summary>
        /// By-ref BSTR setter, declared as a method for the same reason as set_PathRPT. Because the
        /// parameter is In and Out, the passed variable may be rewritten by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027080)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_SenhaMDB([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string p0);


        /// <summary>
        /// Getter paired with set_SenhaMDB. The value returns as a plain managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027080)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SenhaMDB();


        /// <summary>
        /// The byte type limits the value to 0 through 255 on the managed side, so a count such as
        /// 300 cannot be passed without an explicit cast, and that cast wraps it to 44.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027079)]
        byte Copias
        {
            [System.Runtime.InteropServices.DispId(1745027079)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1745027079)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            set;
        }


        /// <summary>
        /// A method with its own dispatch id, separate from the get_JanelaMDI and set_JanelaMDI
        /// accessors below. Nothing here ties the two routes together. The object goes as an
        /// IDispatch pointer by ref, so the callee may replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809360)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetJanelaMDI([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object frmMDI);


        /// <summary>
        /// Property getter for JanelaMDI. It returns the stored object as a runtime callable
        /// wrapper typed as object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027078)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object get_JanelaMDI();


        /// <summary>
        /// By-ref setter for JanelaMDI. It shares the getter's dispatch id and follows it in slot
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027078)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_JanelaMDI([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object p0);


        /// <summary>
        /// Read and write BSTR property marshaled like the printer strings. Its content is opaque
        /// to this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027077)]
        string SortFields
        {
            [System.Runtime.InteropServices.DispId(1745027077)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1745027077)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// UnmanagedType.Struct on an object marshals it as a VARIANT, so the type of the boxed
        /// value decides what the COM object receives. For example, a boxed double 1.5 arrives as a
        /// double VARIANT, a boxed int 10 as a four-byte integer VARIANT, and null as an empty
        /// VARIANT. The getter unboxes whatever VARIANT type comes back, so callers should not
        /// assume the type they assigned.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027076)]
        object MargemInferior
        {
            [System.Runtime.InteropServices.DispId(1745027076)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1745027076)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set;
        }


        /// <summary>
        /// All twelve parameters are optional by-ref values with declared defaults, so C# may omit
        /// any of them on this COM call. A call with no arguments sends false for Cancela, Fechar,
        /// Exportar, JanelaMaximizada, ControlesProgresso, Refresh and Procura, true for
        /// ControlesNavegacao, Imprimir, Setup and ControleZoom, and 0 for iZoom. Each bool travels
        /// as VARIANT_BOOL. iZoom is a byte, so it is limited to 0 through 255.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809361)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetPreview([System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoCancela, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoFechar, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoExportar, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bJanelaMaximizada, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControlesNavegacao, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoImprimir, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoSetup, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControlesProgresso, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoRefresh, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoProcura, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControleZoom, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((byte)(0))), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte iZoom);


        /// <summary>
        /// Takes the same twelve parameters in the same order and of the same types as SetPreview,
        /// but declares no defaults. Every parameter is In and Out, so the callee can write values
        /// into the caller's variables. An omitted argument is passed as the type's default, false
        /// or 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809362)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void GetPreview([System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoCancela, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoFechar, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoExportar, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bJanelaMaximizada, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControlesNavegacao, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoImprimir, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoSetup, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControlesProgresso, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoRefresh, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bBotaoProcura, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bControleZoom, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte iZoom);


        /// <summary>
        /// Returns a VARIANT_BOOL read as bool. Painel carries IDispatchConstant, so omitting it
        /// passes a dispatch wrapper around null, meaning a null IDispatch pointer, rather than a
        /// missing-argument marker. An omitted bUsarSegundoPlano goes as false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809363)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SegundoPlano([System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bUsarSegundoPlano, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.CompilerServices.IDispatchConstant, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Painel);


        /// <summary>
        /// The three strings are passed by ref as BSTRs, in driver, device and port order. The
        /// callee can overwrite any of them, so pass variables whose later values you are prepared
        /// to see change.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809364)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InicializaImpressora([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sDriver, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sDevice, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sPorta);


        /// <summary>
        /// sNomeRel defaults to an empty string when omitted. Because it is by ref, the passed
        /// variable may come back altered.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809366)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void MostraJanelaImprimindo([System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sNomeRel);


        /// <summary>
        /// Takes no arguments. The interface declares it separately from MostraJanelaImprimindo,
        /// and it returns nothing that shows whether a window was open.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809367)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaJanelaImprimindo();


        /// <summary>
        /// Read-only 32-bit count supplied by the COM object. No setter exists, so the managed side
        /// cannot reset it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027075)]
        int QuantosPreviewsAbertos
        {
            [System.Runtime.InteropServices.DispId(1745027075)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// Parameterless call with no result, so the caller learns nothing about success from the
        /// return value.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809368)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void FechaPreview();


        /// <summary>
        /// Parameterless call with no return value, declared next to FechaPreview and acting on no
        /// argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809369)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ImprimirPreview();


        /// <summary>
        /// System.Array passed by ref crosses as a SAFEARRAY, and the In and Out direction lets the
        /// callee hand back a different array. The signature does not fix the element type.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809371)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFormulasNegrito([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas);


        /// <summary>
        /// Same SAFEARRAY by-ref marshaling as SetaFormulasNegrito, under its own dispatch id.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809372)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFormulasItalico([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas);


        /// <summary>
        /// Same SAFEARRAY by-ref marshaling as the other two formula setters.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809373)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFormulasSublinhado([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas);


        /// <summary>
        /// fForm goes as an IDispatch pointer by ref. A managed form must be visible to COM for
        /// IDispatch to be available, and the callee may replace the reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809374)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaFormatoFormulasJanela([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object fForm);


        /// <summary>
        /// Differs from Imprimir in how it passes arguments. Relatorio goes by value as a VARIANT,
        /// and bRodape (default true), iOrientacao (default 0), bImprimirLabels (default false) and
        /// sSelectionFormula (default empty) are In-only, so the caller's variables never change.
        /// sFormulas, fForm and oPreviewIn stay by ref. The trailing oRecordSet carries
        /// IDispatchConstant, so omitting it sends a null IDispatch. It is the only print call with
        /// a recordset argument. The bool result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809375)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ImprimirRelatorio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object Relatorio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In] bool bRodape, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((byte)(0))), System.Runtime.InteropServices.In] byte iOrientacao, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In] bool bImprimirLabels, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object fForm, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sSelectionFormula, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oPreviewIn, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.CompilerServices.IDispatchConstant, System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oRecordSet);


        /// <summary>
        /// Takes the report as a BSTR name, and every parameter is by ref In and Out, so each
        /// variable passed, including the name and the flags, may be rewritten. Omitted optional
        /// values default to bRodape true, iOrientacao 0, bImprimirLabels false and
        /// sSelectionFormula empty. fForm and oPreviewIn go as IDispatch pointers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809376)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Imprimir([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sNomeRPT, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bRodape, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((byte)(0))), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte iOrientacao, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bImprimirLabels, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object fForm, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sSelectionFormula, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oPreviewIn);


        /// <summary>
        /// A parameterized read-only property, which C# cannot consume as a property, so it is
        /// called as a method under its special name. objRPT goes as IDispatch, and both arrays
        /// travel as by-ref SAFEARRAYs that the callee may replace. The result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027074)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        bool get_VerificaFormulas([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object objRPT, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sInex, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas);


        /// <summary>
        /// Read and write BSTR property with the usual string marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027073)]
        string NomeDBRelatorios
        {
            [System.Runtime.InteropServices.DispId(1745027073)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;

            [System.Runtime.InteropServices.DispId(1745027073)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }


        /// <summary>
        /// Unlike the attribute-based defaults elsewhere, these defaults use C# optional syntax.
        /// Both forms compile to the same metadata. Omitting the last two arguments sends
        /// relAlfaNumericoAlinhamentoEsquerda and 2. sItem goes as a VARIANT, so its boxed runtime
        /// type decides the native type, and iTamanho is a 16-bit short. The formatted result
        /// returns as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809377)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        string FormataCampo([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.In] object sItem, [System.Runtime.InteropServices.In] short iTamanho, [System.Runtime.InteropServices.In] EstilosDeFormatacao iEstilo = EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, [System.Runtime.InteropServices.In] short iDecimais = 2);


        /// <summary>
        /// The recordset goes by value as an IDispatch pointer. The two arrays go by ref as
        /// SAFEARRAYs, so either may be replaced by the callee, and the signature does not require
        /// them to be the same length. The result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809378)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool GravaRegistro([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In] object rsRecordSet, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sNomeCampos, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sValorCampos);


        /// <summary>
        /// Has the same eight parameters, order and defaults as Imprimir, except that the first is
        /// an IDispatch object passed by ref instead of a BSTR name. Every argument is In and Out,
        /// so the callee can also replace the report object reference.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809381)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ImprimirDesigner([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object Relatorio, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref System.Array sFormulas, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(true), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bRodape, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(((byte)(0))), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref byte iOrientacao, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(false), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref bool bImprimirLabels, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object fForm, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.DefaultParameterValue(""), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref string sSelectionFormula, [System.Runtime.InteropServices.Optional, System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oPreviewIn);


        /// <summary>
        /// Read-only 16-bit value, so it ranges from -32768 to 32767 on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027072)]
        short NroPaginasUltimaImpressao
        {
            [System.Runtime.InteropServices.DispId(1745027072)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// oMDB is an IDispatch pointer passed by ref, so the caller's reference may be swapped by
        /// the callee. Nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809382)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void CriaTabRelatorio([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oMDB);


        /// <summary>
        /// Declared as a method, not a property, so the managed call site needs parentheses. Each
        /// call returns the IDispatch the COM object hands back, wrapped as object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809389)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object PRPrinter();


        /// <summary>
        /// Read-only flag marshaled as VARIANT_BOOL, with no managed setter.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027119)]
        bool NaoCredenGID
        {
            [System.Runtime.InteropServices.DispId(1745027119)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// Read-only BSTR property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027118)]
        string Setor
        {
            [System.Runtime.InteropServices.DispId(1745027118)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }


        /// <summary>
        /// An object[] in a COM signature is marshaled as a SAFEARRAY of VARIANTs, so each element
        /// is converted by its own runtime type. The array is by ref, so the callee may return a
        /// different array.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809394)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaRecordSets([System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object[] objRecordSets);


        /// <summary>
        /// sTitulo is In-only and by value, while oForm (IDispatch) and objFrames (SAFEARRAY of
        /// VARIANTs) are by ref and can be replaced by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809403)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ImprimirFrames([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.In] string sTitulo, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object oForm, [System.Runtime.InteropServices.In, System.Runtime.InteropServices.Out] ref object[] objFrames);


        /// <summary>
        /// Parameterless, no result. Nothing here ties it to the iOrientacao arguments of the print
        /// calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809412)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaModoPaisagem();


        /// <summary>
        /// Parameterless call with no return value. It is the last slot of the interface, so any
        /// new member added by the COM component has to follow it to keep the vtable layout.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809422)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetaSelecaoFrames();
    }
}
#pragma warning restore 1591
