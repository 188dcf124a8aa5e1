/*
 * Declares a dual COM interface through which .NET code calls an existing COM object; the CLR
 * supplies no implementation and forwards every call to that object, either through its vtable or
 * through IDispatch using the listed DispIds. Most members are properties holding settings on the
 * object (PrinterDriver, PrinterDevice and PrinterPort strings, preview and print flags, Copias,
 * paths and database names), and the rest are methods that take reports, formula arrays, forms and
 * recordsets. Many parameters are ref with In and Out, so the COM side may write new values back
 * into the caller's variables.
 */
namespace EvraRia {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.Expando;
    
    
    /// <summary>
    /// ComImport with the Guid means a runtime callable wrapper is queried for exactly this
    /// interface identifier when cast to this type, and the cast throws InvalidCastException if the
    /// COM object does not support it. Because the interface is dual, its vtable is the seven
    /// IUnknown and IDispatch slots followed by one slot per accessor and method in declaration
    /// order, so reordering, inserting or removing a member shifts every later slot and makes calls
    /// land on the wrong function. FHidden marks the interface hidden in the type library, so
    /// type-library browsers normally omit it.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("1C6E8B4A-E726-4BAF-9477-6F23DD2BE667")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CRelatorios___v4 {
        
        /// <summary>
        /// Getter and setter share one DispId, so through IDispatch they are a single property told
        /// apart only by property-get versus property-put. The BStr marshaling converts between
        /// .NET string and COM BSTR on each call. In the vtable the getter slot comes before the
        /// setter slot, matching the accessor order written here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938435)]
        string PrinterDriver {
            [System.Runtime.InteropServices.DispIdAttribute(1073938435)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938435)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// Same shape as PrinterDriver: one DispId for both accessors and a BSTR in each direction.
        /// InicializaImpressora takes three strings of the same marshaled type, so printer strings
        /// can reach the object either through these properties or through that method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938436)]
        string PrinterDevice {
            [System.Runtime.InteropServices.DispIdAttribute(1073938436)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938436)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// Third of the three printer string properties, with the same get-then-set slot pair and
        /// BSTR marshaling as the two above it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938437)]
        string PrinterPort {
            [System.Runtime.InteropServices.DispIdAttribute(1073938437)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938437)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// A bool in a COM interface marshals by default as VARIANT_BOOL, where true crosses the
        /// boundary as -1 and false as 0; the wrapper converts both ways, so callers use ordinary
        /// true and false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938438)]
        bool PrintPreview {
            [System.Runtime.InteropServices.DispIdAttribute(1073938438)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938438)]
            set ;
        }
        
        /// <summary>
        /// Read-write bool with a shared DispId; like PrintPreview it crosses as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938439)]
        bool AreaImpressaoReduzida {
            [System.Runtime.InteropServices.DispIdAttribute(1073938439)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938439)]
            set ;
        }
        
        /// <summary>
        /// Read-write bool; its DispId sits apart from the printer properties above, which does not
        /// matter to vtable callers because slot position, not DispId, decides which function runs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938472)]
        bool SemImprimindo {
            [System.Runtime.InteropServices.DispIdAttribute(1073938472)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938472)]
            set ;
        }
        
