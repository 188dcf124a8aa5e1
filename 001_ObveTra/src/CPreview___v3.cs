/*
 * Declares a COM interface with a fixed IID so that managed code can call an existing COM object.
 * There is no managed implementation, and every call is forwarded through the interface. Most
 * positions, sizes and colours cross as VARIANTs typed object, strings cross as BSTRs, and objects
 * cross as IDispatch pointers. Many coordinate arguments are passed by reference with In and Out,
 * so the COM object can write values back into the caller's variables; read them again after each
 * call. Fonts, titles, header and footer settings and page numbers live in the COM object and are
 * reached through the properties.
 */
namespace ObveTra {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// The GUID must equal the interface's IID in the type library. The runtime uses it in
    /// QueryInterface when a COM object is cast to this type, and a mismatch makes the cast throw
    /// InvalidCastException. TypeLibType 16 is the FHidden flag. ComImport without an InterfaceType
    /// attribute makes the interface dual, so declaration order fixes each member's vtable slot.
    /// Inserting, removing or reordering members or accessors shifts every later slot and calls the
    /// wrong native method.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("3AE2ECD3-D554-4B63-972D-E5BA9BF0FC0F")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface CPreview___v3 {
        
        /// <summary>
        /// PageTotal is read-only and 16-bit, so its values lie in -32768..32767. Each accessor
        /// repeats the property's DispId, which late-bound IDispatch callers use to reach the
        /// member; every id must stay equal to the type library's.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
        short PageTotal {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027085)]
            get;
        }
        
        /// <summary>
        /// The getter hands back whatever IDispatch pointer the COM side holds, wrapped in a
        /// runtime callable wrapper. Without a cast to an imported interface, callers can use it
        /// only late bound, through dynamic or reflection. The COM object stays referenced until
        /// the wrapper is collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
        object ObjImpressao {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027084)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// Ycorrente and the four margin properties below return VARIANTs converted to boxed .NET
        /// values, so the runtime type depends on what the COM side stored: VT_R4 arrives as float,
        /// VT_I2 as short, VT_EMPTY as null. Use Convert.ToSingle rather than a direct unboxing
        /// cast, which throws InvalidCastException when the boxed type differs. None of the five
        /// has a setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
        object Ycorrente {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027083)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// MargemDireita follows the same VARIANT rules as Ycorrente, and a caller that needs a
        /// number should convert rather than unbox it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
        object MargemDireita {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027082)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// MargemEsquerda is read-only, so it can only be read back here; it follows the same
        /// VARIANT conversion rules.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
        object MargemEsquerda {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027081)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// MargemSuperior has its own DispId and vtable slot. Swapping its declaration with a
        /// neighbour would make each getter return the other margin.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
        object MargemSuperior {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027080)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// MargemInferior is the last of the five read-only VARIANT properties and follows the same
        /// conversion rules.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
        object MargemInferior {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027079)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// The get and set share one DispId. Under IDispatch they are told apart by the invoke
        /// flags, and in the vtable the getter takes the slot before the setter, matching the
        /// accessor order here. EstiloRodape below is paired the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
        EstiloImpressao EstiloCabecalho {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027078)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// AlturaCabecalho crosses as a 4-byte single. The setter's value is In only, so the COM
        /// side cannot change the caller's variable, only its own state, which is read back through
        /// the getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
        float AlturaCabecalho {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027077)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// EstiloRodape takes and returns the same EstiloImpressao type as EstiloCabecalho, but
        /// through its own DispId and slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
        EstiloImpressao EstiloRodape {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027076)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// AlturaRodape has the same single-precision get and set pair as AlturaCabecalho, with its
        /// own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
        float AlturaRodape {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// QuebraAutomatica is read-only. A .NET bool on a COM interface is marshaled as
        /// VARIANT_BOOL by default, where the COM side's -1 becomes true and 0 becomes false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
        bool QuebraAutomatica {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027074)]
            get;
        }
        
        /// <summary>
        /// AlturaLinha can be assigned, while AlturaLinhaPadrao below has only a getter, so callers
        /// can never assign the second.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
        float AlturaLinha {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027073)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// AlturaLinhaPadrao is a read-only single, and its DispId is the lowest in the property
        /// block.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        float AlturaLinhaPadrao {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            get;
        }
        
        /// <summary>
        /// Methods from here use DispIds from a separate block from the properties. The ids need
        /// not be contiguous, but vtable order still follows declaration order. A failing HRESULT
        /// from any of these calls is thrown as a COMException or a mapped .NET exception rather
        /// than returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteNewPage();
        
        /// <summary>
        /// WriteEndDoc's VARIANT_BOOL result is converted to a .NET bool and is the method's only
        /// return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool WriteEndDoc();
        
        /// <summary>
        /// WriteKillDoc takes no arguments and returns nothing, so any effect stays inside the COM
        /// object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteKillDoc();
        
        /// <summary>
        /// Pic is an in/out IDispatch reference, so after the call the caller's variable may point
        /// to another object or be null. X1 and Y1 are in/out singles that can come back changed.
        /// Omitting w or h passes Type.Missing, which is marshaled as VT_ERROR with
        /// DISP_E_PARAMNOTFOUND, so the COM side sees the argument as absent rather than as zero.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WritePicture([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.OutAttribute()] ref object Pic, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref float Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object w, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object h);
        
        /// <summary>
        /// Y1 is passed by value as a VARIANT and QtdLinhas by reference. When QtdLinhas is
        /// omitted, C# builds a temporary holding (short)1, so the COM side receives VT_I2 1 and
        /// anything it writes back is discarded; pass a variable to see it. The result is a boxed
        /// VARIANT whose type the caller should convert rather than unbox.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object VerificaSaltoProximaLinha([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)1)] ref object QtdLinhas);
        
        /// <summary>
        /// ProximaLinha has exactly the same parameter and return marshaling as
        /// VerificaSaltoProximaLinha. Only its DispId and vtable slot tell the two apart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object ProximaLinha([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)1)] ref object QtdLinhas);
        
        /// <summary>
        /// OutPutText is a BSTR passed in and out, so the COM side may replace the caller's string;
        /// a null string goes across as a null BSTR. X1 and x2 are by value, while Y1 is a
        /// by-reference VARIANT that can return changed, possibly boxed as a different type than
        /// the one passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteCenter([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.OutAttribute()] ref string OutPutText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object x2);
        
        /// <summary>
        /// WriteRight marshals exactly like WriteCenter, with its fourth by-value VARIANT named w.
        /// Here too X1 is by value and Y1 by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteRight([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr), System.Runtime.InteropServices.OutAttribute()] ref string OutPutText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object w);
        
        /// <summary>
        /// The text arrives as a VARIANT rather than a BSTR, so a number can be passed directly,
        /// and null becomes VT_EMPTY. x and y are in/out and may come back with a different boxed
        /// type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteLeft([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object y);
        
        /// <summary>
        /// x and y are by value, and only iQtdLinhas is by reference, with the same (short)1
        /// default and discarded write-back as QtdLinhas when it is omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteHachura([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object y, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)1)] ref object iQtdLinhas);
        
        /// <summary>
        /// X1 and Y1 are in/out. x2 and y2 are optional with no default, so omitting them sends
        /// missing arguments. vCor's default 0 is an int literal, so an omitted colour arrives as
        /// VT_I4 0, while the short defaults elsewhere arrive as VT_I2.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809370)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteLine([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object x2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object y2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCor);
        
        /// <summary>
        /// fWBox and fHBox are optional by-reference VARIANTs with no default. When they are
        /// omitted, C# passes a temporary holding Type.Missing and drops whatever the COM side
        /// writes back. vCor defaults to int 0, as in WriteLine.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809371)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteBox([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute()] ref object fWBox, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute()] ref object fHBox, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCor);

        /// <summary>
        /// CalculaOrientacao takes vWidth by value and returns a VARIANT whose boxed type the COM
        /// side decides.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809372)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object CalculaOrientacao([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vWidth);
        
        /// <summary>
        /// bPreview has no default and must always be supplied. vTotPage defaults to (short)0, and
        /// sPrinterDeviceName is a BSTR with a C# default of its own.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809373)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void InicializaManual([System.Runtime.InteropServices.InAttribute()] bool bPreview, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)0)] object vTotPage, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sPrinterDeviceName = "");
        
        /// <summary>
        /// Only bPreview is required. The defaults are (short)1 for vOrientacao, (short)0 for
        /// vTotPage, a font-name string for vFontName, (short)8 for vFontSize, false for the three
        /// style flags, and a string for sNulo. For example, Inicializa(true) sends VT_I2 1, VT_I2
        /// 0, a BSTR, VT_I2 8, three false VARIANT_BOOLs and a BSTR. Defaults are compiled into
        /// each caller, so editing one here changes nothing until callers are rebuilt.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809374)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void Inicializa([System.Runtime.InteropServices.InAttribute()] bool bPreview, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)1)] object vOrientacao, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)0)] object vTotPage, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute("Verdana")] object vFontName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)8)] object vFontSize, [System.Runtime.InteropServices.InAttribute()] bool vFontBold = false, [System.Runtime.InteropServices.InAttribute()] bool vFontItalic = false, [System.Runtime.InteropServices.InAttribute()] bool vFontUnderLine = false, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sNulo = "");
        
        /// <summary>
        /// SetFontBold takes a single VARIANT_BOOL by value and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetFontBold([System.Runtime.InteropServices.InAttribute()] bool bValor);
        
        /// <summary>
        /// oForm and oContainer are in/out IDispatch references and x and y are in/out VARIANTs, so
        /// the COM side may replace all four. bPrintBoxOnTitles defaults to false. The DispId skips
        /// ahead from SetFontBold's, but the vtable slot is still the next one in declaration
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809381)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteControls([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.OutAttribute()] ref object oForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.OutAttribute()] ref object oContainer, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object y, [System.Runtime.InteropServices.InAttribute()] bool bPrintBoxOnTitles = false, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloFrame = "");


        /// <summary>
        /// Titulo crosses as a BSTR in both directions. The setter's value is In only, and a null
        /// string is sent as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
        string Titulo {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027105)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// SubTitulo uses the same BSTR get and set marshaling as Titulo, under its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
        string SubTitulo {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027104)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// This DispId lies outside the two blocks used by the other members, so late-bound callers
        /// must use exactly this id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938477)]
        bool SomenteLinhaBaseCabecalhoListas {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938477)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938477)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// sText is a BSTR, vLeft and vWidth are by-value VARIANTs, and y is by reference. iAlign
        /// is a VBRUN.AlignmentConstants value marshaled as its underlying integer and has no
        /// default, so it is required. vFontSize has no default and goes across as missing when
        /// omitted. bFontBold and bFontItalic are optional without a stated value, so C# passes
        /// false; bWordWraper defaults to false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809385)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteMultiLineText([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vLeft, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vWidth, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object y, [System.Runtime.InteropServices.InAttribute()] VBRUN.AlignmentConstants iAlign, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute("")] object vFontName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object vFontSize, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute()] bool bFontBold, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute()] bool bFontItalic, [System.Runtime.InteropServices.InAttribute()] bool bWordWraper = false);

        /// <summary>
        /// NroPagina is a read-only short with its own DispId, separate from PaginaAtual's below.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
        short NroPagina {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027114)]
            get;
        }
        
        /// <summary>
        /// Every parameter is optional, so AjustaFont() is a legal call that sends a font-name
        /// BSTR, VT_I2 8, four false VARIANT_BOOLs and VT_I4 0 for vCorFonte. A named argument such
        /// as AjustaFont(vCorFonte: 255) sets only the colour and still sends every other default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AjustaFont([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute("Verdana")] object vFontName, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)8)] object vFontSize, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontBold, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontItalic, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontUnderLine, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bNaoTentarArialNoErro, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCorFonte);
        
        /// <summary>
        /// AjustaFontInicial takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void AjustaFontInicial();
        
        /// <summary>
        /// PaginaAtual is another read-only 16-bit page value, reached through its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
        short PaginaAtual {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027120)]
            get;
        }
        
        /// <summary>
        /// The page number must fit in a short. In an unchecked context an explicit cast from a
        /// larger int wraps, so 40000 becomes 40000 - 65536 = -25536 before it reaches the COM
        /// side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809396)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaPagina([System.Runtime.InteropServices.InAttribute()] short iNroPagina);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809397)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void DefineComoControleGrafico();
        
        /// <summary>
        /// ImprimirColorido gets and sets a VARIANT_BOOL, where -1 maps to true and 0 to false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027126)]
        bool ImprimirColorido {
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027126)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1745027126)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// EnviarParaImpressora takes no arguments and returns nothing. Failure surfaces only as an
        /// exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void EnviarParaImpressora();
        
        /// <summary>
        /// TextWidth and TextHeight take a BSTR and return a plain single rather than a VARIANT, so
        /// the result needs no conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809414)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        float TextWidth([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809415)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        float TextHeight([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto);
        
        /// <summary>
        /// y is passed by value, so unlike WriteText the caller's y is never updated by this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809423)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteContadorPaginas([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object y);
        
        /// <summary>
        /// Width is a by-value single. FromScale is optional with no default, so omitting it sends
        /// a missing VARIANT. ScaleY below has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809431)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        float ScaleX([System.Runtime.InteropServices.InAttribute()] float Width, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object FromScale);
        
        /// <summary>
        /// Height is a by-value single, and FromScale follows the same missing-argument rule as in
        /// ScaleX.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809432)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        float ScaleY([System.Runtime.InteropServices.InAttribute()] float Height, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object FromScale);
        
        /// <summary>
        /// sText is a VARIANT, and x and y are by reference. x2 goes as missing when omitted, and
        /// iAlinhamento defaults to enum value 0. vFontSize defaults to (short)8, the four flags to
        /// false and vCorFonte to int 0. With this many parameters, named arguments avoid
        /// misplacement, as in WriteText(s, ref x, ref y, vFontBold: true).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809435)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteText([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sText, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object y, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute()] object x2, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((VBRUN.AlignmentConstants)0)] VBRUN.AlignmentConstants iAlinhamento, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute("")] object vFontName, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute((short)8)] object vFontSize, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontBold, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontItalic, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool vFontUnderLine, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(false)] bool bNaoTentarArialNoErro, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCorFonte);
        
        /// <summary>
        /// All four corners are by-value VARIANTs, so nothing is written back. vCor defaults to int
        /// 0 and bHachurado to false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809436)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteBox2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object x2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object y2, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCor, [System.Runtime.InteropServices.InAttribute()] bool bHachurado = false);
        
        /// <summary>
        /// SetaNroCopias takes a 16-bit count, so it has the same short range and cast wrapping as
        /// SetaPagina.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809442)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void SetaNroCopias([System.Runtime.InteropServices.InAttribute()] short iCopias);
        
        /// <summary>
        /// WriteControls2 has the same parameters and by-reference write-back as WriteControls but
        /// also returns a VARIANT_BOOL converted to bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809446)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool WriteControls2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.OutAttribute()] ref object oForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Runtime.InteropServices.OutAttribute()] ref object oContainer, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object x, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute()] ref object y, [System.Runtime.InteropServices.InAttribute()] bool bPrintBoxOnTitles = false, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloFrame = "");
        
        /// <summary>
        /// Interface marshaling gives back a pointer typed as CStatusImpressao, which the runtime
        /// wraps in a runtime callable wrapper. The underlying COM object is held until the wrapper
        /// is collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809451)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        CStatusImpressao CreateStatusImpressao();
        
        /// <summary>
        /// ExcluirArquivos takes no arguments and returns nothing, so its effect is visible only
        /// through the COM object or an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809459)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void ExcluirArquivos();
        
        /// <summary>
        /// WriteBox3 marshals like WriteBox, with the same optional by-reference fWBox and fHBox
        /// and the int 0 vCor default, plus a trailing bSelecionado that defaults to false. [In()]
        /// is the short form of the InAttribute used elsewhere.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809462)]
        [System.Runtime.CompilerServices.MethodImplAttribute(MethodImplOptions.InternalCall)]
        void WriteBox3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object X1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Y1, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute()] ref object fWBox, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OutAttribute(), System.Runtime.InteropServices.OptionalAttribute()] ref object fHBox, [System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct), System.Runtime.InteropServices.OptionalAttribute(), System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] object vCor, [System.Runtime.InteropServices.In()] bool bSelecionado = false);

    }
}
