// Stand-in for the penalty system's SOAP back end (the real one can't be had): this file keeps
// the records of each service in memory and answers an operation by its verb, from what the
// client sent and what was stored before; a document reply (pdfED) is a PDF made of a record.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Xml;
using System.Xml.Linq;
using System.Xml.Serialization;

namespace SoapServices
{
    /// <summary>A stored record: the XML of an ED (element names without namespace) and its XML type name.</summary>
    public sealed class Registro
    {
        public string Tipo;
        public XElement Dados;
    }

    public static class Registros
    {
        static readonly Dictionary<string, List<Registro>> porServico = new Dictionary<string, List<Registro>>(StringComparer.OrdinalIgnoreCase);
        static readonly XNamespace xsi = "http://www.w3.org/2001/XMLSchema-instance";

        /// <summary>Session, paging and audit parts an ED carries: never a filter.</summary>
        static readonly HashSet<string> ignorados = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "dadosSessao", "sessionED", "controlePropriedades", "controle", "propsLista", "propListaED", "propriedadesLista", "controlePropriedadesOrg" };

        /// <summary>Loads the data file: &lt;dados&gt;&lt;servico nome="GpnSetor"&gt;&lt;setorED&gt;…fields…&lt;/setorED&gt;…</summary>
        public static void Carrega(string arquivo)
        {
            lock (porServico) porServico.Clear();
            if (!File.Exists(arquivo)) { Log.Escreve("data file not found: " + arquivo); return; }
            int n = 0;
            foreach (var s in XDocument.Load(arquivo).Root.Elements("servico"))
                foreach (var r in s.Elements())
                {
                    Lista((string)s.Attribute("nome")).Add(new Registro { Tipo = r.Name.LocalName, Dados = Limpa(r) });
                    n++;
                }
            Log.Escreve(string.Format("{0}: {1} records", arquivo, n));
        }

        static List<Registro> Lista(string servico)
        {
            List<Registro> l;
            if (!porServico.TryGetValue(servico, out l)) porServico[servico] = l = new List<Registro>();
            return l;
        }

        /// <summary>
        /// Answers one request; returns the reply message and tells the log what was done. An array
        /// of EDs sent with no ED beside (lancaNotificacao48Horas(notificacaoEntregaCnhED(), …)) is
        /// answered element by element, each as if sent alone (item), the reply the last one's;
        /// comoVerbo answers it under another verb (…OuInclui: inclui).
        /// </summary>
        public static object Executa(Operacao op, object pedido, out string feito, object item = null, string comoVerbo = null)
        {
            var membros = Operacao.Membros(op.TipoPedido);
            object ed = null, segundo = null;
            Type edTipo = null;
            Array itens = null;
            var valores = new List<string>();
            foreach (var m in membros)
            {
                var v = Valor(m, pedido);
                if (v == null) continue;
                if (Simples(v.GetType())) { var s = Texto(v); if (!Vazio(s)) valores.Add(s); }
                else if (ignorados.Contains(NomeXml(TipoDe(m)))) continue;
                else if (v.GetType().IsArray)
                {
                    if (itens != null || Simples(v.GetType().GetElementType())) continue;
                    itens = (Array)v;
                    if (item != null && ed == null) { ed = item; edTipo = TipoDe(m).GetElementType(); }
                }
                else if (ed == null) { ed = v; edTipo = TipoDe(m); }
                else if (segundo == null) segundo = v;
            }
            if (ed == null && itens != null && itens.Length > 0 && !new[] { "lista", "valida", "prepara" }.Contains(comoVerbo ?? Verbo(op.Nome)))
            {
                object ultima = null;
                var feitos = new List<string>();
                foreach (var elemento in itens)
                {
                    string f;
                    ultima = Executa(op, pedido, out f, elemento, comoVerbo);
                    feitos.Add(f);
                }
                feito = string.Join("; ", feitos);
                return ultima;
            }
            // A plain value beside an ED is an option of the operation (obtemDocumentoArmazenado(ed, True)), no criterion.
            var opcoes = valores.ToList();
            if (ed != null) valores.Clear();

