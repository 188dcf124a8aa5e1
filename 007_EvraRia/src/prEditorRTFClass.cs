/*
 * Wraps a COM control class whose one declared member, LoadFile, passes a path string to the COM
 * object and returns the result as a VARIANT mapped to object.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.ComSourceInterfaces("EvraRia.__prEditorRTF\0\0")]
    [System.Runtime.InteropServices.Guid("2D6B2CD9-515D-43BE-BA14-E23CB35DD057")]
    [System.Runtime.InteropServices.TypeLibType(((short)(32)))]
    [System.Runtime.InteropServices.ClassInterface(((short)(0)))]
    public class prEditorRTFClass : _prEditorRTF, prEditorRTF, __prEditorRTF_Event {
        /// <summary>
        /// InternalCall on an extern method means the runtime supplies the body, which forwards the
        /// call to the COM object. Struct marshaling turns the returned VARIANT into object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809352)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public extern virtual object LoadFile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] [System.Runtime.InteropServices.In()] string sCaminho);
    }
}
