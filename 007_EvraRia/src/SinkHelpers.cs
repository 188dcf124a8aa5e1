/*
 * Each sealed class implements one event interface and forwards every call on it to a matching
 * public delegate field, one field per event method. A caller assigns the delegates it wants, and
 * methods whose delegate is still null return without doing anything, so events with no handler
 * are dropped. Arguments passed by ref go straight through to the delegate, so any value the
 * handler writes back reaches the original caller. The two attributes on each class stop COM from
 * exposing a separate class interface and hide the type in type library listings.
 */
namespace EvraRia
{
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prVeiCategoria_SinkHelper : __prVeiCategoria
    {
        /// <summary>
        /// Starts at zero, and no method in these classes reads or writes it; it is simply carried
        /// on the instance alongside the delegates.
        /// </summary>
        public int m_dwCookie = 0;
        /// <summary>
        /// One delegate field per event, so assigning a new handler replaces the previous one
        /// unless the caller combines delegates itself.
        /// </summary>
        public __prVeiCategoria_ChangeEventHandler m_ChangeDelegate = null;

        /// <summary>
        /// Internal, so only code in this assembly can create the helper.
        /// </summary>
        internal __prVeiCategoria_SinkHelper()
        {
        }

        public void Change(int b)
        {
            // A null delegate means no handler is attached, and the call returns quietly instead
            // of throwing NullReferenceException.
            if (this.m_ChangeDelegate != null)
            {
                // The integer is passed by value, so changes the handler makes to it don't reach
                // the raiser.
                this.m_ChangeDelegate(b);
            }
        }
    }

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __ucTipoLancamento_SinkHelper : __ucTipoLancamento
    {
        public int m_dwCookie = 0;
        public __ucTipoLancamento_ClickEventHandler m_ClickDelegate = null;

        internal __ucTipoLancamento_SinkHelper()
        {
        }

        /// <summary>
        /// The method has no parameters, so the handler learns only that the event happened.
        /// </summary>
        public void Click()
        {
            if (this.m_ClickDelegate != null)
            {
                this.m_ClickDelegate();
            }
        }
    }

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prVeiCor_SinkHelper : __prVeiCor
    {
        public int m_dwCookie = 0;
        public __prVeiCor_ChangeEventHandler m_ChangeDelegate = null;

        internal __prVeiCor_SinkHelper()
        {
        }

        public void Change(int b)
        {
            if (this.m_ChangeDelegate != null)
            {
                this.m_ChangeDelegate(b);
            }
        }
    }

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prUF_SinkHelper : __prUF
    {
        public int m_dwCookie = 0;
        public __prUF_ChangeEventHandler m_ChangeDelegate = null;
        public __prUF_KeyDownEventHandler m_KeyDownDelegate = null;

        internal __prUF_SinkHelper()
        {
        }

        /// <summary>
        /// Unlike the Change methods above, this one takes no argument, matching its own interface.
        /// </summary>
        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            {
                this.m_ChangeDelegate();
            }
        }

        /// <summary>
        /// Both shorts are ref: if the handler assigns b = 0, the caller sees 0 in its own variable
        /// after the call returns.
        /// </summary>
        public void KeyDown(ref short b, ref short c)
        {
            if (this.m_KeyDownDelegate != null)
            {
                this.m_KeyDownDelegate(ref b, ref c);
            }
        }
    }

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prCombo_SinkHelper : __prCombo
    {
        public int m_dwCookie = 0;
        /// <summary>
        /// Fifteen independent delegate slots, one per interface method; each can be set or left
        /// null without affecting the others.
        /// </summary>
        public __prCombo_ClickEventHandler m_ClickDelegate = null;
        public __prCombo_DblClickEventHandler m_DblClickDelegate = null;
        public __prCombo_KeyDownEventHandler m_KeyDownDelegate = null;
        public __prCombo_KeyPressEventHandler m_KeyPressDelegate = null;
        public __prCombo_KeyUpEventHandler m_KeyUpDelegate = null;
        public __prCombo_MouseDownEventHandler m_MouseDownDelegate = null;
        public __prCombo_MouseMoveEventHandler m_MouseMoveDelegate = null;
        public __prCombo_MouseUpEventHandler m_MouseUpDelegate = null;
        public __prCombo_ObtemTrataBDEventHandler m_ObtemTrataBDDelegate = null;
        public __prCombo_ChangeEventHandler m_ChangeDelegate = null;
        public __prCombo_DropDownEventHandler m_DropDownDelegate = null;
        public __prCombo_ShowEventHandler m_ShowDelegate = null;
        public __prCombo_ResizeEventHandler m_ResizeDelegate = null;
        public __prCombo_PaintEventHandler m_PaintDelegate = null;
        public __prCombo_HideEventHandler m_HideDelegate = null;

        internal __prCombo_SinkHelper()
        {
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

        public void KeyUp(ref short b, ref short c)
        {
            if (this.m_KeyUpDelegate != null)
            {
                this.m_KeyUpDelegate(ref b, ref c);
            }
        }

        /// <summary>
        /// Two shorts and two floats go through by ref in the same order, and whatever the handler
        /// writes to any of them is what the raiser reads back.
        /// </summary>
        public void MouseDown(ref short b, ref short c, ref float d, ref float e)
        {
            if (this.m_MouseDownDelegate != null)
            {
                this.m_MouseDownDelegate(ref b, ref c, ref d, ref e);
            }
        }

        public void MouseMove(ref short b, ref short c, ref float d, ref float e)
        {
            if (this.m_MouseMoveDelegate != null)
            {
                this.m_MouseMoveDelegate(ref b, ref c, ref d, ref e);
            }
        }

        public void MouseUp(ref short b, ref short c, ref float d, ref float e)
        {
            if (this.m_MouseUpDelegate != null)
            {
                this.m_MouseUpDelegate(ref b, ref c, ref d, ref e);
            }
        }

        /// <summary>
        /// Because b is a ref object, the handler may swap in a different object or null, and the
        /// raiser receives that replacement.
        /// </summary>
        public void ObtemTrataBD(ref object b)
        {
            if (this.m_ObtemTrataBDDelegate != null)
            {
                this.m_ObtemTrataBDDelegate(ref b);
            }
        }

        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            {
                this.m_ChangeDelegate();
            }
        }

        public void DropDown()
        {
            if (this.m_DropDownDelegate != null)
            {
                this.m_DropDownDelegate();
            }
        }

        public void Show()
        {
            if (this.m_ShowDelegate != null)
            {
                this.m_ShowDelegate();
            }
        }

        public void Resize()
        {
            if (this.m_ResizeDelegate != null)
            {
                this.m_ResizeDelegate();
            }
        }

        public void Paint()
        {
            if (this.m_PaintDelegate != null)
            {
                this.m_PaintDelegate();
            }
        }

        /// <summary>
        /// Like every forwarder here it returns void, so a handler can only send data back through
        /// ref parameters.
        /// </summary>
        public void Hide()
        {
            if (this.m_HideDelegate != null)
            {
                this.m_HideDelegate();
            }
        }
    }
}