            var resposta = Activator.CreateInstance(op.TipoResposta);
            var retorno = Operacao.Membros(op.TipoResposta).FirstOrDefault();
            var tipoRetorno = retorno == null ? null : TipoDe(retorno);
            object resultado = null;
            var verbo = comoVerbo ?? Verbo(op.Nome);
            // A verb that names a flag of the ED (bloqueia: indBloqueado, see Bandeira) stores it as executa… does.
            var desliga = false;
            var bandeira = verbo == "" && ed != null ? Bandeira(op.Nome, ed.GetType(), out desliga) : null;
            if (bandeira != null)
            {
                var v = Texto(Valor(bandeira, ed));
                Atribui(bandeira, ed, TipoDe(bandeira) == typeof(string) ? (desliga ? "N" : Vazio(v) ? "S" : v) : (object)(desliga ? 0m : Vazio(v) ? 1m : decimal.Parse(v, CultureInfo.InvariantCulture)));
                verbo = "executa";
            }
            // An operation the setting "Efeitos" names (incluiAuto: indSituacao=4) changes the records with the ED's key (see Efeito).
            var efeito = ed == null ? null : Efeito(op.Nome);
            if (efeito != null) verbo = "efeito";
            // associa… keeps the association its reply names (associarTexto(textoED): a textoTipoDocED),
            // made of the ED sent: the fields they share by name, and the ED in the field of its type.
            // It is a new record, or with its key given the one it changes.
            if (verbo == "associa" && ed != null && tipoRetorno != null && !Simples(tipoRetorno) && !tipoRetorno.IsArray && !tipoRetorno.IsInstanceOfType(ed))
            {
                var enviado = ParaXml(ed);
                var campos = Campos(tipoRetorno).ToList();
                var associacao = new XElement("r",
                    enviado.Elements().Where(e => !e.HasElements && campos.Any(c => NomeXml(c) == e.Name.LocalName && Simples(TipoDe(c)))),
                    campos.Where(c => TipoDe(c) == ed.GetType()).Select(c => new XElement(NomeXml(c), enviado.Elements())));
                ed = DeXml(associacao, tipoRetorno);
                edTipo = tipoRetorno;
                var chave = Chave(tipoRetorno);
                verbo = chave != null && !Vazio(Texto(Valor(chave, ed))) ? "executa" : "inclui";
            }
            lock (porServico)
            {
                // A new record is kept by the service of its kind (see Dono).
                var lista = Lista(ed != null && (verbo == "inclui" || Verbo(op.Nome) == "associa") ? Dono(op.Servico, edTipo) : op.Servico);
                Registro guardado = null;
                if (verbo == "inclui" && ed != null)
                {
                    guardado = Novo(ed, edTipo, lista);
                    var chave = Chave(ed.GetType());
                    Junta(guardado.Dados, edTipo, op.Servico);
                    lista.Add(guardado);
                    feito = "stored " + Mostra(guardado);
                    resultado = Converte(new[] { guardado }, tipoRetorno, chave == null ? null : Valor(chave, ed));
                }
                else if (verbo == "altera" && ed != null)
                {
                    Audita(ed, false);
                    guardado = new Registro { Tipo = NomeXml(edTipo), Dados = ParaXml(ed) };
                    var i = lista.FindIndex(r => MesmaChave(r, ed));
                    // The fields the ED does not carry (ativo not sent) stay as stored, as the back end keeps the columns not sent.
                    if (i >= 0) Conserva(guardado.Dados, lista[i].Dados);
                    if (i >= 0) lista[i] = guardado; else lista.Add(guardado);
                    feito = (i >= 0 ? "replaced " : "stored ") + Mostra(guardado);
                    resultado = Converte(new[] { guardado }, tipoRetorno, null);
                }
                else if (verbo == "desativa" && ed != null)
                {
                    // The records of its kind are in the service of its kind where the one called holds
                    // none (cancelaProcessoPenalidadeManual(processoPenalidadeED): GpnProcessoPenalidade).
                    if (!lista.Any(r => DoTipo(r, edTipo))) lista = Lista(Dono(op.Servico, edTipo));
                    // A cancela… with no key selects by the ED's other fields (see Selecionados); one
                    // that selects nothing is a fault.
                    var cancela = op.Nome.StartsWith("cancela");
                    var achados = cancela ? Selecionados(lista, ed, edTipo) : lista.Where(r => MesmaChave(r, ed)).ToList();
                    if (cancela && achados.Count == 0) throw new InvalidOperationException(op.Nome + ": no " + NomeXml(edTipo) + " matches " + Mostra(ParaXml(ed)));
                    feito = achados.Count == 0 ? "no record with the key of " + Mostra(ParaXml(ed)) : Desativa(lista, achados, ed, op.Nome);
                    resultado = Converte(achados, tipoRetorno, null);
                }
                else if (verbo == "executa" && ed != null)
                {
                    // Stored as sent: its fields sent replace those of the record with its key, or it is added.
                    Audita(ed, false);
                    var i = lista.FindIndex(r => MesmaChave(r, ed));
                    if (i >= 0) Mescla(lista[i].Dados, ParaXml(ed)); else lista.Add(new Registro { Tipo = NomeXml(edTipo), Dados = ParaXml(ed) });
                    guardado = lista[i >= 0 ? i : lista.Count - 1];
                    // A flag turned off (0) is an empty value, which Mescla does not copy.
                    if (bandeira != null) Define(guardado.Dados, NomeXml(bandeira), Texto(Valor(bandeira, ed)));
                    if (op.Nome.StartsWith("lanca")) Lanca(guardado.Dados, edTipo, op.Nome, opcoes.Contains("true"));
                    feito = (i >= 0 ? "updated " : "stored ") + Mostra(guardado) + Repassa(ed, guardado) + Aninhado(ed, op.Servico);
                    // A text reply tells what was done: the operation, then the record's lines.
                    var linhas = new[] { op.Nome + ": " + guardado.Tipo }.Concat(Linhas(guardado.Dados)).ToArray();
                    resultado = tipoRetorno == typeof(string) ? (object)string.Join(Environment.NewLine, linhas) : tipoRetorno == typeof(string[]) ? linhas : Converte(new[] { guardado }, tipoRetorno, null);
                }
                else if (verbo == "efeito")
                {
                    // An ED sent with its key empty (editalArqPublicacaoED) acts through the EDs it holds (its editais).
                    var chave = Chave(ed.GetType());
                    var eds = chave != null && !Vazio(Texto(Valor(chave, ed))) ? new[] { ed } : Campos(ed.GetType()).Where(c => TipoDe(c).IsArray && !Simples(TipoDe(c).GetElementType()))
                        .SelectMany(c => ((Array)Valor(c, ed) ?? new object[0]).Cast<object>()).Where(e => e != null).ToArray();
                    var n = eds.Sum(e => lista.Select(r => new { r.Dados, Tipo = TipoDoNome(r.Tipo, e.GetType()) }).Where(r => r.Tipo != null).Sum(r => Efeito(efeito, e, r.Dados, r.Tipo, null, null)));
                    if (n == 0) throw new InvalidOperationException("Registro não encontrado: " + Mostra(ParaXml(ed)));
                    feito = "set " + string.Join(" ", efeito.Select(c => c.Key + "=" + c.Value)) + " on " + n + " record(s) with the key of " + Mostra(ParaXml(ed));
                    // The reply is the ED sent, with the fields named set as on its records.
                    var efeituado = ParaXml(ed);
                    if (eds.Length == 1 && eds[0] == ed) Efeito(efeito, ed, efeituado, ed.GetType(), null, null);
                    resultado = tipoRetorno != null && tipoRetorno.IsInstanceOfType(ed) ? DeXml(efeituado, tipoRetorno) : null;
                }
                else if (verbo == "lista" || verbo == "valida")
                {
                    var filtro = ed == null ? null : ParaXml(ed);
                    // A search "Por" the ED's own kind (obtemDocumentoArmazenadoPorEdital(editalED)) asks for the
                    // records of that one: those holding its key.
                    var chavePor = ed != null && op.Nome.EndsWith("Por" + Especie(ed.GetType())) ? Chave(ed.GetType()) : null;
                    if (chavePor != null && !Vazio(Texto(Valor(chavePor, ed)))) filtro = new XElement("r", filtro.Element(NomeXml(chavePor)));
                    // The criteria the setting "Criterios" adds to the operation's search (see Criterios).
                    if (filtro != null) Criterios(op.Nome, filtro);
                    // The records of the kind the reply lists (a document is made of a record of any
                    // kind), each matched on the fields its own type has.
                    var tipoLista = Documento(tipoRetorno) ? null : TipoListado(tipoRetorno, lista, ed);
                    // A search by an ED of the kind listed, in a service that holds none of that kind, reads
                    // the records of the service of its kind (andamentoProcessoED: GpnAndamentoProcesso).
                    if (tipoLista != null && ed != null && NomeXml(ed.GetType()) == NomeXml(tipoLista) && !lista.Any(r => DoTipo(r, tipoLista)))
                        lista = Lista(Dono(op.Servico, tipoLista));
                    // A consulta… that carries the record's own key answers that record (frmEnderecoAlternativo
                    // sends the whole row, with the driver's name copied in).
                    var chaveEd = ed == null || tipoLista == null || NomeXml(ed.GetType()) != NomeXml(tipoLista) ? null : Chave(ed.GetType());
                    var porChave = op.Nome.StartsWith("consulta") && chaveEd != null && !Vazio(Texto(Valor(chaveEd, ed)));
                    var achados = lista.Where(r => porChave ? MesmaChave(r, ed) : (tipoLista == null || DoTipo(r, tipoLista))
                        && (filtro == null || Casa(filtro, r.Dados, tipoLista == null ? null : TipoDoRegistro(r, tipoLista)))
                        && valores.All(v => TemValor(r.Dados, v, op.Nome))
                        && (filtro == null || !op.Nome.EndsWith("OuInclui") || Mesmo(filtro, r.Dados, TipoDoRegistro(r, tipoLista)))).ToList();
                    // …OuInclui stores the ED when nothing matches (consultaCadastradaOuInclui of a penalty).
                    if (achados.Count == 0 && ed != null && op.Nome.EndsWith("OuInclui")) return Executa(op, pedido, out feito, item, "inclui");
                    resultado = Documento(tipoRetorno) ? (achados.Count == 0 ? null : Pdf(achados[0], tipoRetorno)) : Converte(achados, tipoRetorno, null, lista, ed);
                    // valida… answers with the record the ED names, or else with the ED sent.
                    if (resultado == null && verbo == "valida" && tipoRetorno != null && tipoRetorno.IsInstanceOfType(ed)) resultado = ed;
                    // A whole-number reply is computed from the records found (see Achou).
                    if (resultado == null && Inteiro(tipoRetorno)) resultado = Achou(op, achados.Count, tipoRetorno);
                    var n = resultado == null ? 0 : resultado is Array || Inteiro(tipoRetorno) || ListaPropria(tipoRetorno, lista, ed) != null ? achados.Count : 1;
                    feito = "returned " + n + " record(s) for " + (filtro == null ? "" : Mostra(filtro)) + string.Join(" ", valores)
                        + (Inteiro(tipoRetorno) ? ", answered " + Texto(resultado) : "")
                        + (achados.Count == 0 ? "" : ": " + string.Join(" ", achados.Take(5).Select(Mostra)) + (achados.Count > 5 ? " …" : ""));
                }
                else if (verbo == "documenta" && ed != null)
                {
                    // geraDoc…/geraRel… make a stored document of the records of the ED's kind it selects
                    // (geraDocJulgamento(julgamentoED): the case's judgments), read in the service of
                    // their kind where the one called holds none; selecting none is a fault.
                    if (!lista.Any(r => DoTipo(r, edTipo))) lista = Lista(Dono(op.Servico, edTipo));
                    var filtro = ParaXml(ed);
                    var achados = lista.Where(r => DoTipo(r, edTipo) && Casa(filtro, r.Dados, TipoDoRegistro(r, edTipo))).ToList();
                    if (achados.Count == 0) throw new InvalidOperationException(op.Nome + ": no " + NomeXml(edTipo) + " matches " + Mostra(filtro));
                    guardado = Documenta(achados, op.Servico);
                    feito = "made the document of " + achados.Count + " record(s): " + string.Join(" ", achados.Take(5).Select(Mostra)) + "; kept as " + Mostra(guardado) + Listado(guardado, achados);
                }
                else if (verbo == "prepara" && ed != null)
                {
                    var linhas = Linhas(ParaXml(ed)).ToArray();
                    resultado = tipoRetorno == typeof(string) ? (object)string.Join(Environment.NewLine, linhas) : tipoRetorno == typeof(string[]) ? linhas : null;
                    feito = "prepared " + linhas.Length + " line(s) of " + Mostra(ParaXml(ed));
                }
                else if (verbo == "adiciona" && ed != null && segundo != null && tipoRetorno != null && tipoRetorno.IsInstanceOfType(ed))
                {
                    resultado = Adiciona(ed, segundo);
                    feito = "added " + segundo.GetType().Name + " to " + Mostra(ParaXml(ed));
                }
                else feito = Documento(tipoRetorno) && ed != null ? "made the document of " + Mostra(ParaXml(ed)) : "empty reply";
                // A document (pdfED) asked for is made of the record stored, or else of the ED sent.
                if (Documento(tipoRetorno) && verbo != "lista" && ed != null)
                {
                    if ((verbo == "inclui" || verbo == "altera") && guardado != null) feito += Arquiva(guardado, ed.GetType(), op.Servico);
                    resultado = Pdf(guardado ?? new Registro { Tipo = NomeXml(edTipo), Dados = ParaXml(ed) }, tipoRetorno);
                    if (guardado != null) feito += "; made its document";
                }
            }
            if (retorno != null && resultado != null) Atribui(retorno, resposta, resultado);
            return resposta;
        }

        /// <summary>
        /// Stamps the audit part of an ED stored (its controlePropriedades, as the back end keeps
        /// it): the time of the inclusion and of the last change.
        /// </summary>
        static void Audita(object ed, bool inclusao)
        {
            var m = Campos(ed.GetType()).FirstOrDefault(c => c.Name == "controlePropriedades");
            if (m == null) return;
            var ctr = Valor(m, ed) ?? Activator.CreateInstance(TipoDe(m));
            foreach (var nome in inclusao ? new[] { "ctrDthInc", "ctrDthAtu" } : new[] { "ctrDthAtu" })
            {
                var campo = Campos(ctr.GetType()).FirstOrDefault(c => c.Name == nome);
                if (campo != null) Atribui(campo, ctr, DateTime.Now);
            }
            Atribui(m, ed, ctr);
        }

        /// <summary>
        /// What the back end fills in an ED it stores: with no indAtivo/ativo/vigente sent it is active (in force); an
        /// empty situation (cod…Situac…) is the first, 1; an empty formatted code (codXFormatado) is
        /// made of its seqX (the next one when empty) and anoX (this year when empty): "00001-2024".
        /// </summary>
        static void Completa(object ed, List<Registro> lista)
        {
            var campos = Campos(ed.GetType()).Where(m => Simples(TipoDe(m))).ToList();
            var xml = ParaXml(ed);
            Func<MemberInfo, string> valor = m => (string)xml.Element(NomeXml(m));
            foreach (var m in campos.Where(c => (c.Name == "indAtivo" || c.Name == "ativo" || c.Name == "vigente") && string.IsNullOrWhiteSpace(valor(c))))
                Atribui(m, ed, TipoDe(m) == typeof(string) ? "S" : TipoDe(m) == typeof(bool) ? (object)true : 1m);
            foreach (var m in campos.Where(c => c.Name.StartsWith("cod") && c.Name.Contains("Situac") && TipoDe(c) != typeof(string) && Vazio(valor(c))))
                Atribui(m, ed, 1m);
            foreach (var f in campos.Where(c => c.Name.StartsWith("cod") && c.Name.EndsWith("Formatado") && TipoDe(c) == typeof(string) && Vazio(valor(c))))
            {
                var x = f.Name.Substring(3, f.Name.Length - 3 - "Formatado".Length);
                var seq = campos.FirstOrDefault(c => c.Name == "seq" + x);
                var ano = campos.FirstOrDefault(c => c.Name == "ano" + x);
                if (seq == null || ano == null) continue;
                if (Vazio(valor(seq)))
                    Atribui(seq, ed, lista.Where(r => DoTipo(r, ed.GetType())).Select(r => Numero((string)r.Dados.Element(seq.Name))).DefaultIfEmpty(0).Max() + 1);
                if (Vazio(valor(ano))) Atribui(ano, ed, (decimal)DateTime.Now.Year);
                Atribui(f, ed, Texto(Valor(seq, ed)).PadLeft(5, '0') + "-" + Texto(Valor(ano, ed)));
            }
        }

