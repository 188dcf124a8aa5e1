/*
 * Relays the seven parameterless events of the __CSysCom interface to managed delegates stored in
 * public fields. Every method reads its field into a local, returns without effect when it is null
 * and otherwise invokes it, so handlers are attached or removed just by assigning the fields.
 * Nothing here links the events to one another, so their order is set by whoever calls them.
 */
namespace ObveTra
{
    using ObveTra;
    using System.Runtime.InteropServices;

    /// <summary>
    /// FHidden hides the type from type library browsers, and ClassInterfaceType.None exposes it to
    /// COM only through the interfaces it implements.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __CSysCom_SinkHelper : __CSysCom
    {
        public __CSysCom_EnviandoEventHandler m_EnviandoDelegate;
        public __CSysCom_RecebendoEventHandler m_RecebendoDelegate;
        public __CSysCom_RecebidoEventHandler m_RecebidoDelegate;
        public __CSysCom_LogonInicioEventHandler m_LogonInicioDelegate;
        public __CSysCom_LogonFimEventHandler m_LogonFimDelegate;
        public __CSysCom_LogoffEventHandler m_LogoffDelegate;
        public __CSysCom_TerminarEventHandler m_TerminarDelegate;
        /// <summary>
        /// Set to zero in the constructor; no member of this class reads or changes it afterwards.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Internal, so only code in this assembly can create a sink; the explicit assignments
        /// match the defaults the fields would have anyway.
        /// </summary>
        internal __CSysCom_SinkHelper()
        {
            m_dwCookie = 0;
            m_EnviandoDelegate = null;
            m_RecebendoDelegate = null;
            m_RecebidoDelegate = null;
            m_LogonInicioDelegate = null;
            m_LogonFimDelegate = null;
            m_LogoffDelegate = null;
            m_TerminarDelegate = null;
        }

        public void Enviando()
        {
            // The local copy guards against another thread clearing the field between the null
            // check and the call.
            __CSysCom_EnviandoEventHandler m_EnviandoDelegate = this.m_EnviandoDelegate;
            if (m_EnviandoDelegate != null)
            {
                m_EnviandoDelegate();
            }
        }

        public void Logoff()
        {
            __CSysCom_LogoffEventHandler m_LogoffDelegate = this.m_LogoffDelegate;
            if (m_LogoffDelegate != null)
            {
                m_LogoffDelegate();
            }
        }

        public void LogonFim()
        {
            __CSysCom_LogonFimEventHandler m_LogonFimDelegate = this.m_LogonFimDelegate;
            if (m_LogonFimDelegate != null)
            {
                m_LogonFimDelegate();
            }
        }

        public void LogonInicio()
        {
            __CSysCom_LogonInicioEventHandler m_LogonInicioDelegate = this.m_LogonInicioDelegate;
            if (m_LogonInicioDelegate != null)
            {
                m_LogonInicioDelegate();
            }
        }

        public void Recebendo()
        {
            __CSysCom_RecebendoEventHandler m_RecebendoDelegate = this.m_RecebendoDelegate;
            if (m_RecebendoDelegate != null)
            {
                m_RecebendoDelegate();
            }
        }

        public void Recebido()
        {
            __CSysCom_RecebidoEventHandler m_RecebidoDelegate = this.m_RecebidoDelegate;
            if (m_RecebidoDelegate != null)
            {
                m_RecebidoDelegate();
            }
        }

        public void Terminar()
        {
            __CSysCom_TerminarEventHandler m_TerminarDelegate = this.m_TerminarDelegate;
            if (m_TerminarDelegate != null)
            {
                m_TerminarDelegate();
            }
        }
    }
}
