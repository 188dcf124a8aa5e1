/*
 * Declares for .NET code the COM interface of an external object that carries one vehicle record:
 * identification strings, numeric codes with their text descriptions, owner data and flags, plus
 * methods that search for, select or show vehicles and expose a result list. No logic runs here,
 * because ComImport with InternalCall members means every get, set and method call is forwarded
 * through COM to an object created elsewhere and then cast to this interface. Properties are
 * get/set pairs of BSTR strings, 16- and 32-bit integers, one byte and booleans. The search
 * methods take VARIANT arguments plus boolean switches and return a boolean, and the list is read
 * through QtdItensLista and the ItemLista indexer. Declaration order fixes the vtable layout, so
 * members cannot be reordered or inserted between existing ones without breaking early-bound
 * calls.
 */
namespace EvraRia
{
    /// <summary>
    /// This Guid is the interface identifier. Casting a COM object to this type makes the runtime
    /// call QueryInterface with it, and the cast throws InvalidCastException if the object does not
    /// answer to this exact value, so it must never be edited.
    /// </summary>
    [System.Runtime.InteropServices.Guid("8D9E45F7-A137-4068-B18A-920CC4C96A69")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ComImport()]
    public interface CPVeiculo___v3
    {
        /// <summary>
        /// There is no InterfaceType attribute, so the runtime treats the interface as dual.
        /// Counting from zero after the three IUnknown and four IDispatch slots, the Aviso getter
        /// sits in vtable slot 7 and its setter in slot 8. Every later member shifts by one slot
        /// for each accessor or method before it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938434)]
        string Aviso
        {
            // Getter and setter carry the same DispId, which is how IDispatch pairs them as one
            // property for late-bound callers. The value has to match what the COM object reports,
            // or late-bound access to this property fails.
            [System.Runtime.InteropServices.DispId(1073938434)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Marked In and BStr, so the runtime allocates a BSTR copy of the .NET string for the
            // call and frees it afterwards. The COM object receives its own BSTR and keeps no
            // reference to the managed string.
            [System.Runtime.InteropServices.DispId(1073938434)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A 16-bit signed integer, so only values from -32768 to 32767 fit. Wider values have to
        /// be range-checked by the caller, because a cast in C# to short wraps silently unless it
        /// runs in a checked context.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938435)]
        short IndConsBIN
        {
            // InternalCall getters have no managed body. The value comes back from the COM call,
            // and a failure HRESULT from the object is turned into a .NET exception instead of a
            // default value, because PreserveSig is not set.
            [System.Runtime.InteropServices.DispId(1073938435)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938435)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The first boolean property. In COM interop a bool on an interface member is marshaled as
        /// VARIANT_BOOL by default, a 16-bit value where true is -1 and false is 0, and the runtime
        /// converts both ways.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938436)]
        bool IndFurtado
        {
            [System.Runtime.InteropServices.DispId(1073938436)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // Setting this writes straight into the COM object's state, so the new value is
            // visible to any other holder of the same object.
            [System.Runtime.InteropServices.DispId(1073938436)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// One of several string properties paired with Placa and Chassi. The three values are also
        /// the VARIANT arguments that Localizar, Localizar2 and Localizar3 take, but nothing here
        /// ties the properties to those arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938437)]
        string UFplaca
        {
            [System.Runtime.InteropServices.DispId(1073938437)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938437)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The value is a BSTR string, so the interface itself places no length or format limit on
        /// it. Any checking happens inside the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938438)]
        string Placa
        {
            [System.Runtime.InteropServices.DispId(1073938438)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938438)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Declared as a string rather than a number, so the value round-trips as text exactly as
        /// the object stores it and no numeric conversion takes place on this side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938439)]
        string PlacaEmNumeros
        {
            [System.Runtime.InteropServices.DispId(1073938439)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938439)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Chassi is the second of the three lookup values that Localizar and its numbered variants
        /// accept, along with Placa and UFplaca.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938440)]
        string Chassi
        {
            [System.Runtime.InteropServices.DispId(1073938440)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938440)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The name is used as it stands. The value travels as a BSTR, so the interface does not
        /// restrict it to digits and any validation is left to the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938441)]
        string RENAVAM
        {
            [System.Runtime.InteropServices.DispId(1073938441)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938441)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A 16-bit code. Its text counterpart appears to be DescrSitVeiculo further down, but each
        /// property is a separate COM call and nothing in this declaration keeps the two in step.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938442)]
        short CodSitVeic
        {
            [System.Runtime.InteropServices.DispId(1073938442)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938442)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// Each read of a string property is a separate cross-boundary call that allocates a new
        /// managed string, so callers that read it in a loop should keep it in a local variable.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938443)]
        string Motor
        {
            [System.Runtime.InteropServices.DispId(1073938443)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938443)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Declared as int, a 32-bit signed integer, unlike most of the codes here, which are
        /// short. Callers must not narrow it to short.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938444)]
        int CodMunicEmplac
        {
            [System.Runtime.InteropServices.DispId(1073938444)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938444)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The Cod properties from here through CodProcedencia are short except codMarca, which is
        /// int. Passing the wrong width from late-bound code is converted or rejected by IDispatch,
        /// but early-bound C# code must use exactly these types.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938445)]
        short CodTipo
        {
            [System.Runtime.InteropServices.DispId(1073938445)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938445)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// codMarca keeps its lower-case first letter. C# and early binding match the name exactly
        /// as written, while IDispatch name lookup through GetIDsOfNames ignores case, so both
        /// spellings reach DispId 1073938446 only on late-bound paths.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938446)]
        int codMarca
        {
            [System.Runtime.InteropServices.DispId(1073938446)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938446)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The short-typed Cod properties have paired Descr string properties further down:
        /// CodEspecie with DescrEspecie, CodCarroceria with DescrCarroceria, and so on. Each pair
        /// is two independent properties that the caller can set separately.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938447)]
        short CodEspecie
        {
            [System.Runtime.InteropServices.DispId(1073938447)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938447)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938448)]
        short CodCarroceria
        {
            [System.Runtime.InteropServices.DispId(1073938448)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938448)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// A short value. Setting it does not update DescrCor from this side, because the interface
        /// has only independent accessors and any link between them lives in the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938449)]
        short CodCor
        {
            [System.Runtime.InteropServices.DispId(1073938449)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938449)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The accessors are also the vtable order. With two slots per read-write property,
        /// CodCombustivel is the seventeenth property, so its getter is slot 7 + 2 × 16 = 39 and
        /// its setter is slot 40.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938450)]
        short CodCombustivel
        {
            [System.Runtime.InteropServices.DispId(1073938450)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938450)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The last of the short code properties in this block. After it come the two year
        /// properties, also short, whose range of up to 32767 holds any four-digit year.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938451)]
        short CodProcedencia
        {
            [System.Runtime.InteropServices.DispId(1073938451)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938451)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// A short holding a year value. The interface does not check that AnoFabricacao and
        /// AnoModelo agree, since each is set through its own call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938452)]
        short AnoFabricacao
        {
            [System.Runtime.InteropServices.DispId(1073938452)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938452)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938453)]
        short AnoModelo
        {
            [System.Runtime.InteropServices.DispId(1073938453)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938453)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// Potencia is a string while Cilindradas, declared next, is short, so the two values
        /// follow different marshaling: a BSTR copy for the first and a plain 16-bit value for the
        /// second.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938454)]
        string Potencia
        {
            [System.Runtime.InteropServices.DispId(1073938454)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938454)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A 16-bit signed value, so it holds at most 32767. Larger values must be refused before
        /// the call, because the conversion to short happens on the caller's side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938455)]
        short Cilindradas
        {
            [System.Runtime.InteropServices.DispId(1073938455)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938455)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// CMT, PBT, CapCarga and Lotacao are all strings, so any numeric content is passed as text
        /// and parsed, if at all, by the COM object or by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938456)]
        string CMT
        {
            [System.Runtime.InteropServices.DispId(1073938456)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938456)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938457)]
        string PBT
        {
            [System.Runtime.InteropServices.DispId(1073938457)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938457)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938458)]
        string CapCarga
        {
            [System.Runtime.InteropServices.DispId(1073938458)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938458)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938459)]
        string Lotacao
        {
            [System.Runtime.InteropServices.DispId(1073938459)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938459)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The name is used as it stands. The value is a BSTR string, not a date type, so the
        /// caller receives whatever text the object holds and must parse it for any date
        /// arithmetic.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938460)]
        string SAMDultAtualizacao
        {
            [System.Runtime.InteropServices.DispId(1073938460)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938460)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// PropFisJur is a short selector. The Prop properties that follow hold owner data as
        /// strings, apart from PropCodMunicipio, which is int.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938461)]
        short PropFisJur
        {
            [System.Runtime.InteropServices.DispId(1073938461)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938461)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// A string, so digits, punctuation and leading zeros pass through unchanged. The interface
        /// carries no rule linking this value to PropFisJur.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938462)]
        string PropCPFCNPJ
        {
            [System.Runtime.InteropServices.DispId(1073938462)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938462)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The Prop string properties run from here to PropUF. Each one is a separate get/set pair
        /// with no ordering rule between them visible at this level.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938463)]
        string PropNome
        {
            [System.Runtime.InteropServices.DispId(1073938463)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938463)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938464)]
        string PropEndereco
        {
            [System.Runtime.InteropServices.DispId(1073938464)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938464)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938465)]
        string PropMunicipio
        {
            [System.Runtime.InteropServices.DispId(1073938465)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938465)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A 32-bit int, matching the width of CodMunicEmplac rather than the short-typed codes.
        /// Code that copies one municipal code into the other needs no narrowing.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938466)]
        int PropCodMunicipio
        {
            [System.Runtime.InteropServices.DispId(1073938466)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938466)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// Stored as a string, so formatting with or without separators is kept exactly as passed.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938467)]
        string PropCEP
        {
            [System.Runtime.InteropServices.DispId(1073938467)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938467)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938468)]
        string PropUF
        {
            [System.Runtime.InteropServices.DispId(1073938468)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938468)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The Descr string properties from here to DescrMunicEmplac are read-write in this
        /// declaration, although they appear to carry descriptions for the Cod values. A caller can
        /// overwrite them independently of the codes.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938469)]
        string DescrMarca
        {
            [System.Runtime.InteropServices.DispId(1073938469)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938469)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938470)]
        string DescrProcedencia
        {
            [System.Runtime.InteropServices.DispId(1073938470)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938470)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938471)]
        string DescrEspecie
        {
            [System.Runtime.InteropServices.DispId(1073938471)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938471)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938472)]
        string DescrTipo
        {
            [System.Runtime.InteropServices.DispId(1073938472)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938472)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938473)]
        string DescrCarroceria
        {
            [System.Runtime.InteropServices.DispId(1073938473)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938473)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938474)]
        string DescrCor
        {
            [System.Runtime.InteropServices.DispId(1073938474)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938474)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938475)]
        string DescrCombustivel
        {
            [System.Runtime.InteropServices.DispId(1073938475)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938475)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Paired by name with CodSitVeic. Reading both costs two COM calls, and the interface
        /// guarantees nothing about consistency if another holder of the object changes one in
        /// between.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938476)]
        string DescrSitVeiculo
        {
            [System.Runtime.InteropServices.DispId(1073938476)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938476)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The counterpart string for CodMunicEmplac, an int, in the same way that PropMunicipio
        /// pairs with PropCodMunicipio.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938477)]
        string DescrMunicEmplac
        {
            [System.Runtime.InteropServices.DispId(1073938477)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938477)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The last read-write property of the first block. As the forty-fifth property, its getter
        /// takes vtable slot 7 + 2 × 44 = 95 and its setter slot 96.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938478)]
        bool VeiculoCadastrado
        {
            [System.Runtime.InteropServices.DispId(1073938478)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938478)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// Read-only: only a get accessor is declared, so it occupies a single vtable slot, 97.
        /// Assigning to it is a compile error in C#.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027074)]
        bool IndUsuarioComPrivilegio
        {
            [System.Runtime.InteropServices.DispId(1745027074)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// Returns a VARIANT_BOOL converted to bool. A failure HRESULT from the object becomes an
        /// exception, so false and an error are different outcomes. The single In flag is passed by
        /// value and cannot be changed by the callee.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809348)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Selecionar([System.Runtime.InteropServices.In()] bool bAceitarVeiculoNaoExistente);
        /// <summary>
        /// Takes and returns nothing. Its only visible effects are on the state of the COM object,
        /// and errors surface as exceptions, since the method has no return value to carry them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809349)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Limpa();
        /// <summary>
        /// Read-only count of the list reached through the ItemLista indexer. It is a short, so the
        /// list exposed through this interface can report at most 32767 entries.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027082)]
        short QtdItensLista
        {
            [System.Runtime.InteropServices.DispId(1745027082)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// IndexerName makes the C# indexer compile to a property named ItemLista, which is the
        /// name COM and other languages see. C# callers write obj[i] with a short index, and other
        /// languages call ItemLista(i).
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027081)]
        [System.Runtime.CompilerServices.IndexerName("ItemLista")]
        CPVeiculo this[[System.Runtime.InteropServices.In()] short iIndice]
        {
            // The result is marshaled as an interface pointer and wrapped in a runtime callable
            // wrapper typed as CPVeiculo. Each call returns a COM reference that the caller can
            // release with Marshal.ReleaseComObject when deterministic release is needed.
            [System.Runtime.InteropServices.DispId(1745027081)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// The three arguments are object marshaled as VARIANT, so the caller may pass a string, a
        /// number or null. A boxed string arrives as VT_BSTR and null as VT_EMPTY, and how each
        /// kind is treated is decided by the COM object.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809357)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Localizar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca);
        /// <summary>
        /// Takes no arguments and returns a VARIANT_BOOL. Any interaction it triggers happens
        /// inside the COM object during the call, so the caller is blocked until the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809358)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool MostraTela();
        /// <summary>
        /// CodCategoria and DescrCategoria follow the same code-and-text pattern as the earlier Cod
        /// and Descr pairs, but they sit after the methods in declaration order, so their vtable
        /// slots, 104 to 107, follow MostraTela at 103.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938483)]
        short CodCategoria
        {
            [System.Runtime.InteropServices.DispId(1073938483)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938483)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938484)]
        string DescrCategoria
        {
            [System.Runtime.InteropServices.DispId(1073938484)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938484)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// CaptionForm and CaptionBotao are plain string properties. Nothing in this interface
        /// reads them, so their effect depends entirely on how the COM object uses them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938489)]
        string CaptionForm
        {
            [System.Runtime.InteropServices.DispId(1073938489)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938489)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938490)]
        string CaptionBotao
        {
            [System.Runtime.InteropServices.DispId(1073938490)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938490)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A boolean marshaled as VARIANT_BOOL. No method here takes it as a parameter, so whatever
        /// it changes is decided inside the COM object when its other members run.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938491)]
        bool SemUF
        {
            [System.Runtime.InteropServices.DispId(1073938491)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938491)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// The three TransBin strings from here to SeqTransBin are independent BSTR properties. The
        /// interface exposes no method that consumes them together.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938496)]
        string JulTransBin
        {
            [System.Runtime.InteropServices.DispId(1073938496)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938496)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938497)]
        string CodTransBin
        {
            [System.Runtime.InteropServices.DispId(1073938497)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938497)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938498)]
        string SeqTransBin
        {
            [System.Runtime.InteropServices.DispId(1073938498)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938498)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// Declared as a 32-bit int and marshaled as such. Only the low 32 bits of any value
        /// survive the trip, whatever the caller or the object puts in it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938503)]
        int Pointer
        {
            [System.Runtime.InteropServices.DispId(1073938503)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938503)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// IndPlacaEspecial and PlacaQuente come right after Pointer in slot order, 122 to 125. The
        /// boolean matches the bLocalizarPlacasEspeciais switch of Localizar2 and Selecionar2 only
        /// by name.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938509)]
        bool IndPlacaEspecial
        {
            [System.Runtime.InteropServices.DispId(1073938509)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938509)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938510)]
        string PlacaQuente
        {
            [System.Runtime.InteropServices.DispId(1073938510)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938510)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The same three VARIANT arguments as Localizar plus a boolean switch passed by value.
        /// Localizar keeps its own slot, 102, and DispId, so code that calls it is not affected by
        /// this longer overload.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809365)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Localizar2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca, [System.Runtime.InteropServices.In()] bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// The second parameter is ref bool with In and Out, so the runtime passes the current
        /// value in as a VARIANT_BOOL and copies whatever the object leaves there back into the
        /// caller's variable. Callers must pass a variable, not a constant.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809366)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Selecionar2([System.Runtime.InteropServices.In()] bool bAceitarVeiculoNaoExistente, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool bLocalizarPlacasEspeciais);
        /// <summary>
        /// IndRestricaoAdministrativa and IndRestricaoJudicial are two separate boolean properties,
        /// each with its own get/set pair. Reading both takes two calls.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938516)]
        bool IndRestricaoAdministrativa
        {
            [System.Runtime.InteropServices.DispId(1073938516)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938516)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938517)]
        bool IndRestricaoJudicial
        {
            [System.Runtime.InteropServices.DispId(1073938517)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938517)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// Extends Localizar2 with a second boolean passed by value. Because it returns a bool and
        /// takes everything by value, the object can report its outcome only through the return
        /// value, an exception or its own properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809374)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Localizar3([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vPlaca, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vChassi, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vUFplaca, [System.Runtime.InteropServices.In()] bool bLocalizarPlacasEspeciais, [System.Runtime.InteropServices.In()] bool bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// The last parameter is ref object marshaled as a VARIANT in and out, not a bool, despite
        /// its name. The caller passes an object variable, usually a boxed bool, and after the call
        /// must check the runtime type of what comes back before casting it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1610809375)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Selecionar3([System.Runtime.InteropServices.In()] bool bAceitarVeiculoNaoExistente, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] ref bool bLocalizarPlacasEspeciais, [System.Runtime.InteropServices.In(), System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object bLocalizarSomenteEmCirculacao);
        /// <summary>
        /// A byte marshals as an unsigned 8-bit value, so only 0 to 255 fit. It is the only
        /// byte-typed member, and values outside that range have to be rejected by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938524)]
        byte PropTipoIdent
        {
            [System.Runtime.InteropServices.DispId(1073938524)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938524)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        /// <summary>
        /// PropNroIdent, PropOrgaoIdent and PropUfIdent are BSTR strings declared after
        /// PropTipoIdent. They follow the same In and BStr marshaling as the earlier string
        /// properties.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938525)]
        string PropNroIdent
        {
            [System.Runtime.InteropServices.DispId(1073938525)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938525)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        [System.Runtime.InteropServices.DispId(1073938526)]
        string PropOrgaoIdent
        {
            [System.Runtime.InteropServices.DispId(1073938526)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938526)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The final member. Its setter sits in vtable slot 141, so any member appended later gets
        /// slot 142 onward and leaves existing callers' slots unchanged, while anything inserted
        /// above would shift them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938527)]
        string PropUfIdent
        {
            [System.Runtime.InteropServices.DispId(1073938527)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispId(1073938527)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
    }
}
