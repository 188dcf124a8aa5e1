/*
 * Declares a dual COM interface that exposes values kept by a COM object as separate get_ and set_
 * methods. It also has methods that take a short code and a double and return a CTarifas
 * interface, one that takes a by-ref VARIANT key and returns a bool, and a parameterless Clear.
 * Every call goes through vtable slots in declaration order, so adding, dropping or moving a
 * member shifts later calls onto the wrong COM methods. The accessors exchange shorts, BSTR
 * strings and doubles, and this code converts none of them.
 */
namespace EvraRia
{
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("0AFE77DE-1EE0-413C-914D-1426C6ACBAFB")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _CPagtos
    {
        /// <summary>
        /// Each get_ and set_ pair shares one DispId, because IDispatch uses a single id per
        /// property for both reading and writing. SpecialName marks the pair as accessors, but no
        /// C# property is declared, so callers invoke get_AnoIPVAAtual() and set_AnoIPVAAtual(ref
        /// x) directly by name.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_AnoIPVAAtual();
        /// <summary>
        /// The setter takes its value by ref, marshaled In and Out, so the caller must pass a short
        /// variable rather than a literal. The variable may hold a different value afterwards if
        /// the COM side writes to it. As a short, the value is limited to -32768 through 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027084)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_AnoIPVAAtual([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref short p0);
        /// <summary>
        /// The returned BSTR is copied into a new managed string that the caller owns; a null BSTR
        /// arrives as null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027083)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_MsgAtuIPVA();
        /// <summary>
        /// String setters pass a BSTR by ref in both directions. The caller's string is sent, and
        /// whatever string the COM side leaves in the parameter is copied back into the same
        /// variable after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027083)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_MsgAtuIPVA([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        /// <summary>
        /// The property ids count down by one per pair, from 1745027084 for AnoIPVAAtual to
        /// 1745027074 for QtdAVenc, in a range separate from the method ids further down. IDispatch
        /// callers match these numbers exactly, so keep each one unchanged.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_TotalAtuIPVA();
        [global::System.Runtime.InteropServices.DispId(1745027082)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_TotalAtuIPVA([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_TotalAntIPVA();
        [global::System.Runtime.InteropServices.DispId(1745027081)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_TotalAntIPVA([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SeguroValor();
        [global::System.Runtime.InteropServices.DispId(1745027080)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_SeguroValor([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        [global::System.Runtime.InteropServices.DispId(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SeguroValorAnt();
        [global::System.Runtime.InteropServices.DispId(1745027079)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_SeguroValorAnt([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        [global::System.Runtime.InteropServices.DispId(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_InfracaoValor();
        [global::System.Runtime.InteropServices.DispId(1745027078)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_InfracaoValor([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref string p0);
        /// <summary>
        /// Held as a double rather than a BSTR like its neighbours, so it crosses as an 8-byte
        /// floating-point number. Decimal amounts such as 0.1 are stored only approximately.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        double get_LicencValor();
        /// <summary>
        /// Same by-ref In and Out setter pattern, here on a double variable that may change after
        /// the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027077)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_LicencValor([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref double p0);
        /// <summary>
        /// QtdSusp, QtdVenc and QtdAVenc are shorts, read and written like AnoIPVAAtual, so none of
        /// them can hold a value above 32767.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_QtdSusp();
        [global::System.Runtime.InteropServices.DispId(1745027076)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_QtdSusp([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref short p0);
        [global::System.Runtime.InteropServices.DispId(1745027075)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_QtdVenc();
        [global::System.Runtime.InteropServices.DispId(1745027075)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_QtdVenc([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref short p0);
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        short get_QtdAVenc();
        [global::System.Runtime.InteropServices.DispId(1745027074)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [global::System.Runtime.CompilerServices.SpecialName]
        void set_QtdAVenc([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref short p0);
        /// <summary>
        /// Returns a CTarifas reference marshaled as a COM interface pointer, which the runtime
        /// wraps in a runtime callable wrapper. The wrapper keeps a reference on the COM object
        /// until it is collected or released with Marshal.ReleaseComObject. The method ids here are
        /// not contiguous: 1610809357 and 1610809358, then 1610809361 and 1610809362.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809357)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CTarifas AddTarifa([global::System.Runtime.InteropServices.In] short iCodigo, [global::System.Runtime.InteropServices.In] double dblValor);
        /// <summary>
        /// sChave goes as a by-ref VARIANT in both directions, so the caller passes an object
        /// variable that may hold a different value after the call. The bool result is the only
        /// other output.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809358)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool ExisteTarifa([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref object sChave);
        /// <summary>
        /// Takes and returns nothing; a failing HRESULT from the COM object surfaces in managed
        /// code as an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809361)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void Clear();
        /// <summary>
        /// Same shape as AddTarifa with a BSTR description between the code and the value, so the
        /// order is short, string, double. A positional call with those arguments swapped does not
        /// compile, because the types differ.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809362)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        EvraRia.CTarifas AddTarifaComDescricao([global::System.Runtime.InteropServices.In] short iCodigo, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr), global::System.Runtime.InteropServices.In] string sDescricao, [global::System.Runtime.InteropServices.In] double dblValor);
    }
}
