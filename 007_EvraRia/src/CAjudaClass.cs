/*
 * Declares a managed wrapper for a COM class: creating it starts the COM object registered under
 * the given GUID, and each call goes through the `_CAjuda` and `CAjuda` interfaces. It exposes two
 * string properties, Arquivo and Diretorio, as explicit get_/set_ pairs, plus two methods that
 * each take one string. The managed side holds no state; all values live in the COM object.
 */
namespace EvraRia
{
    /// <summary>
    /// Value 2 is the `FCanCreate` type-library flag, and `ClassInterface` 0 is
    /// `ClassInterfaceType.None`, so no class interface is generated. `ComImport` with the GUID
    /// makes `new CAjudaClass()` create the COM object through that CLSID.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibType(2)]
    [global::System.Runtime.InteropServices.Guid("4FD21441-3472-11D7-ADFC-0040A70482AC")]
    [global::System.Runtime.InteropServices.ComImport]
    [global::System.Runtime.InteropServices.ClassInterface((short)0)]
    public class CAjudaClass : _CAjuda, CAjuda
    {
        /// <summary>
        /// These bodies are extern `InternalCall`, so the runtime routes each call to the COM
        /// object. The getter and setter share DispId 1745027073 because they form the single
        /// Arquivo property.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027073)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        [global::System.Runtime.CompilerServices.SpecialName]
        public virtual extern string get_Arquivo();
        [global::System.Runtime.InteropServices.DispId(1745027073)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void set_Arquivo(
            [global::System.Runtime.InteropServices.In]
            [global::System.Runtime.InteropServices.Out]
            [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string p0);

        /// <summary>
        /// Diretorio follows the same pattern as Arquivo, with DispId 1745027072 shared by its
        /// getter and setter.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_Diretorio();
        [global::System.Runtime.InteropServices.DispId(1745027072)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.CompilerServices.SpecialName]
        public virtual extern void set_Diretorio(
            [global::System.Runtime.InteropServices.In]
            [global::System.Runtime.InteropServices.Out]
            [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] 
            ref string p0);

        /// <summary>
        /// The string is marshalled in only, as a BStr, and nothing is returned to managed code.
        /// </summary>
        [global::System.Runtime.InteropServices.DispId(1610809346)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void MostraConteudoAjuda(
            [global::System.Runtime.InteropServices.In]
            [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sArquivo);

        [global::System.Runtime.InteropServices.DispId(1610809347)]
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void TrataAjuda(
            [global::System.Runtime.InteropServices.In]
            [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] 
            string sCaption);
    }
}
