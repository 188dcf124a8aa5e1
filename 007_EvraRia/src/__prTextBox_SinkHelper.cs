/*
 * Receives __prTextBox events and forwards each to its delegate field, so attaching a handler
 * means assigning that field. Assigning a field replaces the previous handler, and an event whose
 * field is null is ignored without error.
 */
namespace EvraRia
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterface 0 is ClassInterfaceType.None, so COM callers reach this class only through
    /// __prTextBox, and 0x10 marks the type hidden in a type library.
    /// </summary>
    [TypeLibType((short) 0x10), ClassInterface((short) 0)]
    public sealed class __prTextBox_SinkHelper : __prTextBox
    {
        public __prTextBox_ChangeEventHandler m_ChangeDelegate;
        public __prTextBox_ClickEventHandler m_ClickDelegate;
        public __prTextBox_DblClickEventHandler m_DblClickDelegate;
        public int m_dwCookie;
        public __prTextBox_KeyDownEventHandler m_KeyDownDelegate;
        public __prTextBox_KeyPressEventHandler m_KeyPressDelegate;
        public __prTextBox_KeyUpEventHandler m_KeyUpDelegate;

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

        public void DblClick()
        {
            if (this.m_DblClickDelegate != null)
            {
                this.m_DblClickDelegate();
            }
        }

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
        /// As with KeyDown, b and c are passed by reference, so changes the handler makes reach the
        /// caller.
        /// </summary>
        public void KeyUp(ref short b, ref short c)
        {
            if (this.m_KeyUpDelegate != null)
            {
                this.m_KeyUpDelegate(ref b, ref c);
            }
        }

        /// <summary>
        /// Resets m_dwCookie and all six delegates, so no event reaches a handler until its field
        /// is assigned.
        /// </summary>
        internal __prTextBox_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_KeyPressDelegate = null;
            this.m_ChangeDelegate = null;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_KeyUpDelegate = null;
        }
    }
}
