namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Source interface of GDD's events; the GUID is the one the event provider looks up, the
    /// members are those the sink helper implements, numbered in its order.
    /// </summary>
    [ComImport, Guid("395C41BD-5D43-4A21-AFA0-97CBCA41598A"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __GDD
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void BarraProgresso([In, MarshalAs(UnmanagedType.Struct)] object progresso, [In, MarshalAs(UnmanagedType.Struct)] object total, [In, MarshalAs(UnmanagedType.Struct)] object texto, [In, MarshalAs(UnmanagedType.Struct)] object extra);

        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void VerificaProgressoCancelado([In, Out] ref bool cancelado);
    }

    public delegate void __GDD_BarraProgressoEventHandler(object progresso, object total, object texto, object extra);
    public delegate void __GDD_VerificaProgressoCanceladoEventHandler(ref bool cancelado);

    [ComEventInterface(typeof(__GDD), typeof(__GDD_EventProvider)), ComVisible(false)]
    public interface __GDD_Event
    {
        event __GDD_BarraProgressoEventHandler BarraProgresso;
        event __GDD_VerificaProgressoCanceladoEventHandler VerificaProgressoCancelado;
    }
}