        /// <summary>A new record of an ED: completed (see Completa), with the next key where it has none, and its audit part.</summary>
        static Registro Novo(object ed, Type tipo, List<Registro> lista)
        {
            Completa(ed, lista);
            var chave = Chave(ed.GetType());
            if (chave != null && Vazio(Texto(Valor(chave, ed))))
            {
                var nomeChave = NomeXml(chave);
                Atribui(chave, ed, lista.Where(r => r.Tipo == NomeXml(tipo)).Select(r => Numero((string)r.Dados.Element(nomeChave))).DefaultIfEmpty(0).Max() + 1);
            }
            Audita(ed, true);
            return new Registro { Tipo = NomeXml(tipo), Dados = ParaXml(ed) };
        }

        /// <summary>
        /// The fields of an ED named after the operation's verb: a word of their name begins with
        /// the verb's stem (lanca: tipoLancamento, dataLancamentoNotificacao).
        /// </summary>
        static List<MemberInfo> DoVerbo(Type tipo, string op)
        {
            var radical = new string(op.TakeWhile(char.IsLower).ToArray()).TrimEnd('a', 'e', 'i', 'o');
            return Campos(tipo).Where(c => Simples(TipoDe(c)) && System.Text.RegularExpressions.Regex.Matches(NomeXml(c), "[A-Z][^A-Z]*").Cast<System.Text.RegularExpressions.Match>()
                .Any(p => radical.Length >= 3 && p.Value.StartsWith(radical, StringComparison.OrdinalIgnoreCase))).ToList();
        }

        /// <summary>
        /// The records a cancellation selects: the one with the ED's key or, with its key empty,
        /// those of its kind that hold the ED's other filled fields with the same values (a nested
        /// ED alike, see Casa); a field a record does not hold (the motive nroIntMotCancJulg,
        /// observacao) is no criterion for it but what the cancellation records (see Desativa).
        /// </summary>
        static List<Registro> Selecionados(List<Registro> lista, object ed, Type tipo)
        {
            var chave = Chave(ed.GetType());
            if (chave != null && !Vazio(Texto(Valor(chave, ed)))) return lista.Where(r => MesmaChave(r, ed)).ToList();
            var enviado = ParaXml(ed);
            return lista.Where(r =>
            {
                var filtro = new XElement("r", enviado.Elements().Where(e => !ignorados.Contains(e.Name.LocalName) && !SemValor(e) && (e.HasElements || r.Dados.Element(e.Name) != null)));
                return DoTipo(r, tipo) && filtro.HasElements && Casa(filtro, r.Dados, TipoDoRegistro(r, tipo));
            }).ToList();
        }

        /// <summary>
        /// Marks the records inactive where they have the flag (indAtivo "N", ativo 0), removes them
        /// otherwise; exclui… always removes them, and cancela… keeps a record without the flag,
        /// marked cancelled (see Cancelado). A record cancelled takes the fields sent that it did
        /// not hold (its motive). Tells what was done.
        /// </summary>
        static string Desativa(List<Registro> lista, IList<Registro> achados, object ed, string op)
        {
            var feito = "";
            var enviado = ParaXml(ed);
            foreach (var r in achados)
            {
                var ativo = op.StartsWith("exclui") ? null : r.Dados.Element("indAtivo") ?? r.Dados.Element("ativo");
                var marcado = ativo == null && op.StartsWith("cancela") && Cancelado(r, ed.GetType());
                if (ativo != null) ativo.Value = ativo.Name.LocalName == "ativo" ? "0" : "N";
                else if (!marcado) lista.Remove(r);
                if (op.StartsWith("cancela") && (ativo != null || marcado))
                    Mescla(r.Dados, new XElement("r", enviado.Elements().Where(e => !ignorados.Contains(e.Name.LocalName) && r.Dados.Element(e.Name) == null)));
                feito += (ativo == null && !marcado ? "removed " : "marked ") + Mostra(r) + " ";
            }
            return feito;
        }

        /// <summary>
        /// lanca… dates what it records: its date named after it (dataLancamentoNotificacao) is now.
        /// With a true beside the EDs (frmLancamentoNotificacaoPessoal's flag, the Cancelamento
        /// screen) it undoes it: the fields named after it (tipoLancamento and that date) are emptied.
        /// </summary>
        static void Lanca(XElement dados, Type tipo, string op, bool desfaz)
        {
            foreach (var m in DoVerbo(tipo, op))
            {
                if (desfaz) dados.Elements(NomeXml(m)).Remove();
                else if ((Nullable.GetUnderlyingType(TipoDe(m)) ?? TipoDe(m)) == typeof(DateTime) && !System.Text.RegularExpressions.Regex.IsMatch(m.Name, "(Inicial|Inicio|Ini|Final|Fim)$"))
                    Define(dados, NomeXml(m), Texto(DateTime.Now));
            }
        }

        /// <summary>
        /// An executed operation keeps the nested ED its event names also under its own kind, in
        /// the service of its kind: the first word of its event (an enum value, codigoEventoEnum
        /// JULGAMENTO_DEFESA) that begins the kind of a nested ED sent (its julgamentoED;
        /// INCLUSAO_PROCESSO: its processoPenalidadeManualED). Its fields replace those of the record
        /// with its key, or with no key it is a new record (see Novo), with the nested EDs its
        /// fields name (see Junta: a new manual case's penaCnhResultante). An event of a cancellation
        /// (CANCELAMENTO_JULGAMENTO_DEFESA) cancels the records it selects instead (see Selecionados).
        /// </summary>
        static string Aninhado(object ed, string servico)
        {
            var enviado = ParaXml(ed);
            var palavras = Campos(ed.GetType()).Where(c => (Nullable.GetUnderlyingType(TipoDe(c)) ?? TipoDe(c)).IsEnum)
                .Select(c => (string)enviado.Element(NomeXml(c))).Where(v => !string.IsNullOrEmpty(v)).SelectMany(v => v.Split('_')).ToList();
            var aninhados = Campos(ed.GetType()).Where(c => !Simples(TipoDe(c)) && !TipoDe(c).IsArray && enviado.Element(NomeXml(c)) != null && !SemValor(enviado.Element(NomeXml(c)))).ToList();
            var cancela = palavras.Count > 0 && Verbo(palavras[0].ToLowerInvariant()) == "desativa" ? palavras[0].ToLowerInvariant() : null;
            foreach (var palavra in palavras)
            {
                var nomeados = aninhados.Where(c => string.Equals(System.Text.RegularExpressions.Regex.Match(Especie(TipoDe(c)), "^[A-Z][^A-Z]*").Value, palavra, StringComparison.OrdinalIgnoreCase)).ToList();
                if (nomeados.Count == 0) continue;
                var feito = "";
                foreach (var c in nomeados)
                {
                    var sub = Valor(c, ed);
                    var tipo = TipoDe(c);
                    var lista = Lista(Dono(servico, tipo));
                    if (cancela != null)
                    {
                        var achados = Selecionados(lista, sub, tipo);
                        if (achados.Count > 0) feito += "; cancelled its " + NomeXml(tipo) + ": " + Desativa(lista, achados, sub, cancela).Trim();
                        continue;
                    }
                    var i = lista.FindIndex(r => MesmaChave(r, sub));
                    var chave = Chave(tipo);
                    if (i >= 0) Refaz(lista[i].Dados, ParaXml(sub), tipo, servico);
                    else if (chave == null || Vazio(Texto(Valor(chave, sub))))
                    {
                        // A new record, as inclui… keeps it: the nested EDs it was sent without are those its fields name (see Junta).
                        var novo = Novo(sub, tipo, lista);
                        Junta(novo.Dados, tipo, servico);
                        lista.Add(novo);
                    }
                    else continue;
                    feito += "; kept its " + NomeXml(tipo) + " as " + Mostra(lista[i >= 0 ? i : lista.Count - 1]);
                }
                return feito;
            }
            return "";
        }

        /// <summary>
        /// The fields sent replace the record's (see Mescla); a nested ED sent empty is for the back
        /// end to fill (penaCnhResultante beside a new nroIntPenaCnh, ucAdministrativa's Editar), and
        /// so is one whose key the change gives the record another value of (Editar's nroIntVara:
        /// its documentoExternoED's varaED), in the nested EDs too: the stored one gives way to the
        /// record the fields name (see Junta).
        /// </summary>
        static void Refaz(XElement guardado, XElement enviado, Type tipo, string servico, XElement antes = null)
        {
            if (antes == null) { antes = new XElement(guardado); Mescla(guardado, enviado); }
            var aninhados = Campos(tipo).Where(c => !Simples(TipoDe(c)) && !TipoDe(c).IsArray && !ignorados.Contains(NomeXml(c))).ToList();
            foreach (var c in aninhados.Where(c => guardado.Elements(NomeXml(c)).Count() == 1 && enviado.Elements(NomeXml(c)).Count() == 1))
                Refaz(guardado.Element(NomeXml(c)), enviado.Element(NomeXml(c)), TipoDe(c), servico, antes.Element(NomeXml(c)) ?? new XElement("r"));
            var vazios = aninhados.Where(c => (enviado.Element(NomeXml(c)) != null && SemValor(enviado.Element(NomeXml(c))))
                || (Chave(TipoDe(c)) != null && (string)antes.Element(NomeXml(Chave(TipoDe(c)))) != (string)guardado.Element(NomeXml(Chave(TipoDe(c)))))).Select(NomeXml).ToList();
            if (vazios.Count == 0) return;
            guardado.Elements().Where(e => vazios.Contains(e.Name.LocalName)).Remove();
            Junta(guardado, tipo, servico, vazios);
        }

        /// <summary>
        /// Marks a record without an active flag cancelled, keeping it: its cancellation date
        /// (dthCancel…) is now, and its situation takes the code the setting "Cancelado" gives
        /// ("codGddSituacOfi=3"). False when its type has neither.
        /// </summary>
        static bool Cancelado(Registro r, Type tipo)
        {
            var marcado = false;
            foreach (var m in Campos(tipo).Where(c => c.Name.StartsWith("dthCancel") && (Nullable.GetUnderlyingType(TipoDe(c)) ?? TipoDe(c)) == typeof(DateTime)))
            {
                Define(r.Dados, NomeXml(m), Texto(DateTime.Now));
                marcado = true;
            }
            foreach (var par in Pares("Cancelado"))
                if (Campos(tipo).Any(c => NomeXml(c) == par.Key))
                {
                    Define(r.Dados, par.Key, par.Value);
                    marcado = true;
                }
            return marcado;
        }

