// Stand-in for the DNE address service: starts DneServidor and serves until the process is
// stopped. Arguments: [prefix, default http://127.0.0.1:18480/dne/] [address file, default
// dne.txt beside the program].
using System;
using System.IO;
using System.Threading;

namespace DneService
{
    public static class Program
    {
        public static void Main(string[] args)
        {
            string prefixo = args.Length > 0 ? args[0] : "http://127.0.0.1:18480/dne/";
            string arquivo = args.Length > 1 ? args[1] : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dne.txt");
            using (DneServidor servidor = new DneServidor(prefixo, arquivo))
            {
                servidor.Inicia();
                Console.WriteLine("DNE stand-in at " + prefixo + "controller.jsp");
                Thread.Sleep(Timeout.Infinite);
            }
        }
    }
}
