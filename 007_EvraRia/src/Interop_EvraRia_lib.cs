namespace EvraRia
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Class __prVeiCombustivel_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiCombustivel_SinkHelper : EvraRia.__prVeiCombustivel
    {
        
        /// <summary>
        /// Field m_dwCookie
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Field m_ChangeDelegate
        /// </summary>
        public __prVeiCombustivel_ChangeEventHandler m_ChangeDelegate;
        
        /// <summary>
        /// Method Change
        /// </summary>
        /// <param name="b">Parameter b</param>
        public void Change(int b)
        {
            // With no handler attached the event is dropped without raising an error, so raising
            // Change before any subscription is a no-op.
            if ((this.m_ChangeDelegate != null))
            {
                this.m_ChangeDelegate(b);
            }
        }
        
        /// <summary>
        /// Method __prVeiCombustivel_SinkHelper
        /// </summary>
        internal __prVeiCombustivel_SinkHelper()
        {
            // A cookie of zero marks a helper that has not yet been given a cookie; m_dwCookie is
            // public so whoever registers this sink can store and read it.
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
        }
    }
    
    /// <summary>
    /// Class __prRelatorio_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prRelatorio_SinkHelper : EvraRia.__prRelatorio
    {
        
        /// <summary>
        /// Field m_dwCookie
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Field m_NovaPaginaDelegate
        /// </summary>
        public __prRelatorio_NovaPaginaEventHandler m_NovaPaginaDelegate;
        
        /// <summary>
        /// Field m_MontaCabecalhoManualDelegate
        /// </summary>
        public __prRelatorio_MontaCabecalhoManualEventHandler m_MontaCabecalhoManualDelegate;
        
        /// <summary>
        /// Field m_MontaRodapeManualDelegate
        /// </summary>
        public __prRelatorio_MontaRodapeManualEventHandler m_MontaRodapeManualDelegate;
        
        /// <summary>
        /// Method NovaPagina
        /// </summary>
        public void NovaPagina()
        {
            // The null check means NovaPagina may be raised with no subscriber and simply does
            // nothing.
            if ((this.m_NovaPaginaDelegate != null))
            {
                this.m_NovaPaginaDelegate();
            }
        }
        
        /// <summary>
        /// Method MontaCabecalhoManual
        /// </summary>
        /// <param name="b">Parameter b</param>
        public void MontaCabecalhoManual(ref object b)
        {
            if ((this.m_MontaCabecalhoManualDelegate != null))
            {
                // Handler receives b by reference, so any value it assigns is passed back to the
                // caller that raised the event; with no handler attached, b is left exactly as the
                // caller passed it.
                this.m_MontaCabecalhoManualDelegate(ref b);
            }
        }
        
        /// <summary>
        /// Method MontaRodapeManual
        /// </summary>
        /// <param name="b">Parameter b</param>
        public void MontaRodapeManual(object b)
        {
            if ((this.m_MontaRodapeManualDelegate != null))
            {
                // Unlike the header method, b is passed by value here, so reassigning it inside
                // the handler is not seen by the caller.
                this.m_MontaRodapeManualDelegate(b);
            }
        }
        
        /// <summary>
        /// Method __prRelatorio_SinkHelper
        /// </summary>
        internal __prRelatorio_SinkHelper()
        {
            // Every delegate starts null, so each event is ignored until a handler is assigned to
            // the matching field.
            this.m_dwCookie = 0;
            this.m_NovaPaginaDelegate = null;
            this.m_MontaCabecalhoManualDelegate = null;
            this.m_MontaRodapeManualDelegate = null;
        }
    }
    
    /// <summary>
    /// Class __prPainel_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prPainel_SinkHelper : EvraRia.__prPainel
    {
        
        /// <summary>
        /// Field m_dwCookie
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Field m_MouseUpDelegate
        /// </summary>
        public __prPainel_MouseUpEventHandler m_MouseUpDelegate;
        
        /// <summary>
        /// Method MouseUp
        /// </summary>
        /// <param name="b">Parameter b</param>
        /// <param name="c">Parameter c</param>
        /// <param name="d">Parameter d</param>
        /// <param name="e">Parameter e</param>
        public void MouseUp(ref short b, ref short c, ref float d, ref float e)
        {
            if ((this.m_MouseUpDelegate != null))
            {
                // All four arguments are passed by reference, so a handler that changes b, c, d or
                // e changes them for the caller; with no handler attached, the caller's values
                // stay untouched.
                this.m_MouseUpDelegate(ref b, ref c, ref d, ref e);
            }
        }
        
        /// <summary>
        /// Method __prPainel_SinkHelper
        /// </summary>
        internal __prPainel_SinkHelper()
        {
            // Starts with cookie zero and no handler, so MouseUp does nothing until
            // m_MouseUpDelegate is set.
            this.m_dwCookie = 0;
            this.m_MouseUpDelegate = null;
        }
    }
    
    /// <summary>
    /// Class __prLocalizaOrgao_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prLocalizaOrgao_SinkHelper : EvraRia.__prLocalizaOrgao
    {
        
        /// <summary>
        /// Field m_dwCookie
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Field m_SelecionadoDelegate
        /// </summary>
        public __prLocalizaOrgao_SelecionadoEventHandler m_SelecionadoDelegate;
        
        /// <summary>
        /// Field m_ChangeDelegate
        /// </summary>
        public __prLocalizaOrgao_ChangeEventHandler m_ChangeDelegate;
        
        /// <summary>
        /// Method Selecionado
        /// </summary>
        /// <param name="b">Parameter b</param>
        public void Selecionado(bool b)
        {
            // Selecionado passes its flag b straight to the handler, and is ignored when no
            // handler is set.
            if ((this.m_SelecionadoDelegate != null))
            {
                this.m_SelecionadoDelegate(b);
            }
        }
        
        /// <summary>
        /// Method Change
        /// </summary>
        public void Change()
        {
            // This parameterless Change is separate from Selecionado; each has its own delegate
            // field, so attaching one handler does not attach the other.
            if ((this.m_ChangeDelegate != null))
            {
                this.m_ChangeDelegate();
            }
        }
        
        /// <summary>
        /// Method __prLocalizaOrgao_SinkHelper
        /// </summary>
        internal __prLocalizaOrgao_SinkHelper()
        {
            // Both delegates start null and are assigned independently.
            this.m_dwCookie = 0;
            this.m_SelecionadoDelegate = null;
            this.m_ChangeDelegate = null;
        }
    }
    
    /// <summary>
    /// Class __prValor_SinkHelper
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prValor_SinkHelper : EvraRia.__prValor
    {
        
        /// <summary>
        /// Field m_dwCookie
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Field m_ChangeDelegate
        /// </summary>
        public __prValor_ChangeEventHandler m_ChangeDelegate;
        
        /// <summary>
        /// Field m_KeyPressDelegate
        /// </summary>
        public __prValor_KeyPressEventHandler m_KeyPressDelegate;
        
        /// <summary>
        /// Field m_KeyDownDelegate
        /// </summary>
        public __prValor_KeyDownEventHandler m_KeyDownDelegate;
        
        /// <summary>
        /// Field m_ClickDelegate
        /// </summary>
        public __prValor_ClickEventHandler m_ClickDelegate;
        
        /// <summary>
        /// Method Change
        /// </summary>
        public void Change()
        {
            // Change, KeyPress, KeyDown and Click each check only their own delegate, so any mix
            // of attached handlers works.
            if ((this.m_ChangeDelegate != null))
            {
                this.m_ChangeDelegate();
            }
        }
        
        /// <summary>
        /// Method KeyPress
        /// </summary>
        /// <param name="b">Parameter b</param>
        public void KeyPress(ref short b)
        {
            if ((this.m_KeyPressDelegate != null))
            {
                // A handler may overwrite b, and the caller then sees the new value; with no
                // handler attached, b comes back unchanged.
                this.m_KeyPressDelegate(ref b);
            }
        }
        
        /// <summary>
        /// Method KeyDown
        /// </summary>
        /// <param name="b">Parameter b</param>
        /// <param name="c">Parameter c</param>
        public void KeyDown(ref short b, ref short c)
        {
            if ((this.m_KeyDownDelegate != null))
            {
                // Both b and c travel by reference, so values set by the handler reach the caller;
                // with no handler, both come back unchanged.
                this.m_KeyDownDelegate(ref b, ref c);
            }
        }
        
        /// <summary>
        /// Method Click
        /// </summary>
        public void Click()
        {
            // Click carries no arguments, so a handler cannot pass anything back to the caller.
            if ((this.m_ClickDelegate != null))
            {
                this.m_ClickDelegate();
            }
        }
        
        /// <summary>
        /// Method __prValor_SinkHelper
        /// </summary>
        internal __prValor_SinkHelper()
        {
            // Cookie zero with all four delegates null means every event on this helper is ignored
            // until a handler is set.
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_ClickDelegate = null;
        }
    }
}
