/*
 * Declares a dual COM interface through which managed code calls a COM object's document and
 * identity routines. No member has a managed body: the runtime forwards every call to the COM
 * object that an instance was cast from. The members fall into four groups: parameterless void
 * calls, a flag-driven call and a bool-returning validation call, setup and label calls that pass
 * VARIANT, BSTR and IDispatch values, and three parameterless string getters. Any state these
 * members share is kept by the COM object, and nothing declared here requires one call to come
 * before another.
 */
namespace EvraRia
{
    /// <summary>
    /// The TypeLibType flags record how the type library describes the interface (hidden, dual,
    /// non-extensible, dispatchable). The Guid is the interface id that the runtime queries for
    /// when a COM object is cast to this type, so changing it makes the cast throw
    /// InvalidCastException. ComImport marks the interface as defined in COM rather than
    /// implemented in managed code. With no InterfaceType attribute it is treated as dual and
    /// called through vtable slots in declaration order, so inserting, removing or reordering a
    /// member shifts every later call onto the wrong COM method.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("4FD21396-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _CPFisJur
    {
        /// <summary>
        /// Every member pairs a DispId, which late-bound IDispatch callers look up by number, with
        /// MethodImpl InternalCall and MethodCodeType.Runtime, which mark a body supplied by the
        /// runtime. The ids rise by one from 1610809360 to 1610809371, skip 1610809372, and
        /// continue from 1610809373 to 1610809378; keep each one unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809360)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocumentoOficio();
        /// <summary>
        /// Takes and returns nothing, like the next several calls. From managed code the only
        /// direct outcome is an exception when the COM object returns a failing HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809361)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocumento();
        [global::System.Runtime.InteropServices.DispId(1610809362)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocumentoComIdentidadeOpcional();
        [global::System.Runtime.InteropServices.DispId(1610809363)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetIdentidade();
        [global::System.Runtime.InteropServices.DispId(1610809364)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetIdentidadeSemFisJur();
        [global::System.Runtime.InteropServices.DispId(1610809365)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocumentoOficioSemIdentidade();
        [global::System.Runtime.InteropServices.DispId(1610809366)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocumentoSemIdentidade();
        [global::System.Runtime.InteropServices.DispId(1610809367)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetCPFCGC();
        [global::System.Runtime.InteropServices.DispId(1610809368)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetCPFIdent();
        [global::System.Runtime.InteropServices.DispId(1610809369)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void GetDocOuIdentidade();
        /// <summary>
        /// All seven flags are bools that default to false in C#. A caller can name only the ones
        /// it wants: PegaDocumento(bCPF: true) sends true for bCPF and false for the other six. A
        /// bool crosses a COM interface as a VARIANT_BOOL by default, so true goes out as -1 and
        /// false as 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809370)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void PegaDocumento([global::System.Runtime.InteropServices.In] bool bSomenteIdent = false, [global::System.Runtime.InteropServices.In] bool bSemIdent = false, [global::System.Runtime.InteropServices.In] bool bCPFCGC = false, [global::System.Runtime.InteropServices.In] bool bOficio = false, [global::System.Runtime.InteropServices.In] bool bCPF = false, [global::System.Runtime.InteropServices.In] bool bSemFisJur = false, [global::System.Runtime.InteropServices.In] bool bIdentidadeOpcional = false);
        /// <summary>
        /// The first six arguments are typed object and marshaled as VARIANTs, so strings, numbers
        /// or null may be passed; null arrives as an empty VARIANT. The last four are plain bools
        /// with no defaults, so every call must supply them. Every argument is In only, so the bool
        /// result is the single output.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809371)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool ValidaDocumento([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vFisJur, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vNroCPFCNPJ, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vTipoIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vNroIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vOrgao, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In()] object vUF, [global::System.Runtime.InteropServices.In()] bool bSemFisJur, [global::System.Runtime.InteropServices.In()] bool bSemIdent, [global::System.Runtime.InteropServices.In()] bool bIdentOpcional, [global::System.Runtime.InteropServices.In()] bool bOficio);
        /// <summary>
        /// All six arguments are optional VARIANTs with no managed defaults. A caller with no value
        /// for one can pass Type.Missing, which the marshaler sends as a missing argument rather
        /// than an empty one. This lets the COM side tell an omitted value from a passed null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809373)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void InicializaDocOuIdentidade([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object iTipoDoc, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sNroDoc, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object iTipoIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sNroIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sUFExp, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sOrgao);
        /// <summary>
        /// Mixes fixed and variant types. iTipoDoc is a byte, so only 0 to 255 fit, and an int
        /// variable needs an explicit cast. iTipoIdent and sNroIdent go as VARIANTs, while sNroDoc,
        /// sUFExp and sOrgao go as BSTRs, where a null string becomes a null BSTR. The two trailing
        /// bools default to false. The typed string parameters cannot take Type.Missing the way the
        /// object ones can.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809374)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void InicializaDocumento([global::System.Runtime.InteropServices.In] byte iTipoDoc, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string sNroDoc, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object iTipoIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sNroIdent, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] string sUFExp, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] string sOrgao, [global::System.Runtime.InteropServices.In] bool bOficio = false, [global::System.Runtime.InteropServices.In] bool bSemFisJur = false);
        /// <summary>
        /// Both arguments are passed by ref and marshaled In and Out as IDispatch pointers. The
        /// caller must pass variables, any object given must expose IDispatch, and either variable
        /// may hold a different object after the call if the COM side replaces it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809375)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void SetLabels([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.Optional()] ref object lblDocumento, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out, global::System.Runtime.InteropServices.Optional()] ref object lblIdentidade);
        /// <summary>
        /// The returned BSTR is copied by the marshaler into a new managed string and then freed,
        /// so the caller owns the result; a null BSTR comes back as null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809376)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrDocumento();
        /// <summary>
        /// Same BSTR return handling as DescrDocumento. With no arguments, the caller cannot choose
        /// in this call what the text is about.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809377)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrIdentidade();
        /// <summary>
        /// Also a parameterless BSTR return, copied into a managed string the caller owns.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809378)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string DescrIdentidadeCompleta();
    }
}
