// Stand-in for the penalty system's SOAP back end (the real one can't be had): this file finds
// the services and operations it serves in the service contracts of the program's own WCF
// clients (ZALVORO, PRAGFIDEVEDORES, FENROREL), so names, namespaces and reply elements are the
// ones the clients read.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.ServiceModel;
using System.Xml.Serialization;

namespace SoapServices
{
    /// <summary>One operation of a contract: its request and reply message contracts.</summary>
    public sealed class Operacao
    {
        public string Servico;
        public string Nome;
        public string Namespace;
        public Type TipoPedido;
        public Type TipoResposta;
        public string NomeResposta;
        public string NamespaceResposta;

        public XmlSerializer SerializadorPedido { get { return Contratos.Serializador(TipoPedido, Nome, Namespace); } }
        public XmlSerializer SerializadorResposta { get { return Contratos.Serializador(TipoResposta, NomeResposta, NamespaceResposta); } }

        /// <summary>The body members of a message contract, in their order.</summary>
        public static List<MemberInfo> Membros(Type tipo)
        {
            return tipo.GetMembers(BindingFlags.Public | BindingFlags.Instance)
                .Where(m => (m is FieldInfo || m is PropertyInfo) && m.IsDefined(typeof(MessageBodyMemberAttribute), true))
                .OrderBy(m => ((MessageBodyMemberAttribute)m.GetCustomAttributes(typeof(MessageBodyMemberAttribute), true)[0]).Order)
                .ToList();
        }
    }

    /// <summary>The services of the client assemblies, by the name their address carries.</summary>
    public static class Contratos
    {
        static readonly Dictionary<string, List<Operacao>> porServico = new Dictionary<string, List<Operacao>>(StringComparer.OrdinalIgnoreCase);
        static readonly HashSet<string> lidos = new HashSet<string>();
        static readonly Dictionary<string, XmlSerializer> serializadores = new Dictionary<string, XmlSerializer>();

        /// <summary>Reads the contracts of the assemblies named (files or folders) and of those already loaded.</summary>
        public static void Carrega(IEnumerable<string> caminhos)
        {
            foreach (var caminho in caminhos)
            {
                var arquivos = Directory.Exists(caminho) ? Directory.GetFiles(caminho, "*.dll") : File.Exists(caminho) ? new[] { caminho } : new string[0];
                if (arquivos.Length == 0) Log.Escreve("assembly not found: " + caminho);
                foreach (var arquivo in arquivos)
                {
                    try { Le(Assembly.LoadFrom(arquivo)); }
                    catch (Exception ex) { Log.Escreve("assembly not read: " + arquivo + ": " + ex.Message); }
                }
            }
            LeCarregados();
        }

        /// <summary>Reads the contracts of the assemblies loaded in this process (when it runs inside a test).</summary>
        public static void LeCarregados()
        {
            foreach (var a in AppDomain.CurrentDomain.GetAssemblies()) Le(a);
        }

        /// <summary>The types of an assembly, those that load where some of them don't.</summary>
        internal static Type[] TiposDe(Assembly a)
        {
            try { return a.GetTypes(); }
            catch (ReflectionTypeLoadException ex) { return ex.Types.Where(t => t != null).ToArray(); }
        }

        static void Le(Assembly a)
        {
            lock (lidos)
            {
                if (a.IsDynamic || a.GlobalAssemblyCache || !lidos.Add(a.FullName)) return;
                var tipos = TiposDe(a);
                // Contracts that a client of the assembly uses come first.
                var usados = new HashSet<Type>(tipos.Select(t => t.BaseType)
                    .Where(b => b != null && b.IsGenericType && b.GetGenericTypeDefinition() == typeof(ClientBase<>))
                    .Select(b => b.GetGenericArguments()[0]));
                var contratos = tipos.Where(t => t.IsInterface && t.IsDefined(typeof(ServiceContractAttribute), false))
                    .OrderBy(t => usados.Contains(t) ? 0 : 1).ToList();
                int n = 0;
                foreach (var c in contratos)
                {
                    var servico = NomeServico(c.Name);
                    List<Operacao> ops;
                    if (!porServico.TryGetValue(servico, out ops)) porServico[servico] = ops = new List<Operacao>();
                    foreach (var m in c.GetMethods())
                    {
                        var p = m.GetParameters();
                        if (!m.IsDefined(typeof(OperationContractAttribute), false) || p.Length != 1) continue;
                        var pedido = Mensagem(p[0].ParameterType);
                        var resposta = Mensagem(m.ReturnType);
                        if (pedido == null || resposta == null) continue;
                        ops.Add(new Operacao
                        {
                            Servico = servico,
                            Nome = pedido.WrapperName ?? p[0].ParameterType.Name,
                            Namespace = pedido.WrapperNamespace ?? NamespaceDe(c),
                            TipoPedido = p[0].ParameterType,
                            TipoResposta = m.ReturnType,
                            NomeResposta = resposta.WrapperName ?? m.ReturnType.Name,
                            NamespaceResposta = resposta.WrapperNamespace ?? NamespaceDe(c)
                        });
                        n++;
                    }
                }
                if (n > 0) Log.Escreve(string.Format("{0}: {1} contracts, {2} operations", a.GetName().Name, contratos.Count, n));
            }
        }

