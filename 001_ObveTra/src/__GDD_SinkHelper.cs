/*
 * Relays progress events from the __GDD interface to two managed delegates in public fields,
 * skipping any whose field is null. Values pass through as received, typed object, with no checks
 * or conversions here.
 */
namespace ObveTra
{
    using ObveTra;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __GDD_SinkHelper : __GDD
    {
        public __GDD_BarraProgressoEventHandler m_BarraProgressoDelegate;
        public __GDD_VerificaProgressoCanceladoEventHandler m_VerificaProgressoCanceladoDelegate;
        public int m_dwCookie;

        internal __GDD_SinkHelper()
        {
            m_dwCookie = 0;
            m_BarraProgressoDelegate = null;
            m_VerificaProgressoCanceladoDelegate = null;
        }

        public void BarraProgresso(object progresso, object total, object texto, object extra)
        {
            __GDD_BarraProgressoEventHandler m_BarraProgressoDelegate = this.m_BarraProgressoDelegate;
            if (m_BarraProgressoDelegate != null)
            {
                m_BarraProgressoDelegate(progresso, total, texto, extra);
            }
        }

        public void VerificaProgressoCancelado(ref bool cancelado)
        {
            __GDD_VerificaProgressoCanceladoEventHandler m_VerificaProgressoCanceladoDelegate = this.m_VerificaProgressoCanceladoDelegate;
            if (m_VerificaProgressoCanceladoDelegate != null)
            {
                // Only a handler can change cancelado; with none assigned, the caller's value
                // comes back unchanged, and with several combined, each sees the value left by the
                // one before.
                m_VerificaProgressoCanceladoDelegate(ref cancelado);
            }
        }
    }
}
