/*
 * Declares a COM interface through which .NET code sets layout flags, numeric sizes, a style and
 * string-valued control slots on an external COM object. Each property is a get_/set_ pair sharing
 * a DispId, with by-reference setters, and calls bind to vtable slots in declaration order, so the
 * member order must be preserved.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    /// <summary>
    /// ComConversionLoss marks that some information in the COM type description has no managed
    /// equivalent in these signatures.
    /// </summary>
    [Guid("BEC14200-DDF0-4685-A10D-F5E70CF86273")]
    [TypeLibType(4304)]
    [ComConversionLoss()]
    [ComImport()]
    public interface _prPainel {
        /// <summary>
        /// The four bar flags are plain booleans; because setters pass by reference with In and
        /// Out, the caller's variable can be rewritten if the COM side writes back.
        /// </summary>
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_FixaBarraVert();
        
        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_FixaBarraVert([In()] [Out()] ref bool p0);
        
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_FixaBarraHori();
        
        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_FixaBarraHori([In()] [Out()] ref bool p0);
        
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_QuebraBarraVert();
        
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_QuebraBarraVert([In()] [Out()] ref bool p0);
        
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        bool get_QuebraBarraHori();
        
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_QuebraBarraHori([In()] [Out()] ref bool p0);
        
        /// <summary>
        /// The percentage-named values are 16-bit shorts; nothing here checks their range, so any
        /// limit such as 0 to 100 is up to the COM object.
        /// </summary>
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_PercentualLargura1();
        
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_PercentualLargura1([In()] [Out()] ref short p0);
        
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_PercentualLargura3();
        
        [DispId(1745027075)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_PercentualLargura3([In()] [Out()] ref short p0);
        
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_PercentualAltura1();
        
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_PercentualAltura1([In()] [Out()] ref short p0);
        
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_PercentualAltura2();
        
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_PercentualAltura2([In()] [Out()] ref short p0);
        
        /// <summary>
        /// Estilo takes an enEstiloPainel value that crosses COM as its underlying integer, so an
        /// unnamed value cast to the enum passes through unchanged.
        /// </summary>
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        enEstiloPainel get_Estilo();
        
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Estilo([In()] [Out()] ref enEstiloPainel p0);
        
        /// <summary>
        /// MostraControle has no getter and takes two arguments, the index indcontr and the value
        /// p1, so each call sets one indexed entry; which index values are valid is decided by the
        /// COM object.
        /// </summary>
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_MostraControle([In()] [Out()] ref short indcontr, [In()] [Out()] ref bool p1);
        
        /// <summary>
        /// For Controle1 to Controle4 the setter comes before the getter, the reverse of the pairs
        /// above; that order fixes vtable slots and must be kept.
        /// </summary>
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Controle1([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle1();
        
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Controle2([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle2();
        
        [DispId(1745027083)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Controle3([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027083)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle3();
        
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_Controle4([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string p0);
        
        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Controle4();
        
        /// <summary>
        /// MousePointer is a short code whose meaning is defined by the COM object, not by a
        /// managed enum.
        /// </summary>
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        short get_MousePointer();
        
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        void set_MousePointer([In()] [Out()] ref short p0);
        
        /// <summary>
        /// RetornaCtrlsInt takes no arguments and returns nothing, so its effect shows only through
        /// the object's later state.
        /// </summary>
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RetornaCtrlsInt();
    }
}
