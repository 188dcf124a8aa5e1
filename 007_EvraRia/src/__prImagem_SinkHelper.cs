/*
 * Implements __prImagem with a single integer cookie, set to zero by a constructor callable only
 * inside this assembly.
 */
using ObveTra;
using stdole;
using System.CodeDom.Compiler;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __prImagem_SinkHelper : __prImagem
    {
        public int m_dwCookie;

        internal __prImagem_SinkHelper()
        {
            m_dwCookie = 0;
        }
    }
}