        /// <summary>
        /// A record stored or altered with its document (gera, altera of a letter) keeps it as the
        /// back end does: as a documentoArmazenadoED of the documents' service beside its own
        /// (GpnDocumentoArmazenado beside GpnOficio) holding the document's text, whose number the
        /// record takes; the document a record already names takes its new text.
        /// </summary>
        static string Arquiva(Registro r, Type tipo, string servico)
        {
            var campo = Campos(tipo).FirstOrDefault(m => m.Name == "nroIntDocArmazenado");
            var nome = r.Tipo.EndsWith("ED") ? r.Tipo.Substring(0, r.Tipo.Length - 2) : r.Tipo;
            if (campo == null || !servico.EndsWith(nome, StringComparison.OrdinalIgnoreCase)) return "";
            var docs = Lista(servico.Substring(0, servico.Length - nome.Length) + "DocumentoArmazenado");
            var texto = (string)r.Dados.Element("texto");
            if (string.IsNullOrWhiteSpace(texto)) texto = string.Join("\n", Linhas(r.Dados));
            var n = Numero((string)r.Dados.Element(campo.Name));
            var doc = n == 0 ? null : docs.FirstOrDefault(d => d.Tipo == "documentoArmazenadoED" && Numero((string)d.Dados.Element("nroIntDocArmazenado")) == n);
            if (doc != null)
            {
                Define(doc.Dados, "texto", texto);
                return "; refiled its document, documentoArmazenadoED " + n;
            }
            doc = Guarda(docs, texto);
            Define(r.Dados, campo.Name, (string)doc.Dados.Element("nroIntDocArmazenado"));
            return "; kept its document as " + Mostra(doc);
        }

        /// <summary>Stores a documentoArmazenadoED holding texto, with the next number, in the documents' service docs.</summary>
        static Registro Guarda(List<Registro> docs, string texto)
        {
            var n = docs.Where(d => d.Tipo == "documentoArmazenadoED").Select(d => Numero((string)d.Dados.Element("nroIntDocArmazenado"))).DefaultIfEmpty(0).Max() + 1;
            var doc = new Registro { Tipo = "documentoArmazenadoED", Dados = new XElement("documentoArmazenadoED", new XElement("dthInclusao", Texto(DateTime.Now)),
                new XElement("nroIntDocArmazenado", n), new XElement("texto", texto)) };
            docs.Add(doc);
            return doc;
        }

        /// <summary>
        /// The document geraDoc…/geraRel… make of the records selected: a documentoArmazenadoED of
        /// the documents' service beside the one called (GpnDocumentoArmazenado beside GpnJulgamento
        /// or GpnQuantitativoGPT) whose text is each record's lines, a blank line between records.
        /// </summary>
        static Registro Documenta(IList<Registro> achados, string servico)
        {
            return Guarda(Lista(Dono(servico, "DocumentoArmazenado")), string.Join("\n\n", achados.Select(r => string.Join("\n", Linhas(r.Dados)))));
        }

        /// <summary>
        /// A document made of the records of a case (their codProcessoPenalidade) is listed among the
        /// case's documents, the steps that hold one (frmListaDocumentos): the case's current step
        /// (indAtual S), kept alone or inside another record, takes its number.
        /// </summary>
        static string Listado(Registro doc, IList<Registro> achados)
        {
            var casos = achados.SelectMany(r => r.Dados.DescendantsAndSelf().Elements("codProcessoPenalidade")).Select(e => e.Value).Where(v => !Vazio(v)).Distinct().ToList();
            var passos = porServico.Values.SelectMany(l => l).SelectMany(r => r.Dados.DescendantsAndSelf())
                .Where(e => (string)e.Element("indAtual") == "S" && e.Element("codProcessoPenalidade") != null && casos.Any(c => Igual(c, e.Element("codProcessoPenalidade").Value))).ToList();
            foreach (var e in passos) Define(e, "nroIntDocArmazenado", (string)doc.Dados.Element("nroIntDocArmazenado"));
            return passos.Count == 0 ? "" : "; listed on the current step of case " + string.Join(", ", casos) + " (" + passos.Count + " record(s))";
        }

        /// <summary>
        /// The fields an operation sets, as the setting "Efeitos" (or another of its form, chave) gives them:
        /// "operação:campo=valor,campo=valor;…" (incluiAuto:indSituacao=4,qtdAitAval=+1). Nothing when it names none.
        /// </summary>
        static List<KeyValuePair<string, string>> Efeito(string op, string chave = "Efeitos")
        {
            foreach (var e in (System.Configuration.ConfigurationManager.AppSettings[chave] ?? "").Split(';'))
            {
                var partes = e.Split(':');
                if (partes.Length == 2 && partes[0].Trim() == op)
                    return partes[1].Split(',').Select(c => c.Split('=')).Where(c => c.Length == 2).Select(c => new KeyValuePair<string, string>(c[0].Trim(), c[1].Trim())).ToList();
            }
            return null;
        }

        /// <summary>
        /// Adds to a search's filter the criteria the setting "Criterios" gives its operation, in the
        /// form of "Efeitos"; a field of a nested ED is "ed.campo"
        /// (listaProcessosCassacaoIndividuo:tipoProcessoPenalidadeED.indCassacao=S,codGddSituacPenl=1).
        /// </summary>
        static void Criterios(string op, XElement filtro)
        {
            foreach (var c in Efeito(op, "Criterios") ?? new List<KeyValuePair<string, string>>())
            {
                var partes = c.Key.Split('.');
                var alvo = filtro;
                foreach (var parte in partes.Take(partes.Length - 1))
                {
                    if (alvo.Element(parte) == null) alvo.Add(new XElement(parte));
                    alvo = alvo.Element(parte);
                }
                Define(alvo, partes.Last(), c.Value);
            }
        }

        /// <summary>
        /// Gives the effect of an operation to a record and its nested records: each of the ED's kind
        /// with its key (ticket 501, stored alone, in its lot and in its book) takes the fields
        /// named; a field its type lacks is that of the record holding it (the lot's qtdAitAval).
        /// A value "+n" adds n; one that names a field of the ED sent takes its value
        /// (txtMotivoCanc=txtMotivo). Returns how many records of that key it changed.
        /// </summary>
        static int Efeito(List<KeyValuePair<string, string>> efeito, object ed, XElement dados, Type tipo, XElement dono, Type tipoDono)
        {
            var n = 0;
            var chave = Chave(ed.GetType());
            var valor = chave == null ? null : Texto(Valor(chave, ed));
            var el = chave == null ? null : dados.Element(NomeXml(chave));
            if (!Vazio(valor) && el != null && Igual(el.Value, valor) && (Tipos(ed.GetType()).Contains(NomeXml(tipo)) || Tipos(tipo).Contains(NomeXml(ed.GetType()))))
            {
                var enviado = ParaXml(ed);
                foreach (var c in efeito)
                {
                    var alvo = Campos(tipo).Any(m => NomeXml(m) == c.Key) ? dados : dono != null && Campos(tipoDono).Any(m => NomeXml(m) == c.Key) ? dono : null;
                    if (alvo == null) continue;
                    var novo = c.Value.StartsWith("+") ? Texto(Numero((string)alvo.Element(c.Key)) + Numero(c.Value.Substring(1)))
                        : c.Value.Length > 0 && char.IsLetter(c.Value[0]) && enviado.Element(c.Value) != null ? (string)enviado.Element(c.Value) : c.Value;
                    Define(alvo, c.Key, novo);
                }
                n++;
            }
            foreach (var m in Campos(tipo).Where(m => !Simples(TipoDe(m)) && !ignorados.Contains(NomeXml(m))))
            {
                var sub = TipoDe(m).IsArray ? TipoDe(m).GetElementType() : TipoDe(m);
                if (Simples(sub)) continue;
                foreach (var filho in dados.Elements(NomeXml(m)).Where(e => e.HasElements).ToList()) n += Efeito(efeito, ed, filho, sub, dados, tipo);
            }
            return n;
        }

        /// <summary>
        /// The flag a verb names by its stem (bloqueia, desbloqueia: indBloqueado of loteAutoED):
        /// the verb sets it, as sent or else on (1, "S"); with des… it sets it off (0, "N").
        /// </summary>
        static MemberInfo Bandeira(string op, Type tipo, out bool desliga)
        {
            desliga = op.StartsWith("des");
            var radical = new string(op.Substring(desliga ? 3 : 0).TakeWhile(char.IsLower).ToArray()).TrimEnd('a', 'e', 'i');
            if (radical.Length < 3) return null;
            var nome = "ind" + char.ToUpperInvariant(radical[0]) + radical.Substring(1);
            return Campos(tipo).FirstOrDefault(c => c.Name.StartsWith(nome) && Simples(TipoDe(c)) && !TipoDe(c).IsEnum && TipoDe(c) != typeof(bool) && TipoDe(c) != typeof(DateTime));
        }

        /// <summary>
        /// The service that keeps the records of a type: the one named after it beside the service
        /// called (andamentoProcessoED: GpnAndamentoProcesso, beside GpnProcessoPenalidade;
        /// textoTipoDocED: GpnTextoTipoDoc), else the service called.
        /// </summary>
        static string Dono(string servico, Type tipo)
        {
            return Dono(servico, Especie(tipo));
        }

        static string Dono(string servico, string nome)
        {
            if (nome.Length == 0) return servico;
            return Contratos.Servicos().Where(s => s.EndsWith(nome, StringComparison.Ordinal)
                && servico.StartsWith(s.Substring(0, s.Length - nome.Length), StringComparison.Ordinal)).OrderBy(s => s.Length).FirstOrDefault() ?? servico;
        }

