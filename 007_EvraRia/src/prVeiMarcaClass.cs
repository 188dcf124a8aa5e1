/*
 * Wraps a registered ActiveX control whose members are declared as C# properties and methods, not
 * as get_/set_ pairs. The compiler emits the accessors and the runtime forwards them to the
 * implemented interfaces. Values typed object cross the boundary as VARIANTs. Results are read
 * through getter-only properties, and EntradaOK notifications arrive through the source interface.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// Construction asks COM for the class with this Guid and throws a COMException if it is not
    /// registered, and no class interface is generated.
    /// </summary>
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FControl)]
    [Guid("4FD213B8-3472-11D7-ADFC-0040A70482AC")]
    [ComSourceInterfaces("EvraRia.__prVeiMarca\0\0")]
    public class prVeiMarcaClass : _prVeiMarca, prVeiMarca, __prVeiMarca_Event
    {
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void About();

        /// <summary>
        /// MarshalAs Struct returns a VARIANT, converted to whatever managed object matches its
        /// contents. FNonBrowsable hides it from property browsers.
        /// </summary>
        [DispId(1610809347)]
        [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern object MarcasSelecionadas();

        /// <summary>
        /// The argument goes in only, boxed into the matching VARIANT type.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Inicializa([MarshalAs(UnmanagedType.Struct), In] object vCodMarca);

        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void LimpaInformacoes();
        /// <summary>
        /// Getter only, so managed code can read but not assign this value.
        /// </summary>
        [DispId(1745027074)]
        public virtual extern object CodigoMarcaSelecionada
        {
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1745027073)]
        public virtual extern object DescricaoMarcaSelecionada
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [TypeLibFunc(TypeLibFuncFlags.FNonBrowsable)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        /// <summary>
        /// With [param: In] the value travels one way, unlike the ref in/out setters of the sibling
        /// wrappers.
        /// </summary>
        [DispId(1745027072)]
        public virtual extern prTipoCapturaMarca TipoCapturaMarca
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
        /// Dispatch ids belong to each control: Enabled here is 1745027076, but 1745027082 in the
        /// sibling wrappers, so ids cannot be copied between controls.
        /// </summary>
        [DispId(1745027076)]
        public virtual extern bool Enabled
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
        /// 1745027079 here means ReadOnly, while in the sibling wrappers the same number is
        /// ForeColor.
        /// </summary>
        [DispId(1745027079)]
        public virtual extern bool ReadOnly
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
        /// <summary>
        /// Handlers are routed through __prVeiMarca_Event to the control.
        /// </summary>
        public virtual extern event __prVeiMarca_EntradaOKEventHandler EntradaOK;
    }
}
