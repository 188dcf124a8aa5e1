/*
 * Declares a COM interop binding for a control. _prFisJur is its default dispatch interface, and
 * prFisJurClass is the imported coclass whose extern members forward each call to the registered
 * COM object by DISPID. The class GUID picks the coclass to create, and the interface GUID picks
 * the interface the runtime queries for. Both must match the registered type library. Events reach
 * .NET through the source interface named in ComSourceInterfaces.
 */
namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [Guid("4FD213BC-3472-11D7-ADFC-0040A70482AC")]
    [DefaultMember("pFisJur"), TypeLibType(TypeLibTypeFlags.FHidden), ComImport]
    public interface _prFisJur
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void About();
        /// <summary>
        /// DISPID 0 makes pFisJur the default member, matching DefaultMember("pFisJur"), and
        /// TypeLibFunc 0x400 marks it as the default bind member.
        /// </summary>
        [DispId(0)]
        CPFisJur pFisJur { [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030001)]
        prTipoCapturaFisJur TipoCapturaFisJur { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030000)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Methods use the 0x6003 DISPID prefix and properties use 0x6803. Dispatch goes by DISPID,
        /// so each number must equal the one the control exports.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LimpaInformacoes();
        /// <summary>
        /// The print object is passed by reference as IDispatch in both directions, so the control
        /// may replace the caller's reference and the caller must pass a variable.
        /// </summary>
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ObterImpressao([MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oObjImpressao);
    }

    /// <summary>
    /// ComSourceInterfaces takes a null-separated list of event interface names, here a single name
    /// followed by the terminating nulls.
    /// </summary>
    [Guid("4FD213BD-3472-11D7-ADFC-0040A70482AC"), TypeLibType(TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("EvraRia.__prFisJur\0\0"), DefaultMember("pFisJur"), ComImport]
    public class prFisJurClass : _prFisJur, prFisJur, __prFisJur_Event
    {
        /// <summary>
        /// Each interface member is declared again here as extern with the same DISPID. If a DISPID
        /// differs from _prFisJur, the call is dispatched to another member.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void LimpaInformacoes();
        [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool ObterImpressao([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oObjImpressao);
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void About();
        [DispId(0)]
        public virtual extern CPFisJur pFisJur { [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc((short) 0x400)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x68030001)]
        public virtual extern prTipoCapturaFisJur TipoCapturaFisJur { [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030001)] [param: In] set; }
        [DispId(0x68030000)]
        public virtual extern bool Enabled { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68030000)] get; [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
}