        /// <summary>
        /// Read-write string property marshaled as BSTR in both directions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938473)]
        string DescricaoUltimoRPT {
            [System.Runtime.InteropServices.DispIdAttribute(1073938473)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938473)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// Marshaled as IDispatch, so anything assigned must be exposable to COM through IDispatch,
        /// and the getter returns a runtime callable wrapper typed as object that callers must use
        /// through late binding or cast to a known interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938474)]
        object CurrentRecordSet {
            [System.Runtime.InteropServices.DispIdAttribute(1073938474)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1073938474)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            set ;
        }
        
        /// <summary>
        /// Only a getter is declared, so the interface has no put slot for it and assigning to it
        /// from C# does not compile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        string Credenciado {
            [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Read-only string property; the lowercase name is kept as declared.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        string operador {
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Read-only string property with a getter slot only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        string MunicCreden {
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Declared as a pair of methods rather than a property, so C# callers must call
        /// set_PathRPT and get_PathRPT explicitly. Both share one DispId, which makes them one
        /// property under IDispatch. The ref string lets the COM side overwrite the caller's
        /// variable; because the interface is ComImport, C# also accepts a call that leaves out
        /// ref, in which case a temporary is passed and any written-back value is lost.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        void set_PathRPT([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Returns the BSTR as a .NET string. Here the set slot comes before the get slot, the
        /// reverse of the properties above, and swapping the two declarations would swap their
        /// vtable positions.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_PathRPT();
        
        /// <summary>
        /// Same method-pair pattern as set_PathRPT: ref string in and out, sharing a DispId with
        /// get_PathMDB.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        void set_PathMDB([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Getter half of the pair, returning a BSTR converted to string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_PathMDB();
        
        /// <summary>
        /// Same method-pair pattern, with the setter declared before the getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        void set_SenhaMDB([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        
        /// <summary>
        /// Getter half of the pair, returning a string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SenhaMDB();
        
        /// <summary>
        /// Typed as byte, so only 0 to 255 can be passed. A wider value must be cast first: in an
        /// unchecked context (byte)256 wraps to 0 and (byte)300 to 44, and that wrapped value is
        /// what reaches the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        byte Copias {
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            set ;
        }
        
        /// <summary>
        /// Has its own DispId, different from get_JanelaMDI and set_JanelaMDI, so under IDispatch
        /// it is a separate method, not the property put. The argument goes by reference as
        /// IDispatch, letting the callee replace the caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void SetJanelaMDI([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object frmMDI);
        
        /// <summary>
        /// Getter half of a method pair that shares a DispId with set_JanelaMDI, returning an
        /// IDispatch wrapper typed as object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object get_JanelaMDI();
        
        /// <summary>
        /// Setter half of the pair; the ref IDispatch argument lets the COM side write a different
        /// object back into the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        void set_JanelaMDI([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object p0);
        
        /// <summary>
        /// Read-write string property with a shared DispId and BSTR marshaling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        string SortFields {
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// Marshaled as Struct, that is a VARIANT, so any VARIANT-compatible value can be assigned:
        /// a boxed int crosses as VT_I4 and a double as VT_R8. The getter hands back a boxed value
        /// of whatever variant type the COM side holds, so callers should not assume one numeric
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        object MargemInferior {
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
            set ;
        }
        
        /// <summary>
        /// All twelve arguments are optional and by reference. Seven bools default to false, four
        /// to true (bControlesNavegacao, bBotaoImprimir, bBotaoSetup, bControleZoom), and iZoom
        /// defaults to 0. C# lets callers of a ComImport interface omit ref and use named
        /// arguments, so SetPreview(bBotaoExportar: true) sends true for that flag and the listed
        /// defaults for the other eleven.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        void SetPreview(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoCancela, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoFechar, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoExportar, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bJanelaMaximizada, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControlesNavegacao, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoImprimir, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bBotaoSetup, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bControlesProgresso, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoRefresh, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bBotaoProcura, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bControleZoom, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iZoom);
        
        /// <summary>
        /// Takes the same twelve parameters as SetPreview, in the same order and of the same types,
        /// but with no default values. Each is In and Out by reference, so the COM side can write
        /// into them; a caller who wants those values must pass its own variables, because an
        /// omitted or ref-less argument is a temporary the caller cannot read afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        void GetPreview(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoCancela, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoFechar, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoExportar, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bJanelaMaximizada, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesNavegacao, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoImprimir, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoSetup, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bControlesProgresso, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoRefresh, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bBotaoProcura, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bControleZoom, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref byte iZoom);
        
        /// <summary>
        /// Returns a bool. Both arguments are optional and by reference. Painel is marshaled as
        /// IDispatch and carries IDispatchConstantAttribute, which marks its default as an
        /// IDispatch constant rather than an ordinary value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        bool SegundoPlano(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute()] ref bool bUsarSegundoPlano, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch), 
                     System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object Painel);
        
        /// <summary>
        /// All three strings are required, by reference and marshaled as BSTR, so every call must
        /// supply a driver, a device and a port argument, and the COM side may rewrite any of the
        /// caller's three variables.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        void InicializaImpressora(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDriver, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDevice, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPorta);
        
        /// <summary>
        /// The single argument is optional with a declared default, so the method can be called
        /// with no arguments; a passed variable is by reference and may be rewritten.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void MostraJanelaImprimindo(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(""), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRel);
        
        /// <summary>
        /// Takes nothing and returns nothing. As with every member here (none use PreserveSig), a
        /// failing HRESULT from the COM object is thrown as an exception, typically COMException,
        /// instead of being returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        void FechaJanelaImprimindo();
        
        /// <summary>
        /// Read-only int property; the interface declares no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        int QuantosPreviewsAbertos {
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get ;
        }
        
        /// <summary>
        /// Parameterless method; any failure surfaces only as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        void FechaPreview();
        
        /// <summary>
        /// Parameterless method with no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        void ImprimirPreview();
        
        /// <summary>
        /// The first of three methods with an identical shape, each taking a single System.Array by
        /// reference, so the COM side may replace the array the caller holds. The three differ only
        /// in DispId and vtable position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809371)]
        void SetaFormulasNegrito([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
        
        /// <summary>
        /// Same signature as SetaFormulasNegrito, occupying the next slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        void SetaFormulasItalico([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
        
        /// <summary>
        /// Same signature again; it is the last of the three array-taking methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        void SetaFormulasSublinhado([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
        
        /// <summary>
        /// Takes a single form object by reference, marshaled as IDispatch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        void SetaFormatoFormulasJanela(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm);
        
        /// <summary>
        /// Unlike Imprimir, Relatorio goes by value as a VARIANT, and bRodape, iOrientacao,
        /// bImprimirLabels and sSelectionFormula are plain by-value inputs that the callee cannot
        /// write back. Only sFormulas and Relatorio are required. Omitted optional values default
        /// to bRodape true, iOrientacao 0 and bImprimirLabels false. It is the only print method
        /// with the extra oRecordSet argument, whose default is an IDispatch constant. The bool
        /// result comes from the COM return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        bool ImprimirRelatorio(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Relatorio, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] bool bRodape, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] byte iOrientacao, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bImprimirLabels, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(""), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sSelectionFormula, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch), 
                     System.Runtime.CompilerServices.IDispatchConstantAttribute()] ref object oRecordSet);
        
        /// <summary>
        /// The report is identified by a string name rather than a report object. Only sNomeRPT and
        /// sFormulas are required, and every argument, including the optional flags, is In and Out
        /// by reference, so the callee may change any of the caller's variables. Its defaults match
        /// ImprimirRelatorio (bRodape true, iOrientacao 0, bImprimirLabels false), but it has no
        /// recordset parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        bool Imprimir(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeRPT, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iOrientacao, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(""), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);
        
        /// <summary>
        /// The get_ prefix together with three arguments makes this a parameterized property getter
        /// in COM terms, but C# exposes it only as a method call returning bool. The report object
        /// and both arrays go by reference, so the COM side may replace any of them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        bool get_VerificaFormulas(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object objRPT, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sInex, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas);
        
        /// <summary>
        /// Read-write string property; getter and setter share one DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        string NomeDBRelatorios {
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set ;
        }
        
