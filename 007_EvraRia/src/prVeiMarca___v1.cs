#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    /// <summary>
    /// TypeLibType 16 is FHidden. With no InterfaceType attribute the interface is treated as dual,
    /// so members must keep this declaration order: moving one shifts every later vtable slot and
    /// sends calls to the wrong method.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("ACB6EDF8-78F9-40F0-B728-76019400849F")]
    [ComImport()]
    public interface prVeiMarca___v1
    {
        /// <summary>
        /// DispId -552 is the standard about-box dispatch identifier.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
        /// <summary>
        /// Struct marshalling returns a VARIANT, so the caller must test the runtime type of the
        /// object it gets. TypeLibFunc 1024 marks the member non-browsable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [TypeLibFunc(((short)(1024)))]
        object MarcasSelecionadas();
        
        [DispId(1745027074)]
        object CodigoMarcaSelecionada
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        [DispId(1745027073)]
        object DescricaoMarcaSelecionada
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [TypeLibFunc(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// The getter and setter share one DispId, which late-bound callers use for both
        /// directions.
        /// </summary>
        [DispId(1745027072)]
        prTipoCapturaMarca TipoCapturaMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// The argument goes in only, as a VARIANT. A null object reaches the unmanaged side as an
        /// empty VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void Inicializa([In()] [MarshalAs(UnmanagedType.Struct)] object vCodMarca);
        
        [DispId(1745027076)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In()]
            set;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void LimpaInformacoes();
        
        [DispId(1745027079)]
        bool ReadOnly
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [TypeLibFunc(((short)(1024)))]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [TypeLibFunc(((short)(1024)))]
            [param: In()]
            set;
        }
    }
}
