/*
 * Forwards the single EntradaOK event of __prEndereco to m_EntradaOKDelegate and does nothing
 * while that field is null; this class only ever sets m_dwCookie to 0.
 */
namespace EvraRia
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType((short) 0x10), ClassInterface((short) 0)]
    public sealed class __prEndereco_SinkHelper : __prEndereco
    {
        public __prEndereco_EntradaOKEventHandler m_EntradaOKDelegate;
        public int m_dwCookie;

        public void EntradaOK()
        {
            if (this.m_EntradaOKDelegate != null)
            {
                this.m_EntradaOKDelegate();
            }
        }

        internal __prEndereco_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_EntradaOKDelegate = null;
        }
    }
}
