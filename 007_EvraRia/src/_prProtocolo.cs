/*
 * Declares a COM interface with a single IsValid call whose boolean result is computed entirely by
 * the COM object.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    
    
    [Guid("941ECAD2-CF4D-4F0C-8946-F3AD1F214845")]
    [TypeLibType(4304)]
    [ComImport()]
    public interface _prProtocolo {
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool IsValid();
    }
}
