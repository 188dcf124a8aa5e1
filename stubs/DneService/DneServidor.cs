// Stand-in for the DNE address service (controller.jsp) that 003_TeltalixServiceDne's
// LogradouroRemoteService calls: an HTTP server on loopback answering
// GET controller.jsp?action=...&key=...&<parameters> from the address file dne.txt, in the reply
// format the client reads: <ajax><valor><![CDATA[json]]></valor></ajax>, the JSON objects
// carrying the service's "class" type tag as last member.
// Actions: buscaporcep (cep), pesquisa and pesquisafonetica (logradouro, localidade, uf, numero),
// buscapaisporsigla (sigla), buscapaispornome (nome), buscaufporsigla (sigla),
// buscaufpornome (nomeuf).
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Web.Script.Serialization;

namespace DneService
{
    public class DneServidor : IDisposable
    {
        private const string TagLogradouro = "com.teltalix.dne.ed.LogradouroED";
        private const string TagPais = "com.teltalix.dne.ed.PaisED";
        private const string TagUf = "com.teltalix.dne.ed.UfED";

        private readonly List<string[]> logradouros = new List<string[]>();
        private readonly List<string[]> paises = new List<string[]>();
        private readonly List<string[]> ufs = new List<string[]>();
        private readonly HttpListener ouvinte = new HttpListener();
        private Thread atendimento;

        // prefixo: e.g. http://127.0.0.1:18480/dne/ ; arquivo: the address file (dne.txt).
        public DneServidor(string prefixo, string arquivo)
        {
            foreach (string linha in File.ReadAllLines(arquivo, Encoding.UTF8))
            {
                if (linha.Length == 0 || linha[0] == '#') continue;
                string[] campos = linha.Split('\t');
                switch (campos[0])
                {
                    case "L": logradouros.Add(campos.Skip(1).ToArray()); break;
                    case "P": paises.Add(campos.Skip(1).ToArray()); break;
                    case "U": ufs.Add(campos.Skip(1).ToArray()); break;
                }
            }
            ouvinte.Prefixes.Add(prefixo);
        }

        public void Inicia()
        {
            ouvinte.Start();
            atendimento = new Thread(Atende) { IsBackground = true };
            atendimento.Start();
        }

        public void Dispose()
        {
            ouvinte.Close();
        }

        private void Atende()
        {
            while (ouvinte.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = ouvinte.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                catch (InvalidOperationException) { return; }
                try { Responde(ctx); }
                catch (Exception ex) { Console.Error.WriteLine(ex); }
            }
        }

        private void Responde(HttpListenerContext ctx)
        {
            NameValueCollection q = System.Web.HttpUtility.ParseQueryString(ctx.Request.Url.Query, Encoding.UTF8);
            string json = null;
            int estado = 200;
            if (string.IsNullOrEmpty(q["key"])) estado = 403;
            else json = Executa(q["action"] ?? "", q);
            if (json == null && estado == 200) estado = 400;

            byte[] corpo = Encoding.UTF8.GetBytes(estado == 200
                ? "<?xml version=\"1.0\" encoding=\"UTF-8\"?><ajax><valor><![CDATA[" + json + "]]></valor></ajax>"
                : (estado == 403 ? "key ausente" : "action desconhecida"));
            ctx.Response.StatusCode = estado;
            ctx.Response.ContentType = estado == 200 ? "text/xml; charset=UTF-8" : "text/plain; charset=UTF-8";
            ctx.Response.ContentLength64 = corpo.Length;
            ctx.Response.OutputStream.Write(corpo, 0, corpo.Length);
            ctx.Response.Close();
        }

        // The JSON text of the reply, or null for an unknown action.
        private string Executa(string acao, NameValueCollection q)
        {
            switch (acao)
            {
                case "buscaporcep":
                    string cep = SoDigitos(q["cep"]);
                    return Json(logradouros.Where(l => l[7] == cep).Select(l => Logradouro(l, 0)).FirstOrDefault());
                case "pesquisa":
                    return Json(PesquisaLogradouro(q, Normaliza));
                case "pesquisafonetica":
                    return Json(PesquisaLogradouro(q, Fonetica));
                case "buscapaisporsigla":
                    string sigla = (q["sigla"] ?? "").Trim().ToUpperInvariant();
                    return Json(paises.Where(p => p[0] == sigla || p[1] == sigla).Select(Pais).FirstOrDefault());
                case "buscapaispornome":
                    string nome = Normaliza(q["nome"]);
                    return Json(paises.Where(p => nome.Length > 0 && p.Skip(2).Any(n => Normaliza(n).Contains(nome))).Select(Pais).ToList());
                case "buscaufporsigla":
                    string uf = (q["sigla"] ?? "").Trim().ToUpperInvariant();
                    return Json(ufs.Where(u => u[0] == uf).Select(Uf).FirstOrDefault());
                case "buscaufpornome":
                    string nomeUf = Normaliza(q["nomeuf"]);
                    return Json(ufs.Where(u => nomeUf.Length > 0 && Normaliza(u[1]).Contains(nomeUf)).Select(Uf).ToList());
                default:
                    return null;
            }
        }