        /// <summary>
        /// A nested ED the record was sent without (a letter's tipoDocumentoED, varaED) is the stored
        /// record of its kind that the record names: by its key (nroIntVara; nroIntTipoDoc for
        /// nroIntTipoDocumento) or by a field named after one of its fields and the record's own kind
        /// (siglaOficio: the sigla of the letter's type). The record's own key names none
        /// (nroIntValorParametro is no other name of parametroED's nroIntParametro), nor does a longer
        /// name (a manual case's judicial penalty nroIntPenaCnhJud beside its penalty nroIntPenaCnh).
        /// The record's empty fields of the key's name take the key (nroIntTipoDoc). Given so, only
        /// the nested EDs of those names.
        /// </summary>
        static void Junta(XElement dados, Type tipo, string servico, ICollection<string> so = null)
        {
            var proprio = Especie(tipo);
            if (proprio.Length == 0) return;
            var propria = Chave(tipo);
            Func<string, string, bool> encurta = (campo, nome) => OutroNome(campo, nome) && Palavras(campo.Substring(Prefixo(campo).Length), nome.Substring(Prefixo(nome).Length));
            foreach (var m in Campos(tipo).Where(c => !Simples(TipoDe(c)) && !TipoDe(c).IsArray && dados.Element(NomeXml(c)) == null && (so == null || so.Contains(NomeXml(c)))))
            {
                var sub = TipoDe(m);
                var chave = Chave(sub);
                if (chave == null) continue;
                Func<string, string, bool> nomeia = (campo, nome) => campo == nome + proprio || (nome == NomeXml(chave) && (campo == nome || (encurta(campo, nome) && (propria == null || campo != NomeXml(propria)))));
                var pares = Campos(sub).Where(c => Simples(TipoDe(c))).SelectMany(c => dados.Elements()
                    .Where(e => !e.HasElements && !Vazio(e.Value) && nomeia(e.Name.LocalName, NomeXml(c))).Select(e => new { Campo = NomeXml(c), e.Value })).ToList();
                if (pares.Count == 0) continue;
                var achado = Lista(Dono(servico, sub)).FirstOrDefault(r => DoTipo(r, sub) && pares.All(p => r.Dados.Element(p.Campo) != null && Igual(r.Dados.Element(p.Campo).Value, p.Value)));
                if (achado == null) continue;
                dados.Add(new XElement(NomeXml(m), achado.Dados.Elements()));
                var valor = (string)achado.Dados.Element(NomeXml(chave));
                if (valor == null) continue;
                foreach (var c in Campos(tipo).Where(c => Simples(TipoDe(c)) && encurta(NomeXml(c), NomeXml(chave)) && Vazio((string)dados.Element(NomeXml(c)))))
                    Define(dados, NomeXml(c), valor);
            }
        }

        /// <summary>The fields the record stored holds and the ED sent does not carry are kept (a nested ED field by field).</summary>
        static void Conserva(XElement enviado, XElement guardado)
        {
            foreach (var grupo in guardado.Elements().GroupBy(e => e.Name.LocalName).ToList())
            {
                var novos = enviado.Elements(grupo.Key).ToList();
                if (novos.Count == 0) enviado.Add(grupo.Select(e => new XElement(e)));
                else if (novos.Count == 1 && grupo.Count() == 1 && novos[0].HasElements && grupo.First().HasElements) Conserva(novos[0], grupo.First());
            }
        }

        /// <summary>
        /// An ED whose key names records of another kind under another name (operacaoED.codProcesso:
        /// the case's codProcessoPenalidade) is an operation on them: the records holding that field
        /// with its value take the fields of the ED that they hold too (the case as the case search
        /// lists it takes the codigoEventoEnum executed).
        /// </summary>
        static string Repassa(object ed, Registro guardado)
        {
            var chave = Chave(ed.GetType());
            var valor = chave == null ? null : Texto(Valor(chave, ed));
            if (Vazio(valor)) return "";
            var nome = NomeXml(chave);
            // A key of its own kind (nroIntSetor of setorED) names no other record.
            var prefixo = PrefixosChave.First(p => chave.Name.StartsWith(p));
            if (Abrevia(chave.Name.Substring(prefixo.Length), Especie(ed.GetType()))) return "";
            var enviado = ParaXml(ed);
            int n = 0;
            foreach (var r in porServico.Values.SelectMany(l => l).Where(r => r != guardado && r.Tipo != guardado.Tipo))
            {
                var campo = r.Dados.Elements().FirstOrDefault(e => !e.HasElements && e.Name.LocalName != nome && OutroNome(nome, e.Name.LocalName));
                if (campo == null || !Igual(campo.Value, valor)) continue;
                var comuns = enviado.Elements().Where(e => e.Name.LocalName != nome && !ignorados.Contains(e.Name.LocalName) && !SemValor(e) && r.Dados.Element(e.Name.LocalName) != null).ToList();
                if (comuns.Count == 0) continue;
                Mescla(r.Dados, new XElement("r", comuns));
                n++;
            }
            return n == 0 ? "" : "; gave its fields to " + n + " record(s) of " + nome + " " + valor;
        }

        static void Define(XElement registro, string campo, string valor)
        {
            var e = registro.Element(campo);
            if (e == null) registro.Add(new XElement(campo, valor)); else e.Value = valor;
        }

        /// <summary>The filled fields sent replace the record's (a nested ED field by field; repeated fields as a whole).</summary>
        static void Mescla(XElement registro, XElement enviado)
        {
            foreach (var grupo in enviado.Elements().Where(e => !SemValor(e)).GroupBy(e => e.Name.LocalName).ToList())
            {
                var antes = registro.Elements(grupo.Key).ToList();
                if (grupo.Count() == 1 && antes.Count == 1 && grupo.First().HasElements && antes[0].HasElements) { Mescla(antes[0], grupo.First()); continue; }
                antes.ForEach(e => e.Remove());
                registro.Add(grupo.Select(e => new XElement(e)));
            }
        }

        static string Verbo(string op)
        {
            // A preview (obtemPreviewEditalGerado) is a document made of the ED sent, whatever its verb.
            if (op.Contains("Preview")) return "";
            foreach (var v in new[] { "inclui", "grava", "salva" }) if (op.StartsWith(v)) return "inclui";
            if (op == "gera") return "inclui";
            if ((op.StartsWith("geraDoc") || op.StartsWith("geraRel")) && !op.EndsWith("NaoArmazenado")) return "documenta";
            if (op.StartsWith("lanca")) return "executa";
            if (op.StartsWith("altera") || op.StartsWith("confirma")) return "altera";
            if (op.StartsWith("executa") || op.StartsWith("edita")) return "executa";
            if (op.StartsWith("valida")) return "valida";
            foreach (var v in new[] { "desativa", "exclui", "cancela" }) if (op.StartsWith(v)) return "desativa";
            foreach (var v in new[] { "lista", "pesquisa", "consulta", "busca", "obtem", "rel", "localiza", "habilita", "carrega" }) if (op.StartsWith(v)) return "lista";
            if (op.StartsWith("prepara") || op.StartsWith("monta")) return "prepara";
            if (op.StartsWith("adiciona")) return "adiciona";
            if (op.StartsWith("associa")) return "associa";
            return "";
        }

        /// <summary>
        /// Turns the records found into the reply's type: an array gets them all, an ED the latest
        /// stored, the one that stands (or, when it holds an array of its own kind, like tipoTalaoPesqED.lista, the ED sent
        /// with its list filled: see ListaPropria), a number the key given.
        /// </summary>
        static object Converte(IList<Registro> achados, Type tipo, object chave, IList<Registro> registros = null, object enviado = null)
        {
            if (tipo == null) return null;
            if (tipo.IsArray)
            {
                var e = tipo.GetElementType();
                var itens = achados.Where(r => DoTipo(r, e)).Select(r => DeXml(r.Dados, e)).ToList();
                var arr = Array.CreateInstance(e, itens.Count);
                for (int i = 0; i < itens.Count; i++) arr.SetValue(itens[i], i);
                return arr;
            }
            if (Simples(tipo))
                return chave != null && Simples(chave.GetType()) && !tipo.IsEnum && tipo != typeof(DateTime) ? Convert.ChangeType(chave, Nullable.GetUnderlyingType(tipo) ?? tipo, CultureInfo.InvariantCulture) : null;
            var listaPropria = ListaPropria(tipo, registros ?? achados, enviado);
            if (listaPropria != null && enviado != null)
            {
                var r = tipo.IsInstanceOfType(enviado) ? enviado : Activator.CreateInstance(tipo);
                Atribui(listaPropria, r, Converte(achados, TipoDe(listaPropria), null));
                return r;
            }
            var ultimo = achados.LastOrDefault(r => DoTipo(r, tipo));
            return ultimo == null ? null : DeXml(ultimo.Dados, tipo);
        }

        /// <summary>
        /// A whole-number reply of a search, computed from the records found: none gives 0. Found
        /// ones give what the program reads the number as: the value that the client assembly's
        /// enum of the thing asked about (named with a word of the operation's: enLocalProcesso of
        /// consultaSePossuiProcessos) gives to the system of the service holding them (the
        /// service's first word: GpnProcessoPenalidade, GPN = 2); without such an enum, their number.
        /// </summary>
        static object Achou(Operacao op, int n, Type tipo)
        {
            decimal valor = n;
            var sistema = System.Text.RegularExpressions.Regex.Match(op.Servico, "^[A-Z][a-z]+").Value;
            if (n > 0 && sistema.Length > 0)
            {
                Func<string, IEnumerable<string>> palavras = t => System.Text.RegularExpressions.Regex.Matches(t, "[A-Z][a-z]+").Cast<System.Text.RegularExpressions.Match>().Select(m => m.Value);
                var enumerado = Contratos.TiposDe(op.TipoResposta.Assembly).FirstOrDefault(t => t.IsEnum && Enum.GetNames(t).Any(m => string.Equals(m, sistema, StringComparison.OrdinalIgnoreCase))
                    && palavras(t.Name).Any(w => w.Length > 3 && palavras(op.Nome).Any(p => p.StartsWith(w, StringComparison.Ordinal))));
                if (enumerado != null) valor = Convert.ToDecimal(Enum.Parse(enumerado, sistema, true), CultureInfo.InvariantCulture);
            }
            return Convert.ChangeType(valor, Nullable.GetUnderlyingType(tipo) ?? tipo, CultureInfo.InvariantCulture);
        }

        /// <summary>
        /// The list a search ED is answered in. An ED that holds an array of its own kind
        /// (tipoTalaoPesqED.lista of tipoTalaoED) is a search ED; of its arrays, the first whose
        /// kind the service has records of is filled (processoPenalidadePesquisaED's
        /// pesquisaProcessoLista when pesquisaProcessoED records are stored, else its ppLista).
        /// An ED sent and answered that the service holds no record of is one too, answered in its
        /// array whose kind the service holds (relInfMedED.listaRegistros: relInfMedDadosED).
        /// </summary>
        static MemberInfo ListaPropria(Type tipo, IList<Registro> registros, object enviado = null)
        {
            if (tipo == null || tipo.IsArray || Simples(tipo)) return null;
            var listas = Campos(tipo).Where(m => TipoDe(m).IsArray && !Simples(TipoDe(m).GetElementType())).ToList();
            var propria = listas.FirstOrDefault(m => Tipos(tipo).Contains(NomeXml(TipoDe(m).GetElementType())));
            if (propria == null)
                return tipo.IsInstanceOfType(enviado) && !registros.Any(r => DoTipo(r, tipo))
                    ? listas.FirstOrDefault(m => registros.Any(r => DoTipo(r, TipoDe(m).GetElementType()))) : null;
            return listas.FirstOrDefault(m => registros.Any(r => DoTipo(r, TipoDe(m).GetElementType()))) ?? propria;
        }

