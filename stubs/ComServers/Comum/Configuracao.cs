// Stand-in support: reads ComServers.settings.xml, the settings file that ships beside this
// assembly (operator, sector, client, environment, credentialed systems, granted tools, folders).
namespace ComServers
{
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Xml.Linq;

    internal sealed class Configuracao
    {
        internal const string NomeArquivo = "ComServers.settings.xml";

        private static Configuracao moAtual;

        internal string Operador { get; private set; }
        internal string NomeOperador { get; private set; }
        internal string Setor { get; private set; }
        internal string Cliente { get; private set; }
        internal string Ambiente { get; private set; }
        internal string Municipio { get; private set; }
        internal bool TeltalixLogado { get; private set; }
        internal bool CalmetecLogado { get; private set; }
        internal bool DetranLogado { get; private set; }
        internal string PastaRaiz { get; private set; }
        internal List<string> Credenciados { get; private set; }
        internal List<string[]> Permissoes { get; private set; }

        /// <summary>
        /// The settings, read once from the file beside the assembly.
        /// </summary>
        internal static Configuracao Atual
        {
            get
            {
                if (moAtual == null)
                {
                    moAtual = Le(Path.Combine(PastaAssembly, NomeArquivo));
                }
                return moAtual;
            }
        }

        /// <summary>
        /// The folder the assembly was loaded from (its CodeBase, which a shadow copy keeps), where
        /// its files ship.
        /// </summary>
        internal static string PastaAssembly
        {
            get { return Path.GetDirectoryName(new Uri(typeof(Configuracao).Assembly.CodeBase).LocalPath); }
        }

        private static Configuracao Le(string sArquivo)
        {
            if (!File.Exists(sArquivo))
            {
                throw new FileNotFoundException("Arquivo de configuração dos componentes não encontrado: " + sArquivo, sArquivo);
            }
            XElement oRaiz = XDocument.Load(sArquivo).Root;
            XElement oLogon = oRaiz.Element("Logon") ?? new XElement("Logon");
            Configuracao oCfg = new Configuracao();
            oCfg.Operador = Atributo(oLogon, "operador");
            oCfg.NomeOperador = Atributo(oLogon, "nome");
            oCfg.Setor = Atributo(oLogon, "setor");
            oCfg.Cliente = Atributo(oLogon, "cliente");
            oCfg.Ambiente = Atributo(oLogon, "ambiente");
            oCfg.Municipio = Atributo(oLogon, "municipio");
            oCfg.TeltalixLogado = Atributo(oLogon, "teltalix") == "true";
            oCfg.CalmetecLogado = Atributo(oLogon, "calmetec") == "true";
            oCfg.DetranLogado = Atributo(oLogon, "detran") == "true";
            oCfg.PastaRaiz = Atributo(oRaiz.Element("Pastas") ?? new XElement("Pastas"), "raiz");
            oCfg.Credenciados = oRaiz.Elements("Credenciados").Elements("Sistema").Select(e => e.Value.Trim()).ToList();
            oCfg.Permissoes = oRaiz.Elements("Permissoes").Elements("Permissao")
                .Select(e => new[] { Atributo(e, "window"), Atributo(e, "transacao"), Atributo(e, "funcao") }).ToList();
            return oCfg;
        }

        private static string Atributo(XElement oElem, string sNome)
        {
            XAttribute oAtrib = oElem.Attribute(sNome);
            return oAtrib == null ? "" : oAtrib.Value.Trim();
        }

        /// <summary>
        /// True when a granted tool covers the window, transaction and function (names compared
        /// without case; * grants any; an empty function asks for the transaction only).
        /// </summary>
        internal bool PossuiPermissao(string sWindow, string sTransacao, string sFuncao)
        {
            return Permissoes.Any(p => Cobre(p[0], sWindow) && Cobre(p[1], sTransacao) && (sFuncao == null || sFuncao == "" || Cobre(p[2], sFuncao)));
        }

        private static bool Cobre(string sConcedido, string sPedido)
        {
            return sConcedido == "*" || string.Equals(sConcedido, (sPedido ?? "").Trim(), StringComparison.OrdinalIgnoreCase);
        }
    }
}