        /// <summary>
        /// Only sItem (marshaled as a VARIANT) and iTamanho are required; iTamanho is a short,
        /// limited to -32768 through 32767. The enum argument crosses as its underlying integer.
        /// FormataCampo(x, 10) is therefore the same call as FormataCampo(x, 10,
        /// EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda, 2). The result comes back as a
        /// BSTR converted to string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataCampo(
            [System.Runtime.InteropServices.InAttribute(), 
                System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object sItem, 
            [System.Runtime.InteropServices.InAttribute()] short iTamanho, 
            [System.Runtime.InteropServices.InAttribute(), 
                System.Runtime.InteropServices.OptionalAttribute(), 
                System.Runtime.InteropServices.DefaultParameterValueAttribute(EstilosDeFormatacao.relAlfaNumericoAlinhamentoEsquerda)] EstilosDeFormatacao iEstilo, 
            [System.Runtime.InteropServices.InAttribute(), 
                System.Runtime.InteropServices.OptionalAttribute(), 
                System.Runtime.InteropServices.DefaultParameterValueAttribute(((short)(2)))] short iDecimais);
        
        /// <summary>
        /// The recordset goes by value as IDispatch, while the two arrays go by reference and may
        /// be replaced by the callee. The declaration itself does not require the two arrays to
        /// have matching lengths. The method returns a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        bool GravaRegistro(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object rsRecordSet, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sNomeCampos, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sValorCampos);
        
        /// <summary>
        /// Matches Imprimir argument for argument, with the same defaults, except that the first
        /// argument is a report object passed by reference as IDispatch instead of a string name.
        /// The callee may therefore replace the caller's report reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        bool ImprimirDesigner(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object Relatorio, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref System.Array sFormulas, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(true)] ref bool bRodape, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(((byte)(0)))] ref byte iOrientacao, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] ref bool bImprimirLabels, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.DefaultParameterValueAttribute(""), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sSelectionFormula, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.OptionalAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oPreviewIn);
        
        /// <summary>
        /// Read-only short property, so values range from -32768 to 32767 and it cannot be assigned
        /// from C#.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        short NroPaginasUltimaImpressao {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get ;
        }
        
        /// <summary>
        /// Takes an IDispatch object by reference and returns nothing; the callee may replace the
        /// caller's reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809382)]
        void CriaTabRelatorio(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oMDB);
        
        /// <summary>
        /// Declared as a method, not a property, so C# calls it with parentheses. It returns an
        /// IDispatch wrapper typed as object, which needs late binding or a cast before use.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809389)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object PRPrinter();
        
        /// <summary>
        /// Read-only bool that crosses as VARIANT_BOOL; the interface declares no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
        bool NaoCredenGID {
            [System.Runtime.InteropServices.DispIdAttribute(1745027119)]
            get ;
        }
        
        /// <summary>
        /// Read-only string property marshaled as BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
        string Setor {
            [System.Runtime.InteropServices.DispIdAttribute(1745027118)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get ;
        }
        
        /// <summary>
        /// Takes an object array by reference, so the COM side may hand back a different array or
        /// change its elements.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        void SetaRecordSets(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref object[] objRecordSets);
        
        /// <summary>
        /// sTitulo goes by value as a BSTR and cannot be written back. The form and the frame array
        /// go by reference, so the callee may replace either of them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        void ImprimirFrames(
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute(), 
                     System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm, 
                    [System.Runtime.InteropServices.InAttribute(), 
                     System.Runtime.InteropServices.OutAttribute()] ref object[] objFrames);
        
        /// <summary>
        /// Parameterless method with no return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809412)]
        void SetaModoPaisagem();
        
        /// <summary>
        /// Last vtable slot of the interface. New members must go after it, because any declaration
        /// placed before it would shift this slot and every slot above it that precedes the change.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809422)]
        void SetaSelecaoFrames();
    }
}
