/*
 * Forwards the four __prMask callbacks (Change, KeyPress, KeyDown and Click) to delegates kept in
 * public fields, one per callback. Each method checks its field for null first, so a callback with
 * no delegate assigned does nothing. The internal constructor clears the cookie and every
 * delegate, so handlers must be assigned to the fields after creation.
 */
using ObveTra;
using stdole;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prMask_SinkHelper : __prMask
    {
        public __prMask_ChangeEventHandler m_ChangeDelegate;
        public __prMask_KeyPressEventHandler m_KeyPressDelegate;
        public __prMask_KeyDownEventHandler m_KeyDownDelegate;
        public __prMask_ClickEventHandler m_ClickDelegate;
        public int m_dwCookie;

        public void Change()
        {
            if (m_ChangeDelegate != null)
            { 
                m_ChangeDelegate();
                return;
            }
        }

        /// <summary>
        /// b is passed by ref, so a value the delegate writes into it reaches whoever called
        /// KeyPress.
        /// </summary>
        public void KeyPress(ref short b)
        {
            if (m_KeyPressDelegate != null)
            { 
                m_KeyPressDelegate(ref b);
                return;
            }
        }

        /// <summary>
        /// Both shorts go by ref, so changes the delegate makes to them flow back to the caller.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (m_KeyDownDelegate != null)
            { 
                m_KeyDownDelegate(ref b, ref c);
                return;
            }
        }

        public void Click()
        {
            if (m_ClickDelegate != null)
            { 
                m_ClickDelegate();
                return;
            }
        }

        internal __prMask_SinkHelper()
        {
            m_dwCookie = 0;
            m_ChangeDelegate = null;
            m_KeyPressDelegate = null;
            m_KeyDownDelegate = null;
            m_ClickDelegate = null;
        }
    }
}
