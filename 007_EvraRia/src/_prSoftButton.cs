/*
 * Declares a COM interface whose only member is an About method on the standard About-box dispatch
 * ID -552.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [Guid("4FD213E6-3472-11D7-ADFC-0040A70482AC")]
    [TypeLibType(4304)]
    [ComImport()]
    public interface _prSoftButton {
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();
    }
}
