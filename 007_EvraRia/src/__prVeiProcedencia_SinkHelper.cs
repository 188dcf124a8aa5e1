/*
 * Receives `Change` events from a COM source and forwards each one to a managed delegate, which
 * may be unset.
 */
using System.Runtime.InteropServices;

namespace EvraRia
{
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiProcedencia_SinkHelper : __prVeiProcedencia
    {
        public __prVeiProcedencia_ChangeEventHandler m_ChangeDelegate;
        /// <summary>
        /// Starts at 0 and is meant to hold the connection cookie for this sink.
        /// </summary>
        public int m_dwCookie;

        public void Change(int b)
        {
            // If no handler is attached, the event is dropped silently instead of failing.
            if (this.m_ChangeDelegate == null)
                return;
            this.m_ChangeDelegate.Invoke(b);
        }

        internal __prVeiProcedencia_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
        }
    }
}
