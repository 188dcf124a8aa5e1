/*
 * Relays calls made through the __CPreview interface to managed delegates held in public fields.
 * Each method copies its field to a local, tests it for null and invokes it with the arguments
 * unchanged, so an event with no handler assigned does nothing.
 */
namespace ObveTra
{
    using ObveTra;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __CPreview_SinkHelper : __CPreview
    {
        public __CPreview_NovaPaginaEventHandler m_NovaPaginaDelegate;
        public __CPreview_MontaCabecalhoManualEventHandler m_MontaCabecalhoManualDelegate;
        public __CPreview_MontaRodapeManualEventHandler m_MontaRodapeManualDelegate;
        public __CPreview_MostraPaginaEventHandler m_MostraPaginaDelegate;
        public int m_dwCookie;

        internal __CPreview_SinkHelper()
        {
            m_dwCookie = 0;
            m_NovaPaginaDelegate = null;
            m_MontaCabecalhoManualDelegate = null;
            m_MontaRodapeManualDelegate = null;
            m_MostraPaginaDelegate = null;
        }

        public void MontaCabecalhoManual(ref object cabecalho)
        {
            // Copying to a local keeps the null check and the call on the same delegate, even if
            // another thread clears the field between them.
            __CPreview_MontaCabecalhoManualEventHandler m_MontaCabecalhoManualDelegate = this.m_MontaCabecalhoManualDelegate;
            if (m_MontaCabecalhoManualDelegate != null)
            {
                // Because cabecalho is passed by ref, any value the handler assigns to it reaches
                // the caller.
                m_MontaCabecalhoManualDelegate(ref cabecalho);
            }
        }

        public void MontaRodapeManual(object rodape)
        {
            __CPreview_MontaRodapeManualEventHandler m_MontaRodapeManualDelegate = this.m_MontaRodapeManualDelegate;
            if (m_MontaRodapeManualDelegate != null)
            {
                // rodape is passed by value, so reassigning it inside the handler does not reach
                // the caller.
                m_MontaRodapeManualDelegate(rodape);
            }
        }

        public void MostraPagina(ref object pagina)
        {
            __CPreview_MostraPaginaEventHandler m_MostraPaginaDelegate = this.m_MostraPaginaDelegate;
            if (m_MostraPaginaDelegate != null)
            {
                m_MostraPaginaDelegate(ref pagina);
            }
        }

        public void NovaPagina()
        {
            __CPreview_NovaPaginaEventHandler m_NovaPaginaDelegate = this.m_NovaPaginaDelegate;
            if (m_NovaPaginaDelegate != null)
            {
                m_NovaPaginaDelegate();
            }
        }
    }
}
