/*
 * Relays the four events of the __GDDtrataBD interface, two progress notifications plus Logon and
 * DestruirClassesFilhas, to delegates held in public fields. Each method copies its field to a
 * local, does nothing if it is null and otherwise calls it with the arguments as given. m_dwCookie
 * starts at zero and is not used by any member of this class.
 */
namespace ObveTra
{
    using ObveTra;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __GDDtrataBD_SinkHelper : __GDDtrataBD
    {
        public __GDDtrataBD_BarraProgressoEventHandler m_BarraProgressoDelegate;
        public __GDDtrataBD_VerificaProgressoCanceladoEventHandler m_VerificaProgressoCanceladoDelegate;
        public __GDDtrataBD_LogonEventHandler m_LogonDelegate;
        public __GDDtrataBD_DestruirClassesFilhasEventHandler m_DestruirClassesFilhasDelegate;
        public int m_dwCookie;

        internal __GDDtrataBD_SinkHelper()
        {
            m_dwCookie = 0;
            m_BarraProgressoDelegate = null;
            m_VerificaProgressoCanceladoDelegate = null;
            m_LogonDelegate = null;
            m_DestruirClassesFilhasDelegate = null;
        }

        public void BarraProgresso(object progresso, object total, object texto, object extra)
        {
            // The local copy means a field cleared by another thread after the check cannot turn
            // the call into a null invocation.
            __GDDtrataBD_BarraProgressoEventHandler m_BarraProgressoDelegate = this.m_BarraProgressoDelegate;
            if (m_BarraProgressoDelegate != null)
            {
                // progresso, total, texto and extra are forwarded as untyped objects without any
                // validation or conversion.
                m_BarraProgressoDelegate(progresso, total, texto, extra);
            }
        }

        public void DestruirClassesFilhas()
        {
            __GDDtrataBD_DestruirClassesFilhasEventHandler m_DestruirClassesFilhasDelegate = this.m_DestruirClassesFilhasDelegate;
            if (m_DestruirClassesFilhasDelegate != null)
            {
                m_DestruirClassesFilhasDelegate();
            }
        }

        public void Logon()
        {
            __GDDtrataBD_LogonEventHandler m_LogonDelegate = this.m_LogonDelegate;
            if (m_LogonDelegate != null)
            {
                m_LogonDelegate();
            }
        }

        public void VerificaProgressoCancelado(ref bool cancelado)
        {
            __GDDtrataBD_VerificaProgressoCanceladoEventHandler m_VerificaProgressoCanceladoDelegate = this.m_VerificaProgressoCanceladoDelegate;
            if (m_VerificaProgressoCanceladoDelegate != null)
            {
                // Any value the handler writes to cancelado is returned to the caller through the
                // ref parameter.
                m_VerificaProgressoCanceladoDelegate(ref cancelado);
            }
        }
    }
}
