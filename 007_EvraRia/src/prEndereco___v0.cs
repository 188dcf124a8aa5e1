/*
 * Declares the managed shape of a COM interface so .NET code can call an object implemented
 * outside the runtime. The members carry InternalCall and have no bodies, so each call goes
 * through the COM interface. Each property's getter and setter share one DispId, so late-bound
 * callers see a single property, while early-bound calls depend on the member order. The interface
 * keeps no state of its own; values read or written live in the COM object.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// ComImport only describes the interface. An instance comes from casting a COM object to it,
    /// and adding, removing or reordering members shifts the vtable slots that later calls use.
    /// FHidden keeps it out of type-library browsers, and DefaultMember names PEnd as the member
    /// reached by default access.
    /// </summary>
    [ComImport, Guid("4FD21392-3472-11D7-ADFC-0040A70482AC"), DefaultMember("PEnd"), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _prEndereco
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        
        /// <summary>
        /// DispId 0 is the COM default-value id and matches the DefaultMember attribute, so a
        /// late-bound read of the object itself yields PEnd.
        /// </summary>
        [DispId(0)]
        CPEndereco PEnd
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0), TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            get;
        }
        
        [DispId(0x68030001)]
        prTipoCapturaEndereco TipoCapturaEndereco
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            get;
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
        
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000A)]
        void LimpaInformacoes();

        [DispId(0x6803000B)]
        bool ObrigarCodigoLogradouro
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000B)]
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
        
        [DispId(0x6003000D)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetLabels();

        [DispId(0x6803000E)]
        bool ReadOnly
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000E)]
            get;
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable), MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000E)]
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
        
        /// <summary>
        /// The property has no setter. The value comes back marshaled as IDispatch, so callers get
        /// a plain object and need late binding or a cast to reach its members.
        /// </summary>
        [DispId(0x6803000F)]
        object ActiveControl
        {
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
        /// oPreview travels both ways as an IDispatch reference, so the callee may replace the
        /// caller's variable. Read it again after the call rather than keeping the reference passed
        /// in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030025)]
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
      
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
        string get_Label();

        /// <summary>
        /// The BSTR is passed by reference as In/Out, so the caller must supply a variable, and
        /// that variable may hold a different string when the call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030028)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string value);

      
        /// <summary>
        /// Crosses the COM boundary as a 32-bit float.
        /// </summary>
        [DispId(0x68030027)]
        float LeftControl
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030027)]
            [param: In]
            set;
        }
    }
}