        /// <summary>The type of the records a reply of that type lists (Nothing for a plain value).</summary>
        static Type TipoListado(Type tipo, IList<Registro> registros, object enviado = null)
        {
            if (tipo == null || Simples(tipo)) return null;
            if (tipo.IsArray) return tipo.GetElementType();
            var lista = ListaPropria(tipo, registros, enviado);
            return lista == null ? tipo : TipoDe(lista).GetElementType();
        }

        /// <summary>The type a record was stored as: t, or the base of t it names.</summary>
        static Type TipoDoRegistro(Registro r, Type t)
        {
            for (var b = t; b != null && b != typeof(object); b = b.BaseType) if (NomeXml(b) == r.Tipo) return b;
            return t;
        }

        /// <summary>The type of a record's XML name among the ED's own and those beside it (its proxy's namespace).</summary>
        static Type TipoDoNome(string nome, Type perto)
        {
            for (var b = perto; b != null && b != typeof(object); b = b.BaseType) if (NomeXml(b) == nome) return b;
            return Contratos.TiposDe(perto.Assembly).FirstOrDefault(t => t.Namespace == perto.Namespace && t.IsClass && NomeXml(t) == nome);
        }

        /// <summary>A record fits a type when it was stored as that type or one of its bases.</summary>
        static bool DoTipo(Registro r, Type t) { return Tipos(t).Contains(r.Tipo); }

        static List<string> Tipos(Type t)
        {
            var l = new List<string>();
            for (; t != null && t != typeof(object); t = t.BaseType) l.Add(NomeXml(t));
            return l;
        }

        /// <summary>
        /// The record is the ED sent, as …OuInclui looks it up (the penalty of these terms and
        /// exams): besides the fields sent (see Casa), a list of EDs holds the elements sent and no
        /// other, and a number the ED leaves empty (a whole-number field that is no key, code or
        /// date: qtdAnoSuspensao, tpExigePagto) is empty in the record too.
        /// </summary>
        static bool Mesmo(XElement enviado, XElement registro, Type tipo)
        {
            if (tipo == null) return true;
            foreach (var m in Campos(tipo).Where(c => !ignorados.Contains(NomeXml(c))))
            {
                var nome = NomeXml(m);
                var sub = TipoDe(m).IsArray ? TipoDe(m).GetElementType() : null;
                if (sub != null && !Simples(sub))
                {
                    var enviados = enviado.Elements(nome).Where(e => !SemValor(e)).ToList();
                    var guardados = registro.Elements(nome).ToList();
                    if (enviados.Count != guardados.Count || !enviados.All(e => guardados.Any(g => Casa(e, g, sub) && Mesmo(e, g, sub)))) return false;
                }
                else if (Inteiro(TipoDe(m)) && !PrefixosChave.Concat(new[] { "samd" }).Any(p => nome.StartsWith(p))
                    && Vazio((string)enviado.Element(nome)) && !Vazio((string)registro.Element(nome))) return false;
            }
            return true;
        }

        /// <summary>
        /// Every non-empty field of the filter is in the record with the same value (nested EDs
        /// alike). Given the record's type, a field the record does not hold is read as the back
        /// end reads a search ED: a list (listaCodTpProcPenl) as "one of" on its field, a bound of
        /// a period (dataInicial/dataFinal) on the record's date, a field the type lacks under
        /// another name of the type (codTpProcPenl: codTipoProcessoPenalidade), or else as no
        /// criterion (abaPesquisa); search modes (tipoConsulta, consulta…), the rows asked for
        /// (see Pagina) and a value the setting "Todos" gives for any are none either. Several
        /// flags set (suspensao and cassacao: the search asks for at least one), search modes aside,
        /// select the records holding any of them.
        /// </summary>
        static bool Casa(XElement filtro, XElement registro, Type tipo = null)
        {
            var bandeiras = tipo == null || Simples(tipo) ? new List<XElement>() : filtro.Elements().Where(f => f.Value == "true" && !Modo(f.Name.LocalName)
                && Campos(tipo).Any(m => NomeXml(m) == f.Name.LocalName && (Nullable.GetUnderlyingType(TipoDe(m)) ?? TipoDe(m)) == typeof(bool))).ToList();
            if (bandeiras.Count > 1 && !bandeiras.Any(b => registro.Elements(b.Name).Any(e => e.Value == "true"))) return false;
            foreach (var f in filtro.Elements())
            {
                var n = f.Name.LocalName;
                if (ignorados.Contains(n) || SemValor(f) || Modo(n) || Pagina(n) || Todos(n, f.Value) || (bandeiras.Count > 1 && bandeiras.Contains(f))) continue;
                Type sub = null;
                if (tipo != null && !Simples(tipo) && !f.HasElements && registro.Element(n) == null)
                {
                    // A list of values (listaCodTpProcPenl) selects the records whose field (codTpProcPenl) is one of them.
                    if (n.Length > 5 && n.StartsWith("lista") && char.IsUpper(n[5]))
                    {
                        if (f.ElementsBeforeSelf(f.Name).Any()) continue;
                        var alvo = char.ToLowerInvariant(n[5]) + n.Substring(6);
                        if (!Campos(tipo).Any(m => NomeXml(m) == alvo))
                        {
                            // A plural names the field of its singular (listaSituacoes: indSituacao).
                            var singular = System.Text.RegularExpressions.Regex.Replace(n.Substring(5), "(oes|s)$", m => m.Value == "oes" ? "ao" : "");
                            var doSingular = Campos(tipo).FirstOrDefault(m => NomeXml(m).EndsWith(singular, StringComparison.Ordinal));
                            if (doSingular != null) alvo = NomeXml(doSingular);
                        }
                        var valores = filtro.Elements(f.Name).Select(e => e.Value).ToList();
                        var campoAlvo = registro.Element(alvo);
                        if (Campos(tipo).Any(m => NomeXml(m) == alvo) && (campoAlvo == null || !valores.Any(v => Igual(campoAlvo.Value, v)))) return false;
                        continue;
                    }
                    // A bound of a period (dataInicial, dataFinal) on the record's date.
                    bool inicial;
                    var data = Limite(f, tipo, out inicial);
                    if (data != null)
                    {
                        var d = registro.Element(NomeXml(data));
                        if (d != null && d.HasElements && (d = d.Element("ctrDthInc")) == null) continue;
                        if (d == null || Vazio(d.Value) || (inicial ? Data(d.Value, d.Name.LocalName) < Data(f.Value, n) : Data(d.Value, d.Name.LocalName) > Fim(f.Value, n))) return false;
                        continue;
                    }
                }
                if (tipo != null && !Simples(tipo))
                {
                    var campo = Campos(tipo).FirstOrDefault(m => NomeXml(m) == n);
                    if (campo == null && !f.HasElements)
                    {
                        // A field the record holds all the same (in a nested ED, or seeded beside its type's fields),
                        // or the record's field of another name (codTipoProcessoPenalidade for codTpProcPenl).
                        var guardados = registro.Descendants(n).Where(e => !e.HasElements).ToList();
                        campo = guardados.Count > 0 ? null : OutroNome(n, tipo);
                        if (campo != null) guardados = registro.Elements(NomeXml(campo)).ToList();
                        if ((guardados.Count > 0 || campo != null) && !guardados.Any(e => Igual(e.Value, f.Value))) return false;
                        continue;
                    }
                    if (campo == null) continue;
                    sub = TipoDe(campo).IsArray ? TipoDe(campo).GetElementType() : TipoDe(campo);
                }
                var nos = registro.Elements(n);
                // A nested ED the record was kept without is read in the record's own fields of the same
                // names (julgamentoED.processoPenalidadeED.codProcessoPenalidade: the judgment's codProcessoPenalidade).
                var proprios = f.HasElements && !nos.Any() ? f.Elements().Where(c => !c.HasElements && !SemValor(c) && registro.Element(c.Name) != null).ToList() : null;
                if (proprios != null && proprios.Count > 0)
                {
                    if (!proprios.All(c => Igual(registro.Element(c.Name).Value, c.Value))) return false;
                    continue;
                }
                if (f.HasElements ? !nos.Any(r => Casa(f, r, sub)) : !nos.Any(r => Igual(r.Value, f.Value))) return false;
            }
            return true;
        }

        /// <summary>A field that tells how to search, not what (tipoConsulta, consultaEndereco of a driver search).</summary>
        static bool Modo(string nome)
        {
            return nome == "tipoConsulta" || (nome.StartsWith("consulta") && nome.Length > 8 && char.IsUpper(nome[8]));
        }

        /// <summary>The rows a search asks for, inicio…fim, and how many (quantidade, parametroQuantidade): the page, no criterion.</summary>
        static bool Pagina(string nome)
        {
            return nome == "inicio" || nome == "fim" || nome == "quantidade" || nome.EndsWith("Quantidade");
        }

        /// <summary>A search value that stands for any, as the setting "Todos" gives it ("tpOrgao=3": the combo's Todas).</summary>
        static bool Todos(string campo, string valor)
        {
            return Pares("Todos").Any(p => p.Key == campo && Igual(p.Value, valor));
        }

        /// <summary>The "campo=código" pairs of a setting, separated by ";" (Cancelado, Todos).</summary>
        static IEnumerable<KeyValuePair<string, string>> Pares(string chave)
        {
            return (System.Configuration.ConfigurationManager.AppSettings[chave] ?? "").Split(';').Select(p => p.Split('='))
                .Where(p => p.Length == 2).Select(p => new KeyValuePair<string, string>(p[0].Trim(), p[1].Trim()));
        }

