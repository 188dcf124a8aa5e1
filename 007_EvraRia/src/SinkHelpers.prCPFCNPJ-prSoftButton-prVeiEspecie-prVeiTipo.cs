/*
 * Four sealed classes each implement an event interface and relay every incoming event call to a
 * matching delegate field, doing nothing when that field is null. The internal constructors leave
 * every delegate null and the cookie zero, so handlers must be assigned to the public fields
 * afterwards before any event reaches them.
 */
namespace EvraRia
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None stops COM from generating a class interface, so callers reach the
    /// object only through the implemented event interface, and FHidden hides it in the type
    /// library.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prCPFCNPJ_SinkHelper : __prCPFCNPJ
    {
        public int m_dwCookie;
        public __prCPFCNPJ_ChangeEventHandler m_ChangeDelegate;
        public __prCPFCNPJ_KeyDownEventHandler m_KeyDownDelegate;
        public __prCPFCNPJ_KeyPressEventHandler m_KeyPressDelegate;
        public __prCPFCNPJ_ClickEventHandler m_ClickDelegate;

        internal __prCPFCNPJ_SinkHelper()
        {
            m_dwCookie = 0;
            m_ChangeDelegate = null;
            m_KeyDownDelegate = null;
            m_KeyPressDelegate = null;
            m_ClickDelegate = null;
        }

        public void Change()
        {
            if (m_ChangeDelegate != null)
            {
                m_ChangeDelegate();
            }
        }

        /// <summary>
        /// Both values go to the handler by reference, so any change it makes is seen by whoever
        /// raised the event; with no handler they come back unchanged.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (m_KeyDownDelegate != null)
            {
                m_KeyDownDelegate(ref b, ref c);
            }
        }

        /// <summary>
        /// As with KeyDown, a handler may rewrite b in place and the caller sees the new value.
        /// </summary>
        public void KeyPress(ref short b)
        {
            if (m_KeyPressDelegate != null)
            {
                m_KeyPressDelegate(ref b);
            }
        }

        public void Click()
        {
            if (m_ClickDelegate != null)
            {
                m_ClickDelegate();
            }
        }
    }

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prSoftButton_SinkHelper : __prSoftButton
    {
        public int m_dwCookie;
        public __prSoftButton_ClickEventHandler m_ClickDelegate;

        internal __prSoftButton_SinkHelper()
        {
            m_dwCookie = 0;
            m_ClickDelegate = null;
        }

        public void Click()
        {
            if (m_ClickDelegate != null)
            {
                m_ClickDelegate();
            }
        }
    }

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiEspecie_SinkHelper : __prVeiEspecie
    {
        public int m_dwCookie;
        public __prVeiEspecie_ChangeEventHandler m_ChangeDelegate;

        internal __prVeiEspecie_SinkHelper()
        {
            m_dwCookie = 0;
            m_ChangeDelegate = null;
        }

        /// <summary>
        /// The integer is handed on unchanged; without a handler the event is dropped.
        /// </summary>
        public void Change(int b)
        {
            if (m_ChangeDelegate != null)
            {
                m_ChangeDelegate(b);
            }
        }
    }

    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiTipo_SinkHelper : __prVeiTipo
    {
        public int m_dwCookie;
        public __prVeiTipo_ChangeEventHandler m_ChangeDelegate;

        internal __prVeiTipo_SinkHelper()
        {
            m_dwCookie = 0;
            m_ChangeDelegate = null;
        }

        /// <summary>
        /// Same relay as __prVeiEspecie_SinkHelper.Change: b reaches the handler as given, or the
        /// call is ignored.
        /// </summary>
        public void Change(int b)
        {
            if (m_ChangeDelegate != null)
            {
                m_ChangeDelegate(b);
            }
        }
    }
}
