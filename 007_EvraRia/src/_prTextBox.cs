/*
 * Declares a COM interface with one Refresh method; DefaultMember names Text for default-member
 * access on the object.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    
    
    [Guid("8BEDF2B9-EB68-4DAD-9A18-F5DF910AE3CC")]
    [TypeLibType(4304)]
    [DefaultMember("Text")]
    [ComImport()]
    public interface _prTextBox {
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();
    }
}
