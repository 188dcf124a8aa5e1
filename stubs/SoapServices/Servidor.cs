// Stand-in for the penalty system's SOAP back end (the real one can't be had): this file listens
// on 127.0.0.1, reads each SOAP 1.1 request (document/literal wrapped, any SOAPAction), has
// Registros answer it and writes the reply or a fault; the log keeps every call.
using System;
using System.Configuration;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Xml;

namespace SoapServices
{
    public sealed class Servidor : IDisposable
    {
        const string Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        readonly HttpListener ouvinte = new HttpListener();

        public int Porta { get; private set; }

        /// <summary>The base address the clients' settings point at, e.g. http://127.0.0.1:8089/.</summary>
        public string EnderecoBase { get { return "http://127.0.0.1:" + Porta + "/"; } }

        /// <summary>
        /// Starts serving. porta 0 takes a free port; assemblies Nothing takes the setting
        /// "Assemblies" (in a test, the client assemblies already loaded serve as well).
        /// </summary>
        public static Servidor Inicia(int porta = -1, string[] assemblies = null, string arquivoDados = null, string arquivoLog = null)
        {
            Log.Arquivo = Caminho(arquivoLog ?? Configuracao("ArquivoLog", "SoapServices.log"));
            Contratos.Carrega((assemblies ?? Configuracao("Assemblies", "").Split(new[] { ';' }, StringSplitOptions.RemoveEmptyEntries)).Select(Caminho));
            Registros.Carrega(Caminho(arquivoDados ?? Configuracao("ArquivoDados", "Dados.xml")));
            if (porta < 0) porta = int.Parse(Configuracao("Porta", "8089"));
            if (porta == 0)
            {
                var livre = new TcpListener(IPAddress.Loopback, 0);
                livre.Start();
                porta = ((IPEndPoint)livre.LocalEndpoint).Port;
                livre.Stop();
            }
            var s = new Servidor { Porta = porta };
            s.ouvinte.Prefixes.Add(s.EnderecoBase);
            s.ouvinte.Start();
            new Thread(s.Escuta) { IsBackground = true }.Start();
            Log.Escreve("listening at " + s.EnderecoBase);
            return s;
        }

        static string Configuracao(string chave, string padrao)
        {
            return ConfigurationManager.AppSettings[chave] ?? padrao;
        }

        /// <summary>A path of the settings, taken from the folder of SoapServices.exe (where it was built or copied, not a test runner's shadow copy).</summary>
        static string Caminho(string caminho)
        {
            var pasta = Path.GetDirectoryName(new Uri(typeof(Servidor).Assembly.CodeBase).LocalPath);
            return Path.GetFullPath(Path.Combine(pasta, caminho.Replace('\\', '/')));
        }

        void Escuta()
        {
            while (ouvinte.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = ouvinte.GetContext(); }
                catch (Exception) { break; }
                ThreadPool.QueueUserWorkItem(_ => Atende(ctx));
            }
        }

        void Atende(HttpListenerContext ctx)
        {
            string resposta;
            try
            {
                if (ctx.Request.HttpMethod != "POST") throw new InvalidOperationException("only SOAP POST requests are served");
                // The whole body is read before it is parsed, so that no unread byte is left on the
                // connection.
                var corpo = new MemoryStream();
                ctx.Request.InputStream.CopyTo(corpo);
                corpo.Position = 0;
                resposta = Executa(ctx.Request.Url.AbsolutePath, corpo);
                ctx.Response.StatusCode = 200;
            }
            catch (Exception ex)
            {
                var erro = ex is System.Reflection.TargetInvocationException || ex is InvalidOperationException && ex.InnerException != null ? ex.InnerException : ex;
                Log.Escreve(ctx.Request.Url.AbsolutePath + ": fault: " + erro.Message);
                resposta = Falha(erro.Message);
                ctx.Response.StatusCode = 500;
            }
            try
            {
                var bytes = new UTF8Encoding(false).GetBytes(resposta);
                ctx.Response.ContentType = "text/xml; charset=utf-8";
                // One connection per call: Mono's listener can stall on a kept-alive connection.
                ctx.Response.KeepAlive = false;
                ctx.Response.ContentLength64 = bytes.Length;
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length);
                ctx.Response.Close();
            }
            catch (Exception ex) { Log.Escreve("reply not sent: " + ex.Message); }
        }

        /// <summary>Reads the body's wrapper element, runs the operation and writes its reply envelope.</summary>
        static string Executa(string caminho, Stream pedido)
        {
            using (var r = XmlReader.Create(pedido, new XmlReaderSettings { IgnoreWhitespace = true, IgnoreComments = true }))
            {
                r.MoveToContent();
                if (!r.ReadToDescendant("Body", Soap)) throw new InvalidOperationException("no SOAP 1.1 Body");
                r.Read();
                r.MoveToContent();
                if (r.NodeType != XmlNodeType.Element) throw new InvalidOperationException("empty SOAP Body");
                var op = Contratos.Busca(caminho, r.LocalName, r.NamespaceURI);
                if (op == null) throw new InvalidOperationException("no service at " + caminho + " has the operation {" + r.NamespaceURI + "}" + r.LocalName);
                var mensagem = op.SerializadorPedido.Deserialize(r);
                string feito;
                var retorno = Registros.Executa(op, mensagem, out feito);
                Log.Escreve(op.Servico + "." + op.Nome + ": " + feito);

                var sb = new StringBuilder();
                using (var w = XmlWriter.Create(sb, new XmlWriterSettings { OmitXmlDeclaration = true }))
                {
                    w.WriteStartElement("s", "Envelope", Soap);
                    w.WriteStartElement("s", "Body", Soap);
                    op.SerializadorResposta.Serialize(w, retorno);
                    w.WriteEndElement();
                    w.WriteEndElement();
                }
                return sb.ToString();
            }
        }

        static string Falha(string mensagem)
        {
            return "<s:Envelope xmlns:s=\"" + Soap + "\"><s:Body><s:Fault><faultcode>s:Server</faultcode><faultstring>"
                + System.Security.SecurityElement.Escape(mensagem ?? "") + "</faultstring></s:Fault></s:Body></s:Envelope>";
        }

        public void Dispose()
        {
            ouvinte.Close();
        }
    }

    /// <summary>Writes each line to the console and to the log file of the settings.</summary>
    public static class Log
    {
        public static string Arquivo;

        public static void Escreve(string linha)
        {
            linha = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + linha;
            lock (typeof(Log))
            {
                Console.WriteLine(linha);
                if (Arquivo != null) File.AppendAllText(Arquivo, linha + Environment.NewLine);
            }
        }
    }
}
