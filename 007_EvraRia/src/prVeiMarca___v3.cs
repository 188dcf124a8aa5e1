#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    /// <summary>
    /// ComImport without an InterfaceType attribute means dual. Slots follow declaration order, so
    /// inserting or reordering members breaks existing calls.
    /// </summary>
    [TypeLibType(((short)(16)))]
    [Guid("ADA09DF1-154E-4C64-9258-0F88EB58073D")]
    [ComImport()]
    public interface prVeiMarca___v3
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();
        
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
        
        /// <summary>
        /// Getter only. Struct marshalling hands back whatever VARIANT type the object stores,
        /// boxed as object.
        /// </summary>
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
        /// The enum value passes by value through the setter, and both accessors use the same
        /// DispId.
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
        
        /// <summary>
        /// Takes and returns nothing. A failure HRESULT from the object surfaces as a managed
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void LimpaInformacoes();
        
        /// <summary>
        /// This bool is non-browsable (TypeLibFunc 1024), and its get and set accessors share one
        /// DispId.
        /// </summary>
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
