// Stand-in for the penalty system's SOAP back end (the real one can't be had): the console
// program. `mono SoapServices.exe [port]` serves until Ctrl+C or until it is killed.
using System;
using System.Threading;

namespace SoapServices
{
    static class Program
    {
        static void Main(string[] args)
        {
            using (Servidor.Inicia(args.Length > 0 ? int.Parse(args[0]) : -1))
            {
                var fim = new ManualResetEvent(false);
                Console.CancelKeyPress += (o, e) => { e.Cancel = true; fim.Set(); };
                fim.WaitOne();
            }
        }
    }
}