        /// <summary>
        /// The date field of the record's type that a bound of a period names (dataInicial, dataFinal:
        /// its first date; dataInicialMigracao: dthMigracao); inicial tells the lower bound.
        /// </summary>
        static MemberInfo Limite(XElement f, Type tipo, out bool inicial)
        {
            var m = System.Text.RegularExpressions.Regex.Match(f.Name.LocalName, "^([a-z]+)([A-Za-z]*?)(Inicial|Inicio|Ini|Final|Fim)([A-Z][A-Za-z0-9]*)?$");
            inicial = m.Success && m.Groups[3].Value.StartsWith("Ini");
            if (!m.Success || Data(f.Value, f.Name.LocalName) == null) return null;
            var resto = m.Groups[2].Value + m.Groups[4].Value;
            var datas = Campos(tipo).Where(c => ((Nullable.GetUnderlyingType(TipoDe(c)) ?? TipoDe(c)) == typeof(DateTime) || Prefixo(c.Name) == "samd")
                && !System.Text.RegularExpressions.Regex.IsMatch(c.Name, "(Inicial|Inicio|Ini|Final|Fim)")).OrderBy(c => Prefixo(c.Name) == "samd").ToList();
            if (resto.Length == 0) return datas.FirstOrDefault();
            // The date of that rest, or one it abbreviates (dtInfrIni: dthInfracao); a date the record does not
            // hold (dthGeracaoIni of a letter) is its inclusion, controlePropriedades.ctrDthInc, where it has one.
            return datas.FirstOrDefault(c => c.Name.Substring(Prefixo(c.Name).Length) == resto)
                ?? datas.FirstOrDefault(c => Palavras(resto, c.Name.Substring(Prefixo(c.Name).Length)))
                ?? Campos(tipo).FirstOrDefault(c => c.Name == "controlePropriedades");
        }

