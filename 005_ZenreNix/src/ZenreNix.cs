using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;


namespace ZenreNix
{
// Interop of the ZenreNix COM server, the gateway to the VELTADEX470 mainframe: its interface
// IGCIDIV, its class GCIDIV and its source interface _IGCIDIVEvents. The IID of _IGCIDIVEvents is
// the one its event provider looks up; no type library of the server is in the tree, so the
// other GUIDs are given here.

// Sends one message to the mainframe for the client and returns the reply: a four-digit return
// code, a one-digit continuation flag, then the text.
[ComImport, Guid("F208E335-9F46-4A0A-98A6-50CDF7531655"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
public interface IGCIDIV
{
    [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string EnvRecDadosCli([In, MarshalAs(UnmanagedType.BStr)] string Sistema, [In, MarshalAs(UnmanagedType.BStr)] string Servico, [In, MarshalAs(UnmanagedType.BStr)] string Programa, [In, MarshalAs(UnmanagedType.BStr)] string Transacao, [In, MarshalAs(UnmanagedType.BStr)] string Cliente, [In, MarshalAs(UnmanagedType.BStr)] string Matricula, [In, MarshalAs(UnmanagedType.BStr)] string Senha, [In, MarshalAs(UnmanagedType.BStr)] string Mensagem, [In, MarshalAs(UnmanagedType.BStr)] string EndIPCliente, [In] int TimeOut, [In] byte Cont);
}

// The server's source interface; it declares no event that a caller handles.
[ComImport, Guid("0D45AC2D-7223-11D6-A4D3-0040A70408DB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable)]
public interface _IGCIDIVEvents
{
}

[ComEventInterface(typeof(_IGCIDIVEvents), typeof(_IGCIDIVEvents_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
public interface _IGCIDIVEvents_Event
{
}

// The class as its callers name it; New GCIDIV() creates GCIDIVClass.
[ComImport, Guid("F208E335-9F46-4A0A-98A6-50CDF7531655"), CoClass(typeof(GCIDIVClass))]
public interface GCIDIV : IGCIDIV, _IGCIDIVEvents_Event
{
}

[ComImport, Guid("73F3603B-692A-4151-AA7A-30CD0CB9D96B"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("ZenreNix._IGCIDIVEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
public class GCIDIVClass : IGCIDIV, GCIDIV, _IGCIDIVEvents_Event
{
    [DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public virtual extern string EnvRecDadosCli([In, MarshalAs(UnmanagedType.BStr)] string Sistema, [In, MarshalAs(UnmanagedType.BStr)] string Servico, [In, MarshalAs(UnmanagedType.BStr)] string Programa, [In, MarshalAs(UnmanagedType.BStr)] string Transacao, [In, MarshalAs(UnmanagedType.BStr)] string Cliente, [In, MarshalAs(UnmanagedType.BStr)] string Matricula, [In, MarshalAs(UnmanagedType.BStr)] string Senha, [In, MarshalAs(UnmanagedType.BStr)] string Mensagem, [In, MarshalAs(UnmanagedType.BStr)] string EndIPCliente, [In] int TimeOut, [In] byte Cont);
}
} // namespace ZenreNix
