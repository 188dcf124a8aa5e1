/*
 * Implements __prFrame, holding only an integer cookie that the internal constructor zeroes.
 */
using ObveTra;
using stdole;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prFrame_SinkHelper : __prFrame
    {
        public int m_dwCookie;

        internal __prFrame_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }
}
