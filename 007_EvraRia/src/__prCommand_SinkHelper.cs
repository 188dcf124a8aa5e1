/*
 * Forwards every call on the __prCommand interface to a matching public delegate field, so
 * handlers are attached by assigning those fields. A method whose field is null returns without
 * doing anything. All ref arguments pass straight through, so a handler's changes reach the
 * caller. Warning 1591, about missing XML doc comments, is turned off for this file and restored
 * at its end.
 */
#pragma warning disable 1591

namespace EvraRia
{

    /// <summary>
    /// ClassInterfaceType.None stops COM from generating a class interface, so COM clients reach
    /// this object only through the interfaces it implements; FHidden marks the type as hidden in a
    /// type library.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class __prCommand_SinkHelper : __prCommand
    {
        
        /// <summary>
        /// Assigning one of these fields replaces its handler, while combining delegates with +=
        /// would chain several handlers on one event.
        /// </summary>
        public __prCommand_ValidaClickEventHandler m_ValidaClickDelegate;
        
        public __prCommand_ClickEventHandler m_ClickDelegate;
        
        public __prCommand_KeyDownEventHandler m_KeyDownDelegate;
        
        public __prCommand_KeyPressEventHandler m_KeyPressDelegate;
        
        public __prCommand_KeyUpEventHandler m_KeyUpDelegate;
        
        public __prCommand_MouseDownEventHandler m_MouseDownDelegate;
        
        public __prCommand_MouseMoveEventHandler m_MouseMoveDelegate;
        
        public __prCommand_MouseUpEventHandler m_MouseUpDelegate;
        
        public int m_dwCookie;
        
        public void ValidaClick(ref bool b)
        {
            if ((m_ValidaClickDelegate != null))
            {
                // Because b is passed by ref, a handler that sets it changes the value the caller
                // sees once ValidaClick returns.
                m_ValidaClickDelegate(ref b);
            }
        }
        
        public void Click()
        {
            if ((m_ClickDelegate != null))
            {
                m_ClickDelegate();
            }
        }
        
        public void KeyDown(ref short b, ref short c)
        {
            if ((m_KeyDownDelegate != null))
            {
                m_KeyDownDelegate(ref b, ref c);
            }
        }
        
        public void KeyPress(ref short b)
        {
            if ((m_KeyPressDelegate != null))
            {
                m_KeyPressDelegate(ref b);
            }
        }
        
        public void KeyUp(ref short b, ref short c)
        {
            if ((m_KeyUpDelegate != null))
            {
                m_KeyUpDelegate(ref b, ref c);
            }
        }
        
        /// <summary>
        /// MouseDown, MouseMove and MouseUp share this four-argument shape and forward all four
        /// values by ref without change.
        /// </summary>
        public void MouseDown(ref short b, ref short c, ref float d, ref float e)
        {
            if ((m_MouseDownDelegate != null))
            {
                m_MouseDownDelegate(ref b, ref c, ref d, ref e);
            }
        }
        
        public void MouseMove(ref short b, ref short c, ref float d, ref float e)
        {
            if ((m_MouseMoveDelegate != null))
            {
                m_MouseMoveDelegate(ref b, ref c, ref d, ref e);
            }
        }
        
        public void MouseUp(ref short b, ref short c, ref float d, ref float e)
        {
            if ((m_MouseUpDelegate != null))
            {
                m_MouseUpDelegate(ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// Being internal, the constructor can only be called from this assembly; it starts the
        /// cookie at zero and every delegate at null, so no event fires until a field is set.
        /// </summary>
        internal __prCommand_SinkHelper()
        {
            m_dwCookie = 0;
            m_ValidaClickDelegate = null;
            m_ClickDelegate = null;
            m_KeyDownDelegate = null;
            m_KeyPressDelegate = null;
            m_KeyUpDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseUpDelegate = null;
        }
    }
}
#pragma warning restore 1591
