// Stand-in for ZenreNix.GCIDIV (ProgId ZenreNix.GCIDIV): the gateway to the mainframe
// (VELTADEX470). No mainframe is reached from here: the reply is a loopback, in the gateway's
// reply form: return code 0001 (done), continuation flag 0 (no more), then the message sent.
namespace ComServers
{
    using System.Runtime.InteropServices;

    [ProgId("ZenreNix.GCIDIV"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class GCIDIV : ZenreNix.GCIDIV
    {
        public string EnvRecDadosCli(string Sistema, string Servico, string Programa, string Transacao, string Cliente, string Matricula, string Senha, string Mensagem, string EndIPCliente, int TimeOut, byte Cont)
        {
            return "0001" + "0" + Mensagem;
        }
    }
}
