/*
 * Binds managed code to a native COM object through the IID in its Guid attribute, exposing that
 * object's properties and parameterized accessors. Every call is forwarded by interop marshaling:
 * BSTR for strings, VARIANT for object values and SAFEARRAY of VARIANT for the array arguments. No
 * InterfaceType attribute is given, so the interface is treated as dual, and member order
 * determines the vtable layout.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ObveTra
{
    /// <summary>
    /// The Guid has to match the native IID exactly, or casting a COM object to this type fails.
    /// Member order must be kept, because each declaration takes the next vtable slot. FHidden
    /// affects only visibility in type-library browsers.
    /// </summary>
    [Guid("56B9B976-86D8-47DA-BF25-2CFDD01F34D9")]
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CMfCampo2___v1
    {
        /// <summary>
        /// The getter and setter carry the same DispId as the property, which keeps IDispatch
        /// lookups and vtable calls consistent. The string is marshaled as a BSTR.
        /// </summary>
        [DispId(1073938432)]
        string nome { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// This is a 16-bit signed value, like Tamanho and Grupo, so it cannot exceed 32767.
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
        /// Crosses the boundary as an interface pointer, in both directions.
        /// </summary>
        [DispId(1073938445)]
        CMfCampo2 CampoPai { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938445)] [param: In] [param: MarshalAs(UnmanagedType.Interface)] set; }

        [DispId(1073938446)]
        string Descricao { [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938446)] [param: In] [param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Read-only here: no setter is declared.
        /// </summary>
        [DispId(1745027077)]
        short Index { [MethodImpl(MethodImplOptions.InternalCall), DispId(1745027077)] get; }

        /// <summary>
        /// DispId 0 is the default member, used when a late-bound caller reads the object itself.
        /// The extra pOcor argument forces explicit get_ and set_ methods. Because the array is
        /// passed by reference with In, Out, the native side may modify or replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Valor(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        /// <summary>
        /// Keeps the put convention: the array argument first and the new value last, marshaled as
        /// a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(0)]
        void set_Valor(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor,
          [In, MarshalAs(UnmanagedType.Struct)] object value);

        /// <summary>
        /// This and the following two getters return VARIANTs, so the runtime type of the boxed
        /// result depends on the native implementation.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027076)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ValFull(
          [MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_VARIANT), In, Out] ref object[] pOcor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027075)]
        [SpecialName]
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
        /// A 32-bit counterpart to the short-typed properties, able to hold values past 32767.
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
        /// The bool is passed by reference with In, Out, so a value written by the native side is
        /// copied back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027084)]
        void set_GrupoRedefines([In, Out] ref bool p0);

        /// <summary>
        /// Takes a 32-bit iOcorr. The setter passes its value as a VARIANT by reference, so native
        /// changes come back in the caller's object variable.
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
