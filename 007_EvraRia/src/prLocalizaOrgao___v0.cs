/*
 * Declares a hidden COM interface whose eleven properties are all served by a native COM object
 * through the runtime, so no accessor has a managed body. Seven properties can be read and
 * written. Four of them (NomeOrgao, CEPMunic, UFOrgao and Selecionado) declare only a getter. Each
 * getter and setter carries its property's dispatch ID, so late-bound IDispatch calls and
 * early-bound vtable calls reach the same native member.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// ComImport with this GUID binds the interface to a native definition. QueryInterface matches
    /// on the GUID, not on the name, so the GUID must stay as it is. Early-bound calls go by vtable
    /// slot, so the declaration order of the members must also stay as it is.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden), Guid("A50B80FE-DC10-4848-B741-97A0F3848853")]
    public interface _prLocalizaOrgao
    {
        /// <summary>
        /// The getter and setter share one dispatch ID because IDispatch tells a read from a write
        /// by its invoke flag. The IDs do not follow declaration order, so reordering members to
        /// sort them by ID would shift vtable slots.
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
        /// Only a getter is declared, so managed code cannot assign this property. The marshaller
        /// copies the returned BSTR into a managed string and frees the native buffer.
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
        [DispId(0x68050008)]
        string Label
        {
            [DispId(0x68050008)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The In and BStr marshalling copies the managed string into a new BSTR for the call,
            // so a change made on the native side does not flow back to the caller.
            [DispId(0x68050008)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// A float maps to native single precision, so a value is kept to only about seven
        /// significant digits.
        /// </summary>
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
