/*
 * Forwards the Change and KeyDown callbacks of __prVeiChassi to delegates held in public fields.
 * When a field is null, the matching method returns without doing anything. The internal
 * constructor zeroes the cookie and clears both fields.
 */
using ObveTra;
using stdole;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prVeiChassi_SinkHelper : __prVeiChassi
    {
        public __prVeiChassi_ChangeEventHandler m_ChangeDelegate;
        public __prVeiChassi_KeyDownEventHandler m_KeyDownDelegate;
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
        /// Both arguments are passed by ref, so values the delegate changes are seen by the caller.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (m_KeyDownDelegate != null)
            { 
                m_KeyDownDelegate(ref b, ref c);
                return;
            }
        }

        internal __prVeiChassi_SinkHelper()
        {
            m_dwCookie = 0;
            m_ChangeDelegate = null;
            m_KeyDownDelegate = null;
        }
    }
}
