/*
 * Declares a COM interface that the runtime binds to an existing unmanaged object by the IID in
 * its Guid attribute, so managed callers reach that object's properties and methods only through
 * interop marshaling. Strings cross as BSTR, object values as VARIANT and the array arguments as a
 * SAFEARRAY of VARIANT. With no InterfaceType attribute the interface is treated as dual, and the
 * order of its members fixes the vtable slots the calls go through.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// The Guid must equal the native IID exactly. ComImport marks the type as implemented by
    /// unmanaged code, and FHidden only hides it in type-library browsers. Adding, removing or
    /// reordering members shifts the vtable slots, so calls would land on the wrong native
    /// function.
    /// </summary>
    [Guid("C6314884-8C95-4E7E-9F07-0D2ED49D956B")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _CMfCampo2
    {
        /// <summary>
        /// Each accessor repeats the property's DispId so that late-bound IDispatch calls and
        /// early-bound vtable calls resolve to the same member. The string is marshaled as a BSTR
        /// in both directions.
        /// </summary>
        [DispId(1073938432)]
        string nome { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Posicao, Tamanho and Grupo are 16-bit signed values, limited to -32768 through 32767.
        /// PosLong and TamLong further down are the 32-bit int properties.
        /// </summary>
        [DispId(1073938433)]
        short Posicao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938433)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938433)] [param: In] set; }

        [DispId(1073938434)]
        short Tamanho { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938434)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938434)] [param: In] set; }

        [DispId(1073938435)]
        enumTipoCampoMainframe Tipo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938435)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938435)] [param: In] set; }

        [DispId(1073938436)]
        short Grupo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938436)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938436)] [param: In] set; }

        [DispId(1073938438)]
        enumTipoGr TipoGrupo { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938438)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938438)] [param: In] set; }

        [DispId(1073938439)]
        bool UpperCase { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938439)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938439)] [param: In] set; }

        [DispId(1073938440)]
        bool SemAcentuacao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938440)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938440)] [param: In] set; }

        [DispId(1073938441)]
        bool SemBrancos { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938441)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938441)] [param: In] set; }

        [DispId(1745027072)]
        short QtdOcor { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027072)] [param: In] set; }

        /// <summary>
        /// Marshaled as an interface pointer: the getter wraps the native object's pointer in a
        /// runtime-callable wrapper, and the setter hands the native side an interface pointer.
        /// </summary>
        [DispId(1073938445)]
        CMfCampo2 CampoPai { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

        [DispId(1073938446)]
        string Descricao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Only a getter is declared, so this interface gives callers no way to assign Index.
        /// </summary>
        [DispId(1745027077)]
        short Index { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027077)] get; }

        /// <summary>
        /// DispId 0 makes Valor the default member for late-bound callers. It is written as get_
        /// and set_ methods because it takes the pOcor argument, which a C# property cannot
        /// express. The In, Out ref array lets the native side replace or change the array, and the
        /// caller sees that on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Valor(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        /// <summary>
        /// The array comes first and the assigned value last, matching the property-put convention
        /// that the new value is the final argument, under the same DispId as the getter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        void set_Valor(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor,
          [In, MarshalAs(UnmanagedType.Struct)] object value);

        /// <summary>
        /// ValFull, ValTrim and ValDB declare only getters and take the same by-reference array as
        /// Valor. Each returns a VARIANT, so the caller receives an object whose runtime type is
        /// set by the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027076)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValFull(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027075)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValTrim(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027074)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValDB(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        /// <summary>
        /// PosLong and TamLong are 32-bit ints, so they hold values beyond the 16-bit range of the
        /// short properties.
        /// </summary>
        [DispId(1745027082)]
        int PosLong { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027082)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027082)] [param: In] set; }

        [DispId(1745027081)]
        int TamLong { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027081)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027081)] [param: In] set; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        bool get_GrupoRedefines();

        /// <summary>
        /// The setter receives the bool by reference (In, Out), so the native side can write back
        /// into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        void set_GrupoRedefines([In, Out] ref bool p0);

        /// <summary>
        /// Ocorr is indexed by a 32-bit iOcorr. The getter returns a VARIANT, and set_Ocorr passes
        /// the value as a VARIANT by reference, so any change the native side makes is visible in
        /// the caller's object afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Ocorr([In] int iOcorr);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027086)]
        void set_Ocorr([In] int iOcorr,
          [MarshalAs(UnmanagedType.Struct), In, Out] ref object p1);
    }
}
