namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Source interface of CSysCom's events; the GUID is the one the event provider looks up, the
    /// DispIds those of __CSysCom_Event.
    /// </summary>
    [ComImport, Guid("8BD6FADC-B660-4EF7-B5E8-CC225AC9F65C"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface __CSysCom
    {
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void Enviando();

        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void Recebendo();

        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void Recebido();

        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void LogonInicio();

        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void LogonFim();

        [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        void Logoff();

        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        void Terminar();
    }
}
