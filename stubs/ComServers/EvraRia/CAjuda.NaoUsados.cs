// Stand-in for EvraRia.CAjuda: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CAjuda
    {
        string EvraRia._CAjuda.get_Arquivo() { throw Membro.NaoUsado(); }
        void EvraRia._CAjuda.set_Arquivo(ref string p0) { throw Membro.NaoUsado(); }
        string EvraRia._CAjuda.get_Diretorio() { throw Membro.NaoUsado(); }
        void EvraRia._CAjuda.set_Diretorio(ref string p0) { throw Membro.NaoUsado(); }
    }
}
