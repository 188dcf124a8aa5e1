/*
 * Declares a small dual COM interface whose three members the runtime forwards to a COM object
 * through vtable slots in declaration order, so that order must stay as it is. The Guid is the
 * interface id checked when a COM object is cast to this type. Two members take an optional
 * caption as a VARIANT, and two report back only through a bool result.
 */
namespace EvraRia
{
    [global::System.Runtime.InteropServices.TypeLibType(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDual | global::System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | global::System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [global::System.Runtime.InteropServices.Guid("4FD21398-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.ComImport()]
    public interface _CPMarca
    {
        [global::System.Runtime.InteropServices.DispId(1610809348)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        void ShowForm([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sCaption);
        /// <summary>
        /// sSelecao is a by-ref System.Array marshaled as a SAFEARRAY in both directions. The
        /// caller must pass an array variable, which may refer to a different array after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809349)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool ShowFormMultiSel([global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Out] ref global::System.Array sSelecao, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In, global::System.Runtime.InteropServices.Optional()] object sCaption);
        [global::System.Runtime.InteropServices.DispId(1610809350)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        bool Cancel();
    }
}