        /// <summary>A date: ISO, or yyyymmdd in a field named samd… (samdInf, samdIni).</summary>
        static DateTime? Data(string s, string nome = null)
        {
            DateTime d;
            if (s != null && nome != null && Prefixo(nome) == "samd")
                return DateTime.TryParseExact(s.Trim(), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, out d) ? d : (DateTime?)null;
            return s != null && s.Contains("-") && DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d) ? d.Date : (DateTime?)null;
        }

        /// <summary>
        /// The last day an upper bound holds: a yyyymmdd bound on a month's first day is that month,
        /// as the month/year box sends its month (prDataHora.SAMD: yyyyMM01).
        /// </summary>
        static DateTime? Fim(string s, string nome)
        {
            var d = Data(s, nome);
            return d != null && Prefixo(nome) == "samd" && d.Value.Day == 1 ? d.Value.AddMonths(1).AddDays(-1) : d;
        }

        /// <summary>
        /// The field of the record's type that a search field names otherwise: the same first word
        /// and the rest of one abbreviating the other (codTpProcPenl: codTipoProcessoPenalidade;
        /// codIndivKgid251: codIndiv; cnhRegistroKgid251: cnh).
        /// </summary>
        static MemberInfo OutroNome(string nome, Type tipo)
        {
            var prefixo = Prefixo(nome);
            var resto = nome.Substring(prefixo.Length);
            return Campos(tipo).Where(c => Simples(TipoDe(c)) && Prefixo(NomeXml(c)) == prefixo).FirstOrDefault(c =>
            {
                var outro = NomeXml(c).Substring(prefixo.Length);
                return resto.Length == 0 || outro.Length == 0 || Palavras(resto, outro) || Palavras(outro, resto);
            });
        }

        /// <summary>Two field names of one thing: the same first word, the rest of one abbreviating the other's (codProcesso, codProcessoPenalidade).</summary>
        static bool OutroNome(string nome, string outro)
        {
            var prefixo = Prefixo(nome);
            if (prefixo.Length == 0 || Prefixo(outro) != prefixo || nome.Length == prefixo.Length || outro.Length == prefixo.Length) return false;
            return Palavras(nome.Substring(prefixo.Length), outro.Substring(prefixo.Length)) || Palavras(outro.Substring(prefixo.Length), nome.Substring(prefixo.Length));
        }

        /// <summary>The words of a name (Tp Proc Penl) abbreviate, in order, words of the other (Tipo Processo Penalidade).</summary>
        static bool Palavras(string abreviacao, string nome)
        {
            Func<string, List<string>> palavras = t => System.Text.RegularExpressions.Regex.Matches(t, "[A-Z][^A-Z]*").Cast<System.Text.RegularExpressions.Match>().Select(m => m.Value).ToList();
            var curtas = palavras(abreviacao);
            int j = 0;
            foreach (var p in palavras(nome)) if (j < curtas.Count && Abrevia(curtas[j], p)) j++;
            return curtas.Count > 0 && j == curtas.Count;
        }

        /// <summary>The first word of a field's name: its leading lower-case letters (cod, nroInt → nro, dth).</summary>
        static string Prefixo(string nome)
        {
            int i = 0;
            while (i < nome.Length && char.IsLower(nome[i])) i++;
            return nome.Substring(0, i);
        }

        /// <summary>A value sent alone: the field the operation names after "Por", else any field of the record.</summary>
        static bool TemValor(XElement registro, string valor, string op)
        {
            var i = op.LastIndexOf("Por", StringComparison.Ordinal);
            var campo = i < 0 || i + 3 >= op.Length ? null : char.ToLowerInvariant(op[i + 3]) + op.Substring(i + 4);
            var nomeado = campo == null ? null : registro.Element(campo);
            return nomeado != null ? Igual(nomeado.Value, valor) : registro.Elements().Any(e => !e.HasElements && Igual(e.Value, valor));
        }

        static bool SemValor(XElement e)
        {
            return e.HasElements ? e.Elements().All(c => ignorados.Contains(c.Name.LocalName) || SemValor(c)) : Vazio(e.Value);
        }

        /// <summary>Empty: not sent, blank, zero, false or the minimum date.</summary>
        static bool Vazio(string s)
        {
            decimal d;
            return string.IsNullOrWhiteSpace(s) || s == "false" || s.StartsWith("0001-01-01")
                || (decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out d) && d == 0);
        }

        static bool Igual(string a, string b)
        {
            decimal x, y;
            return string.Equals(a.Trim(), b.Trim(), StringComparison.OrdinalIgnoreCase)
                || (decimal.TryParse(a, NumberStyles.Float, CultureInfo.InvariantCulture, out x) && decimal.TryParse(b, NumberStyles.Float, CultureInfo.InvariantCulture, out y) && x == y);
        }

        static decimal Numero(string s)
        {
            decimal d;
            return decimal.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, out d) ? d : 0;
        }

        static bool MesmaChave(Registro r, object ed)
        {
            var chave = Chave(ed.GetType());
            if (chave == null || !DoTipo(r, ed.GetType())) return false;
            var v = Texto(Valor(chave, ed));
            var el = r.Dados.Element(NomeXml(chave));
            return !Vazio(v) && el != null && Igual(el.Value, v);
        }

        /// <summary>The first words of a key's name (nroIntSetor, codTpProcPenl).</summary>
        static readonly string[] PrefixosChave = { "nroInt", "cod", "nro", "id", "seq" };

        /// <summary>The kind of records an ED holds: its XML name without "ED", capitalised (setorED: Setor).</summary>
        static string Especie(Type tipo)
        {
            var nome = NomeXml(tipo);
            if (nome.EndsWith("ED")) nome = nome.Substring(0, nome.Length - 2);
            return nome.Length == 0 ? nome : char.ToUpperInvariant(nome[0]) + nome.Substring(1);
        }

        /// <summary>
        /// The key of an ED: its whole-number field named cod…/nroInt…/nro…/id…/seq… whose rest is
        /// the ED's name (nroIntTextoTipoDoc in textoTipoDocED, beside nroIntTexto), else the first
        /// whose rest abbreviates it (codTpProcPenl in tipoProcessoPenalidadeED, nroIntSetor in
        /// setorED); failing that, its first such field.
        /// </summary>
        static MemberInfo Chave(Type t)
        {
            var nome = Especie(t);
            var candidatos = new List<KeyValuePair<MemberInfo, string>>();
            foreach (var m in Campos(t))
            {
                var tipo = Nullable.GetUnderlyingType(TipoDe(m)) ?? TipoDe(m);
                if (tipo != typeof(short) && tipo != typeof(int) && tipo != typeof(long)) continue;
                var prefixo = PrefixosChave.FirstOrDefault(p => m.Name.StartsWith(p) && m.Name.Length > p.Length);
                if (prefixo != null) candidatos.Add(new KeyValuePair<MemberInfo, string>(m, m.Name.Substring(prefixo.Length)));
            }
            var abreviado = candidatos.Where(c => Abrevia(c.Value, nome)).OrderByDescending(c => string.Equals(c.Value, nome, StringComparison.OrdinalIgnoreCase)).FirstOrDefault().Key;
            return abreviado ?? candidatos.Select(c => c.Key).FirstOrDefault();
        }

        static bool Abrevia(string abreviacao, string nome)
        {
            if (abreviacao.Length == 0 || nome.Length == 0 || char.ToLowerInvariant(abreviacao[0]) != char.ToLowerInvariant(nome[0])) return false;
            int j = 0;
            foreach (var c in nome) if (j < abreviacao.Length && char.ToLowerInvariant(c) == char.ToLowerInvariant(abreviacao[j])) j++;
            return j == abreviacao.Length;
        }

        // --- documents, prepared texts and attachments ---

        /// <summary>A document reply: a pdfED.</summary>
        static bool Documento(Type t) { return t != null && NomeXml(t) == "pdfED"; }

        /// <summary>
        /// The document of a record: a PDF of its text (its field texto, or else a line per filled
        /// field), with the record's fields of the same name (nroIntOficio) and a file name of the
        /// record's kind and key ("oficio-3").
        /// </summary>
        static object Pdf(Registro fonte, Type tipo)
        {
            var simples = new HashSet<string>(Campos(tipo).Where(m => Simples(TipoDe(m))).Select(NomeXml));
            var doc = DeXml(new XElement("r", fonte.Dados.Elements().Where(e => simples.Contains(e.Name.LocalName))), tipo);
            var texto = (string)fonte.Dados.Element("texto");
            var bytes = PdfDe(string.IsNullOrWhiteSpace(texto) ? Linhas(fonte.Dados) : texto.Split('\n').Select(l => l.TrimEnd('\r')));
            foreach (var m in Campos(tipo))
            {
                if (m.Name == "pdf") Atribui(m, doc, bytes);
                else if (m.Name == "pdfBase64") Atribui(m, doc, Convert.ToBase64String(bytes));
                else if (m.Name == "nomeDoArquivo") Atribui(m, doc, NomeArquivo(fonte));
            }
            return doc;
        }

        static string NomeArquivo(Registro r)
        {
            var nome = r.Tipo.EndsWith("ED") ? r.Tipo.Substring(0, r.Tipo.Length - 2) : r.Tipo;
            long n;
            var chave = r.Dados.Elements().FirstOrDefault(e => !e.HasElements && long.TryParse(e.Value, out n) && n != 0
                && PrefixosChave.Any(p => e.Name.LocalName.StartsWith(p) && Abrevia(e.Name.LocalName.Substring(p.Length), nome)));
            return chave == null ? nome : nome + "-" + chave.Value;
        }

        /// <summary>A PDF (iTextSharp) with one paragraph per line.</summary>
        static byte[] PdfDe(IEnumerable<string> linhas)
        {
            using (var saida = new MemoryStream())
            {
                var doc = new iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 56, 56, 56, 56);
                iTextSharp.text.pdf.PdfWriter.GetInstance(doc, saida);
                doc.Open();
                foreach (var l in linhas.DefaultIfEmpty("")) doc.Add(new iTextSharp.text.Paragraph(l.Length == 0 ? " " : l));
                doc.Close();
                return saida.ToArray();
            }
        }

        /// <summary>
        /// The lines of an ED's filled fields, "campo: valor" (nested EDs as "ed.campo: valor"); a
        /// formatted (RTF) text is no line.
        /// </summary>
        static IEnumerable<string> Linhas(XElement e, string prefixo = "")
        {
            foreach (var c in e.Elements().Where(c => !ignorados.Contains(c.Name.LocalName)))
            {
                if (c.HasElements) foreach (var l in Linhas(c, prefixo + c.Name.LocalName + ".")) yield return l;
                else if (!Vazio(c.Value) && !c.Value.StartsWith("{\\rtf")) yield return prefixo + c.Name.LocalName + ": " + c.Value;
            }
        }

        /// <summary>
        /// The ED with the item added to its array (emailED.listaAnexos): the item itself where it
        /// is of the array's kind, or else an element made of it (see Anexo).
        /// </summary>
        static object Adiciona(object ed, object item)
        {
            var campo = Campos(ed.GetType()).FirstOrDefault(m => TipoDe(m).IsArray && !Simples(TipoDe(m).GetElementType()));
            if (campo == null) return ed;
            var tipo = TipoDe(campo).GetElementType();
            var antes = (Array)Valor(campo, ed) ?? Array.CreateInstance(tipo, 0);
            var depois = Array.CreateInstance(tipo, antes.Length + 1);
            antes.CopyTo(depois, 0);
            depois.SetValue(tipo.IsInstanceOfType(item) ? item : Anexo(item, tipo), antes.Length);
            Atribui(campo, ed, depois);
            return ed;
        }

        /// <summary>An attachment made of a file sent (a pdfED): its bytes (or Base64 text), its name and, for a PDF, its type.</summary>
        static object Anexo(object item, Type tipo)
        {
            var campos = Campos(item.GetType()).ToList();
            var bytes = campos.Where(m => TipoDe(m) == typeof(byte[])).Select(m => (byte[])Valor(m, item)).FirstOrDefault(b => b != null && b.Length > 0)
                ?? campos.Where(m => TipoDe(m) == typeof(string) && m.Name.EndsWith("Base64")).Select(m => (string)Valor(m, item)).Where(t => !string.IsNullOrEmpty(t)).Select(Convert.FromBase64String).FirstOrDefault();
            var nome = campos.Where(m => TipoDe(m) == typeof(string) && m.Name.StartsWith("nome")).Select(m => (string)Valor(m, item)).FirstOrDefault(t => !string.IsNullOrEmpty(t));
            var novo = Activator.CreateInstance(tipo);
            foreach (var m in Campos(tipo))
            {
                if (TipoDe(m) == typeof(byte[]) && bytes != null) Atribui(m, novo, bytes);
                else if (TipoDe(m) == typeof(string) && m.Name.StartsWith("nome") && nome != null) Atribui(m, novo, nome);
                else if (m.Name == "mimeType" && Documento(item.GetType())) Atribui(m, novo, "application/pdf");
            }
            return novo;
        }

        // --- reflection and XML helpers ---

        static IEnumerable<MemberInfo> Campos(Type t)
        {
            return t.GetMembers(BindingFlags.Public | BindingFlags.Instance)
                .Where(m => (m is PropertyInfo && ((PropertyInfo)m).CanWrite && ((PropertyInfo)m).GetIndexParameters().Length == 0) || m is FieldInfo)
                .Where(m => !m.IsDefined(typeof(XmlIgnoreAttribute), true));
        }

        static Type TipoDe(MemberInfo m) { return m is FieldInfo ? ((FieldInfo)m).FieldType : ((PropertyInfo)m).PropertyType; }

        static object Valor(MemberInfo m, object o) { return m is FieldInfo ? ((FieldInfo)m).GetValue(o) : ((PropertyInfo)m).GetValue(o, null); }

        /// <summary>Sets a member (converting a number to its type) and its …Specified flag.</summary>
        static void Atribui(MemberInfo m, object o, object v)
        {
            var tipo = Nullable.GetUnderlyingType(TipoDe(m)) ?? TipoDe(m);
            if (v is decimal) v = Convert.ChangeType(v, tipo, CultureInfo.InvariantCulture);
            if (m is FieldInfo) ((FieldInfo)m).SetValue(o, v); else ((PropertyInfo)m).SetValue(o, v, null);
            var especificado = o.GetType().GetMember(m.Name + "Specified").FirstOrDefault();
            if (especificado != null) Atribui(especificado, o, true);
        }

        static bool Inteiro(Type t)
        {
            t = t == null ? null : Nullable.GetUnderlyingType(t) ?? t;
            return t == typeof(short) || t == typeof(int) || t == typeof(long) || t == typeof(byte) || t == typeof(sbyte) || t == typeof(ushort) || t == typeof(uint) || t == typeof(ulong);
        }

        static bool Simples(Type t)
        {
            t = Nullable.GetUnderlyingType(t) ?? t;
            return t.IsPrimitive || t.IsEnum || t == typeof(string) || t == typeof(decimal) || t == typeof(DateTime);
        }

        static string Texto(object v)
        {
            if (v == null) return null;
            if (v is DateTime) return XmlConvert.ToString((DateTime)v, XmlDateTimeSerializationMode.RoundtripKind);
            if (v is bool) return (bool)v ? "true" : "false";
            return Convert.ToString(v, CultureInfo.InvariantCulture);
        }

        static string NomeXml(MemberInfo m)
        {
            var t = m as Type;
            if (t != null)
            {
                var xt = (XmlTypeAttribute)t.GetCustomAttributes(typeof(XmlTypeAttribute), false).FirstOrDefault();
                return xt != null && !string.IsNullOrEmpty(xt.TypeName) ? xt.TypeName : t.Name;
            }
            var xe = (XmlElementAttribute)m.GetCustomAttributes(typeof(XmlElementAttribute), true).FirstOrDefault();
            return xe != null && !string.IsNullOrEmpty(xe.ElementName) ? xe.ElementName : m.Name;
        }

        static XElement ParaXml(object o)
        {
            // Through text: Mono's XDocument writer can't write base64 (an e-mail's attachment).
            var sb = new System.Text.StringBuilder();
            using (var w = XmlWriter.Create(sb)) Contratos.Serializador(o.GetType(), "r", "").Serialize(w, o);
            return Limpa(XElement.Parse(sb.ToString()));
        }

        static object DeXml(XElement e, Type t)
        {
            using (var r = Ordena(new XElement("r", e.Attributes(), e.Nodes()), t).CreateReader())
                return Contratos.Serializador(t, "r", "").Deserialize(r);
        }

        /// <summary>Puts the fields in the order the type declares (base type first), as XmlSerializer reads them.</summary>
        static XElement Ordena(XElement e, Type t)
        {
            t = t.IsArray ? t.GetElementType() : t;
            if (Simples(t)) return e;
            var ordem = new List<MemberInfo>();
            for (var b = t; b != null && b != typeof(object); b = b.BaseType)
                ordem.InsertRange(0, Campos(b).Where(m => m.DeclaringType == b).OrderBy(m =>
                {
                    var xe = (XmlElementAttribute)m.GetCustomAttributes(typeof(XmlElementAttribute), true).FirstOrDefault();
                    var xa = (XmlArrayAttribute)m.GetCustomAttributes(typeof(XmlArrayAttribute), true).FirstOrDefault();
                    return xe != null && xe.Order > 0 ? xe.Order : xa != null && xa.Order > 0 ? xa.Order : 0;
                }));
            var nomes = ordem.Select(NomeXml).ToList();
            // A plain field held more than once (the protocols of a driver's requests, each a search
            // key) is read as its first value.
            var filhos = e.Elements().Where(c => { var i = nomes.IndexOf(c.Name.LocalName); return i < 0 || TipoDe(ordem[i]).IsArray || c == e.Element(c.Name); }).OrderBy(c => { var i = nomes.IndexOf(c.Name.LocalName); return i < 0 ? int.MaxValue : i; })
                .Select(c => { var i = nomes.IndexOf(c.Name.LocalName); return i < 0 || !c.HasElements ? c : Ordena(c, TipoDe(ordem[i])); }).ToList();
            e.RemoveNodes();
            e.Add(filhos);
            return e;
        }

        /// <summary>A copy with element names stripped of their namespaces, and no xsi:type or xmlns.</summary>
        static XElement Limpa(XElement e)
        {
            return new XElement(e.Name.LocalName,
                e.Attributes().Where(a => !a.IsNamespaceDeclaration && a.Name != xsi + "type"),
                e.Nodes().Select(n => n is XElement ? Limpa((XElement)n) : n));
        }

        static string Mostra(Registro r) { return r.Tipo + Mostra(r.Dados); }

        static string Mostra(XElement e)
        {
            var s = string.Concat(e.Elements().Where(c => !SemValor(c) && !ignorados.Contains(c.Name.LocalName))
                .Select(c => c.HasElements ? " " + c.Name.LocalName + "{" + Mostra(c).Trim() + "}" : " " + c.Name.LocalName + "=" + c.Value.Replace("\r", "").Replace('\n', ' ')));
            return "{" + (s.Length > 400 ? s.Substring(0, 400) + "…" : s.Trim()) + "}";
        }
    }
}
