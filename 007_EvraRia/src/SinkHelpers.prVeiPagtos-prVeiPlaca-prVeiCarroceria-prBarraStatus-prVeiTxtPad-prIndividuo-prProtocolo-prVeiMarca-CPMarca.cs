#pragma warning disable 1591

namespace EvraRia
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None means no class interface is generated, so COM reaches this object
    /// only through the event interface it implements; FHidden keeps the type out of type library
    /// browsers.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiPagtos_SinkHelper : EvraRia.__prVeiPagtos
    {
        /// <summary>
        /// Starts at 0; nothing in these classes reads or changes it later, so code outside them
        /// must set and use it.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Internal, so only this assembly can create the helper; this helper has no delegates and
        /// forwards nothing.
        /// </summary>
        internal __prVeiPagtos_SinkHelper()
        {
            this.m_dwCookie = 0;
        }

    }
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiPlaca_SinkHelper : EvraRia.__prVeiPlaca
    {
        /// <summary>
        /// One delegate per event; null means no handler, which the event methods check before
        /// calling.
        /// </summary>
        public EvraRia.__prVeiPlaca_ChangeEventHandler m_ChangeDelegate;
        public EvraRia.__prVeiPlaca_KeyDownEventHandler m_KeyDownDelegate;
        public int m_dwCookie;

        public void Change()
        {
            // Without this check, an event with no handler would throw NullReferenceException back
            // into the COM call.
            if (this.m_ChangeDelegate != null)
            this.m_ChangeDelegate();
        }

        /// <summary>
        /// b and c are passed by reference, so a handler that changes them changes the caller's
        /// values too: setting b to 0 hands 0 back.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (this.m_KeyDownDelegate != null)
            this.m_KeyDownDelegate(ref b, ref c);
        }

        internal __prVeiPlaca_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
            this.m_KeyDownDelegate = null;
        }

    }
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prVeiCarroceria_SinkHelper : EvraRia.__prVeiCarroceria
    {
        public EvraRia.__prVeiCarroceria_ChangeEventHandler m_ChangeDelegate;
        public int m_dwCookie;

        /// <summary>
        /// The int argument reaches the handler unchanged.
        /// </summary>
        public void Change(int b)
        {
            if (this.m_ChangeDelegate != null)
            this.m_ChangeDelegate(b);
        }

        internal __prVeiCarroceria_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
        }

    }
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prBarraStatus_SinkHelper : EvraRia.__prBarraStatus
    {
        public int m_dwCookie;

        internal __prBarraStatus_SinkHelper()
        {
            this.m_dwCookie = 0;
        }

    }
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prVeiTxtPad_SinkHelper : EvraRia.__prVeiTxtPad
    {
        public EvraRia.__prVeiTxtPad_ChangeEventHandler m_ChangeDelegate;
        public EvraRia.__prVeiTxtPad_KeyPressEventHandler m_KeyPressDelegate;
        public int m_dwCookie;

        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            this.m_ChangeDelegate();
        }

        /// <summary>
        /// As with KeyDown, the handler can rewrite b and the new value goes back to the caller.
        /// </summary>
        public void KeyPress(ref short b)
        {
            if (this.m_KeyPressDelegate != null)
            this.m_KeyPressDelegate(ref b);
        }

        internal __prVeiTxtPad_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
            this.m_KeyPressDelegate = null;
        }

    }
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prIndividuo_SinkHelper : EvraRia.__prIndividuo
    {
        public int m_dwCookie;

        internal __prIndividuo_SinkHelper()
        {
            this.m_dwCookie = 0;
        }

    }
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __prProtocolo_SinkHelper : EvraRia.__prProtocolo
    {
        public EvraRia.__prProtocolo_ChangeEventHandler m_ChangeDelegate;
        public int m_dwCookie;

        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            this.m_ChangeDelegate();
        }

        internal __prProtocolo_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
        }

    }
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prVeiMarca_SinkHelper : EvraRia.__prVeiMarca
    {
        public EvraRia.__prVeiMarca_EntradaOKEventHandler m_EntradaOKDelegate;
        public int m_dwCookie;

        public void EntradaOK()
        {
            if (this.m_EntradaOKDelegate != null)
            this.m_EntradaOKDelegate();
        }

        internal __prVeiMarca_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_EntradaOKDelegate = null;
        }

    }
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class __CPMarca_SinkHelper : EvraRia.__CPMarca
    {
        public EvraRia.__CPMarca_RetornaEventHandler m_RetornaDelegate;
        public EvraRia.__CPMarca_CanceladoEventHandler m_CanceladoDelegate;
        public int m_dwCookie;

        /// <summary>
        /// Both arguments reach the handler as given; a null c is passed through without a check.
        /// </summary>
        public void Retorna(int b, string c)
        {
            if (this.m_RetornaDelegate != null)
            this.m_RetornaDelegate(b, c);
        }

        /// <summary>
        /// Carries no data and does nothing when no handler is set.
        /// </summary>
        public void Cancelado()
        {
            if (this.m_CanceladoDelegate != null)
            this.m_CanceladoDelegate();
        }

        /// <summary>
        /// Starts unconnected: the cookie is 0 and both handlers are cleared.
        /// </summary>
        internal __CPMarca_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_RetornaDelegate = null;
            this.m_CanceladoDelegate = null;
        }

    }
}
