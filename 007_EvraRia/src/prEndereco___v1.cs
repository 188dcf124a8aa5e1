/*
 * Declares a COM interface for .NET callers. Its members are InternalCall stubs that forward to an
 * external object, so this code does no work of its own. Properties pair a getter and a setter
 * under one shared DispId. Label is written as explicit get_/set_ methods under a single DispId,
 * and the declaration order has to match the object's vtable order for early-bound calls to reach
 * the right slot.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// The GUID is the identity COM uses when the runtime queries the object for this interface.
    /// Changing the GUID, or the order of the members below, breaks calls to objects that expose
    /// it.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("51F0C1E5-C39E-11D7-AE48-0040A70482AC"), DefaultMember("PEnd")]
    public interface prEndereco___v1
    {
        /// <summary>
        /// Uses a negative DispId, a range COM reserves for standard members, unlike the
        /// 0x6003…/0x6803… ids used by the rest.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        
        [DispId(0)]
        CPEndereco PEnd
        {
            // Marshaled as a COM interface pointer and exposed as CPEndereco. FNonBrowsable hides
            // it from property browsers but leaves it callable.
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco
        {
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // [param: In] sends the new value into the object only; nothing is copied back to the
            // caller.
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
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
            [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x6803000B), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
       
        [DispId(0x6803000C)]
        bool MostrarEnderecosIncompletos
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000C)]
            [param: In]
            set;
        }
       
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000D)]
        void SetLabels();
     
        [DispId(0x6803000E)]
        bool ReadOnly
        {
            [DispId(0x6803000E), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x6803000E), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall)]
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
            // Getter only. The IDispatch marshaling gives the caller an untyped object.
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), DispId(0x6803000F), MethodImpl(MethodImplOptions.InternalCall)]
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
        /// Declared In/Out by reference, so the caller's oPreview may point to a different object
        /// after the call.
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
        /// Label is declared as two methods instead of a property. Both use DispId 0x68030028, so
        /// automation clients still see one property with a get and a put.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall)]
        string get_Label();

        /// <summary>
        /// The string is passed by reference, so callers need a variable that may come back
        /// changed.
        /// </summary>
        [DispId(0x68030028), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);
     
        [DispId(0x68030027)]
        float LeftControl
        {
            [DispId(0x68030027), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            [param: In]
            set;
        }
    }
}
