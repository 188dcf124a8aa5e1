using System;
using System.Runtime.InteropServices;
using System.Threading;


namespace ZenreNix
{
internal sealed partial class _IGCIDIVEvents_EventProvider
{
    // Releases the connection point, if one was found; Dispose calls it. _IGCIDIVEvents declares
    // no event, so no sink is ever advised on it.
    public void Finalize()
    {
        Monitor.Enter(this);
        try
        {
            if (m_ConnectionPoint != null)
            {
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
        catch (Exception)
        {
        }
        finally
        {
            Monitor.Exit(this);
        }
    }
} // class _IGCIDIVEvents_EventProvider
} // namespace ZenreNix
