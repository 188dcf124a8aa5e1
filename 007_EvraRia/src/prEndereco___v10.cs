/*
 * Describes a COM interface so managed code can call an external object through it. Calls are
 * dispatched by the runtime because the members are InternalCall with no managed bodies.
 * Properties with both accessors share one DispId for get and put, and explicit get_Label and
 * set_Label methods share DispId 0x68030028. Early-bound calls rely on the member order matching
 * the object's vtable, so members should not be moved.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// ComImport with this GUID lets a COM object be cast to the interface. DefaultMember points
    /// default access at PEnd, and FHidden hides the interface from type-library browsers.
    /// </summary>
    [ComImport, DefaultMember("PEnd"), Guid("E6A24BCE-84F8-4B22-A054-FF8512FB1824"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prEndereco___v10
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
      
        /// <summary>
        /// DispId 0 is the standard default-value id, which agrees with DefaultMember("PEnd").
        /// </summary>
        [DispId(0)]
        CPEndereco PEnd
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
      
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            get;
            // Setters mark the value In, so it is marshaled only into the object.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [param: In]
            set;
        }
      
        [DispId(0x68030000)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            [param: In]
            set;
        }
      
        [DispId(0x68030002)]
        bool LogradouroObrigatorio
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            [param: In]
            set;
        }
      
        [DispId(0x6003000A)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LimpaInformacoes();
      
        [DispId(0x6803000B)]
        bool ObrigarCodigoLogradouro
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
            get;
            [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
      
        [DispId(0x6803000C)]
        bool MostrarEnderecosIncompletos
        {
            [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x6803000C), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
      
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000D)]
        void SetLabels();
     
        [DispId(0x6803000E)]
        bool ReadOnly
        {
            // Both ReadOnly accessors are FNonBrowsable, which hides them from browsers but does
            // not stop callers from using them.
            [DispId(0x6803000E), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000E), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
      
        [DispId(0x68030010)]
        prEstiloEdicaoEndereco EstiloEdicao
        {
            [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
      
        [DispId(0x6803000F)]
        object ActiveControl
        {
            // There is no setter, and the value arrives as an IDispatch-marshaled object, so
            // callers need late binding or a cast.
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000F)]
            get;
        }
      
        [DispId(0x68030011)]
        bool MostraCEPePesquisaCEP
        {
            [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
      
        /// <summary>
        /// oPreview is In/Out by reference as IDispatch, so the callee can hand back a different
        /// object in the same variable.
        /// </summary>
        [DispId(0x60030025)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ObterImpressao([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oPreview);
      
        [DispId(0x68030026)]
        prTipoBorda TipoBorda
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030026)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030026)]
            [param: In]
            set;
        }
      
        /// <summary>
        /// Reads Label as a BSTR. It shares its DispId with set_Label below so automation sees one
        /// property.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
        string get_Label();

        /// <summary>
        /// Takes the string by reference In/Out, so a variable is required and may hold a changed
        /// value afterwards.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
     
        /// <summary>
        /// A 32-bit float on the COM side.
        /// </summary>
        [DispId(0x68030027)]
        float LeftControl
        {
            [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
