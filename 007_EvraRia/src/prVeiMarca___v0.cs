/*
 * Declares the COM interface that prVeiMarcaClass implements, carrying the same dispatch ids.
 * Without an InterfaceType attribute, a ComImport interface is treated as dual. Calls can
 * therefore bind through the vtable, whose slots follow the declaration order here, accessors
 * included. FHidden keeps it out of type-library browsers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// This Guid is the interface id the runtime queries for when a COM object is cast to this
    /// type, and an unsupported cast throws InvalidCastException.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [Guid("4FD213B7-3472-11D7-ADFC-0040A70482AC")]
    public interface _prVeiMarca
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void About();

        /// <summary>
        /// VARIANT return converted to a matching managed object.
        /// </summary>
        [DispId(1610809347)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object MarcasSelecionadas();

        /// <summary>
        /// Getter only, so the vtable gains one slot for this property.
        /// </summary>
        [DispId(1745027074)]
        object CodigoMarcaSelecionada
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027073)]
        object DescricaoMarcaSelecionada
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }

        /// <summary>
        /// Getter then setter, each taking its own vtable slot in that order.
        /// </summary>
        [DispId(1745027072)]
        prTipoCapturaMarca TipoCapturaMarca
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027072)]
            get;
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// Sits between TipoCapturaMarca and Enabled here, while the class lists it earlier. This
        /// interface's order sets the slots, so members here must not be reordered.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        void Inicializa([MarshalAs(UnmanagedType.Struct), In] object vCodMarca);

        [DispId(1745027076)]
        bool Enabled
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            get;
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// No arguments and no result, so only the call itself is marshalled.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        void LimpaInformacoes();

        /// <summary>
        /// Both accessors are FNonBrowsable, hidden from browsers but still callable.
        /// </summary>
        [DispId(1745027079)]
        bool ReadOnly
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            get;
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