        static MessageContractAttribute Mensagem(Type t)
        {
            return (MessageContractAttribute)t.GetCustomAttributes(typeof(MessageContractAttribute), false).FirstOrDefault();
        }

        static string NamespaceDe(Type contrato)
        {
            return ((ServiceContractAttribute)contrato.GetCustomAttributes(typeof(ServiceContractAttribute), false)[0]).Namespace;
        }

        /// <summary>The names of the services served.</summary>
        public static List<string> Servicos()
        {
            lock (lidos) return porServico.Keys.ToList();
        }

        /// <summary>"GpnSetorRNImpl" and "GpnSetorRNImplService" give "GpnSetor"; "TalonarioSoap" gives "Talonario".</summary>
        public static string NomeServico(string nome)
        {
            foreach (var fim in new[] { "Service", "RNImpl", "Soap" })
                if (nome.EndsWith(fim, StringComparison.OrdinalIgnoreCase) && nome.Length > fim.Length) nome = nome.Substring(0, nome.Length - fim.Length);
            return nome;
        }

        /// <summary>
        /// The operation a request is for: the service is the last segment of the address that
        /// names one ("/GpnSetorRNImpl/GpnSetorRNImplService", "/sit/TalonarioSoap"), the operation
        /// the body's element; without a service in the address, the element alone.
        /// </summary>
        public static Operacao Busca(string caminho, string elemento, string ns)
        {
            for (int tentativa = 0; tentativa < 2; tentativa++)
            {
                lock (lidos)
                {
                    foreach (var segmento in caminho.Split(new[] { '/' }, StringSplitOptions.RemoveEmptyEntries).Reverse())
                    {
                        List<Operacao> ops;
                        if (porServico.TryGetValue(NomeServico(Path.GetFileNameWithoutExtension(segmento)), out ops))
                            return ops.FirstOrDefault(o => o.Nome == elemento && o.Namespace == ns) ?? ops.FirstOrDefault(o => o.Nome == elemento);
                    }
                    var todas = porServico.Values.SelectMany(o => o).Where(o => o.Nome == elemento && o.Namespace == ns).ToList();
                    if (todas.Select(o => o.Servico).Distinct().Count() == 1) return todas[0];
                }
                LeCarregados();
            }
            return null;
        }

        /// <summary>An XmlSerializer for a type written as the element raiz/ns (cached: they are slow to make).</summary>
        public static XmlSerializer Serializador(Type tipo, string raiz, string ns)
        {
            var chave = tipo.AssemblyQualifiedName + "|" + raiz + "|" + ns;
            lock (serializadores)
            {
                XmlSerializer s;
                if (!serializadores.TryGetValue(chave, out s))
                {
                    // A body member with no XmlElement of its own is written in its MessageBodyMember's namespace, as WCF does.
                    var sobre = new XmlAttributeOverrides();
                    foreach (var m in Operacao.Membros(tipo))
                    {
                        if (m.IsDefined(typeof(XmlElementAttribute), true) || m.IsDefined(typeof(XmlArrayAttribute), true)) continue;
                        var corpo = (MessageBodyMemberAttribute)m.GetCustomAttributes(typeof(MessageBodyMemberAttribute), true)[0];
                        var xa = new XmlAttributes();
                        xa.XmlElements.Add(new XmlElementAttribute(corpo.Name ?? m.Name) { Namespace = corpo.Namespace ?? ns });
                        sobre.Add(tipo, m.Name, xa);
                    }
                    serializadores[chave] = s = new XmlSerializer(tipo, sobre, new Type[0], new XmlRootAttribute(raiz) { Namespace = ns }, null);
                }
                return s;
            }
        }
    }
}
