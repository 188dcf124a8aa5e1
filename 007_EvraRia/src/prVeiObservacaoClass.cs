/*
 * Declares the runtime-callable class for a COM control that raises Change, Click and KeyPress
 * through __prVeiObservacao. ReadOnly is exposed as explicit get_/set_ methods that dispatch to
 * the unmanaged object.
 */
#pragma warning disable 1591

namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;


    [TypeLibType(((short)(32)))]
    [ClassInterface(((short)(0)))]
    [ComSourceInterfaces("EvraRia.__prVeiObservacao\0\0")]
    [Guid("9488C4C7-E4DA-4B00-ADD4-8ED96C7E5827")]
    [ComImport()]
    public class prVeiObservacaoClass : _prVeiObservacao, prVeiObservacao, __prVeiObservacao_Event
    {
        /// <summary>
        /// The setter takes the value by ref with In and Out, so the object may write back into the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        public virtual extern void set_ReadOnly([In(), Out()] ref bool p0);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(1745027072)]
        public virtual extern bool get_ReadOnly();
        public virtual extern event __prVeiObservacao_ChangeEventHandler Change;
        public virtual extern event __prVeiObservacao_ClickEventHandler Click;
        public virtual extern event __prVeiObservacao_KeyPressEventHandler KeyPress;
    }
}