        // Streets of the town and state whose name holds the searched one (compared through
        // chave), and, for a number above 0, whose stretch and side hold that number.
        private List<Dictionary<string, object>> PesquisaLogradouro(NameValueCollection q, Func<string, string> chave)
        {
            string uf = (q["uf"] ?? "").Trim().ToUpperInvariant();
            string localidade = Normaliza(q["localidade"]);
            string logradouro = chave(q["logradouro"]);
            int numero;
            int.TryParse(q["numero"], out numero);

            return logradouros.Where(l =>
                    l[0] == uf && Normaliza(l[1]) == localidade && logradouro.Length > 0 &&
                    (chave(l[5]).Contains(logradouro) || chave(Extenso(l)).Contains(logradouro)) &&
                    NoTrecho(l, numero))
                .Select(l => Logradouro(l, numero)).ToList();
        }

        private static bool NoTrecho(string[] l, int numero)
        {
            if (numero <= 0) return true;
            int ini = int.Parse(l[8]), fim = int.Parse(l[9]);
            if (ini > 0 && numero < ini) return false;
            if (fim > 0 && numero > fim) return false;
            if (l[10] == "P") return numero % 2 == 0;
            if (l[10] == "I") return numero % 2 == 1;
            return true;
        }

        private static string Extenso(string[] l)
        {
            return string.Join(" ", new[] { l[2], l[3], l[4], l[5] }.Where(s => s.Length > 0));
        }

        private static Dictionary<string, object> Logradouro(string[] l, int numero)
        {
            return new Dictionary<string, object> {
                { "bairro", l[11] }, { "cep", l[7] }, { "idParidade", l[10] }, { "infoAdicional", l.Length > 12 ? l[12] : "" },
                { "localidade", l[1] }, { "logradouro", l[5] }, { "logradouroECT", l[6] }, { "logradouroExtenso", Extenso(l) },
                { "nro", numero }, { "nroFimTrecho", int.Parse(l[9]) }, { "nroIniTrecho", int.Parse(l[8]) },
                { "preposicaoLogradouro", l[4] }, { "tipoLogradouro", l[2] }, { "tituloLogradouro", l[3] }, { "uf", l[0] },
                { "class", TagLogradouro } };
        }

        private static Dictionary<string, object> Pais(string[] p)
        {
            return new Dictionary<string, object> {
                { "nomeFR", p[4] }, { "nomeIN", p[3] }, { "nomePO", p[2] }, { "sigla2", p[0] }, { "sigla3", p[1] }, { "class", TagPais } };
        }

        private static Dictionary<string, object> Uf(string[] u)
        {
            return new Dictionary<string, object> { { "nome", u[1] }, { "sigla", u[0] }, { "class", TagUf } };
        }

        private static string Json(object valor)
        {
            return new JavaScriptSerializer().Serialize(valor);
        }

        private static string SoDigitos(string s)
        {
            return new string((s ?? "").Where(char.IsDigit).ToArray());
        }

        // Upper case, no accents, single spaces.
        private static string Normaliza(string s)
        {
            StringBuilder sb = new StringBuilder();
            foreach (char c in (s ?? "").Normalize(NormalizationForm.FormD))
                if (CharUnicodeInfo.GetUnicodeCategory(c) != UnicodeCategory.NonSpacingMark) sb.Append(c);
            return string.Join(" ", sb.ToString().ToUpperInvariant().Split(new[] { ' ', '\t' }, StringSplitOptions.RemoveEmptyEntries));
        }

        // Phonetic key of Portuguese spelling: letters that sound alike get one letter, silent H
        // and doubled letters go. "Luiz Antonio" and "Luís Antônio" give the same key.
        private static string Fonetica(string s)
        {
            string t = Normaliza(s);
            string[,] regras = {
                { "PH", "F" }, { "TH", "T" }, { "CH", "X" }, { "SH", "X" }, { "LH", "LI" }, { "NH", "NI" },
                { "QU", "K" }, { "GUE", "GE" }, { "GUI", "GI" }, { "CE", "SE" }, { "CI", "SI" }, { "GE", "JE" }, { "GI", "JI" },
                { "Y", "I" }, { "W", "V" }, { "Z", "S" }, { "C", "K" }, { "Q", "K" }, { "H", "" }, { " ", "" } };
            for (int i = 0; i < regras.GetLength(0); i++) t = t.Replace(regras[i, 0], regras[i, 1]);
            StringBuilder sb = new StringBuilder();
            foreach (char c in t)
                if (sb.Length == 0 || sb[sb.Length - 1] != c) sb.Append(c);
            return sb.ToString();
        }
    }
}
