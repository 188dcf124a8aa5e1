/*
 * Declares a second hidden COM interface with the same eleven properties and dispatch IDs as
 * _prLocalizaOrgao, under its own GUID. No accessor has a managed body. Every call is forwarded by
 * the runtime to the native object through COM. NomeOrgao, CEPMunic, UFOrgao and Selecionado are
 * read-only from managed code. The rest take In parameters that are copied to the native side and
 * never written back.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// COM tells this interface apart from _prLocalizaOrgao only by this GUID, because the member
    /// lists match. The member order must match the native vtable, since early-bound calls use slot
    /// positions.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("16C13637-A775-43E4-90A0-BF786C4FC269")]
    public interface prLocalizaOrgao___v1
    {
        /// <summary>
        /// A property declared with both accessors uses one shared dispatch ID. IDispatch separates
        /// get from put by its invoke flags.
        /// </summary>
        [DispId(0x68050006)]
        ObveTra.enTipoOrgao TipoOrgao
        {
            [DispId(0x68050006)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x68050006)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
        [DispId(0x68050005)]
        int CodOrgao
        {
            [DispId(0x68050005)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x68050005)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
        /// <summary>
        /// No setter is declared here. Assigning this property from managed code does not compile,
        /// even if the native object could accept a write.
        /// </summary>
        [DispId(0x68050004)]
        string NomeOrgao
        {
            [DispId(0x68050004)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(0x68050003)]
        int CEPMunic
        {
            [DispId(0x68050003)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        [DispId(0x68050002)]
        string UFOrgao
        {
            [DispId(0x68050002)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Returned as a COM boolean and marshalled to a managed bool, so any nonzero native value
        /// reads as true.
        /// </summary>
        [DispId(0x68050001)]
        bool Selecionado
        {
            [DispId(0x68050001)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        [DispId(0x68050000)]
        bool ReadOnly
        {
            [DispId(0x68050000)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x68050000)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
        [DispId(0x68050009)]
        prEstiloBotao EstiloBotao
        {
            [DispId(0x68050009)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x68050009)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
        /// <summary>
        /// The getter returns a BSTR that the marshaller turns into a managed string and then
        /// releases. The setter builds a fresh BSTR from the argument for the length of the call.
        /// </summary>
        [DispId(0x68050008)]
        string Label
        {
            [DispId(0x68050008)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x68050008)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(0x68050007)]
        float LeftControl
        {
            [DispId(0x68050007)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x68050007)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
        /// <summary>
        /// This property has the highest dispatch ID here yet is declared last. Dispatch IDs and
        /// vtable order are independent, so adding a member in the middle would still break early
        /// binding.
        /// </summary>
        [DispId(0x6805000A)]
        bool TabStopBotao
        {
            [DispId(0x6805000A)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(0x6805000A)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In]
            set;
        }
    }
}
