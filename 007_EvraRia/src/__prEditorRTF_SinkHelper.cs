/*
 * Implements __prEditorRTF with nothing beyond a public integer cookie, which the
 * assembly-internal constructor sets to zero.
 */
using ObveTra;
using stdole;
using System.CodeDom.Compiler;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class __prEditorRTF_SinkHelper : __prEditorRTF
    {
        public int m_dwCookie;

        internal __prEditorRTF_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }
}
