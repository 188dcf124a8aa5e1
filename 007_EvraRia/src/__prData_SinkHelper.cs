/*
 * Receives __prData events and forwards each to the matching public delegate field. Whoever holds
 * the sink assigns those fields, and each event method invokes its field only when it is set, so
 * events with no handler are dropped.
 */
namespace EvraRia
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ClassInterface((short) 0), TypeLibType((short) 0x10)]
    public sealed class __prData_SinkHelper : __prData
    {
        public __prData_ChangeEventHandler m_ChangeDelegate;
        public __prData_ClickEventHandler m_ClickDelegate;
        /// <summary>
        /// The constructor sets this to 0, and nothing else in this class reads or changes it.
        /// </summary>
        public int m_dwCookie;
        public __prData_InvalidEventHandler m_InvalidDelegate;
        public __prData_KeyDownEventHandler m_KeyDownDelegate;
        public __prData_KeyPressEventHandler m_KeyPressDelegate;

        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            {
                this.m_ChangeDelegate();
            }
        }

        public void Click()
        {
            if (this.m_ClickDelegate != null)
            {
                this.m_ClickDelegate();
            }
        }

        public void Invalid()
        {
            if (this.m_InvalidDelegate != null)
            {
                this.m_InvalidDelegate();
            }
        }

        /// <summary>
        /// Both arguments are passed by reference, so any values the handler writes to b or c flow
        /// back to whoever raised KeyDown.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (this.m_KeyDownDelegate != null)
            {
                this.m_KeyDownDelegate(ref b, ref c);
            }
        }

        public void KeyPress(ref short b)
        {
            if (this.m_KeyPressDelegate != null)
            {
                this.m_KeyPressDelegate(ref b);
            }
        }

        /// <summary>
        /// Only code in this assembly can create a sink, and each one starts with every delegate
        /// null.
        /// </summary>
        internal __prData_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_ClickDelegate = null;
            this.m_InvalidDelegate = null;
        }
    }
}
