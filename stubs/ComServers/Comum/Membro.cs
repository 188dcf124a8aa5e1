// Stand-in support: what a member of an interop interface that no caller of the program uses
// does in the stand-ins (C# asks for every member of an interface a class implements).
namespace ComServers
{
    using System;

    internal static class Membro
    {
        internal static Exception NaoUsado()
        {
            return new NotImplementedException("Membro do componente COM que o programa não usa (stand-in de stubs/ComServers).");
        }
    }
}
