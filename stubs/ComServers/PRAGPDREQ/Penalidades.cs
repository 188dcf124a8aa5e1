// Stand-in for the link of the requests server (GPD) to the penalty system: when a defence or an
// appeal of a case is judged or its judgment cancelled, the GPD server has the penalty system run
// the event of that judgment on the case. The PRAGPDREQ stand-in does it through the penalty
// system's event service (GpnEvento.executaOperacao) with the program's own web-service client
// (ZALVORO, loaded by the penalty module, reached late-bound: this assembly does not reference it).
namespace ComServers
{
    using System;
    using System.Linq;
    using System.Reflection;
    using Microsoft.VisualBasic.CompilerServices;

    internal static class Penalidades
    {
        /// <summary>
        /// The event of the case for the judgment of a request of the service (its sigla), or for
        /// its cancellation; null for a service that is no defence or appeal of a case.
        /// </summary>
        internal static string Evento(string sSigla, bool bCancelamento)
        {
            string sJulgamento;
            if (sSigla.StartsWith("DEF-")) sJulgamento = "JULGAMENTO_DEFESA";
            else if (sSigla.StartsWith("REC-") && sSigla.EndsWith("-1")) sJulgamento = "JULGAMENTO_RECURSO_JARI";
            else if (sSigla.StartsWith("REC-") && sSigla.EndsWith("-2")) sJulgamento = "JULGAMENTO_RECURSO_CETRAN";
            else return null;
            return bCancelamento ? "CANCELAMENTO_" + sJulgamento : sJulgamento;
        }

        /// <summary>
        /// Has the penalty system run the event on the request's case, with the judgment: the
        /// result (codigoResultado 2 when it carries the request out, else 1), its GPD result,
        /// opinion, standard text and date, or the motive of the cancellation.
        /// </summary>
        internal static void ExecutaEvento(string sEvento, Requerimento oReq, bool bEfetiva, long lCodTextoExec, DateTime dData, string sObservacao, int iNroIntMotCancJulg)
        {
            Assembly oZalvoro = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(a => a.GetName().Name == "ZALVORO") ?? Assembly.Load("ZALVORO");
            Type tGen = oZalvoro.GetType("ZALVORO.CGpnGen", true);
            object oBind = tGen.GetMethod("GetBind", Type.EmptyTypes).Invoke(null, null);
            object oEndereco = tGen.GetMethod("GetEndpointAddress", new[] { typeof(string) }).Invoke(null, new object[] { "GpnEvento" });
            object oCliente = Activator.CreateInstance(oZalvoro.GetType("ZALVORO.GpnEventoWS.GpnEventoRNImplClient", true), oBind, oEndereco);
            try
            {
                tGen.GetMethod("gSubSetaDadosSessao").Invoke(null, new[] { oCliente });

                object oDefesa = Novo(oZalvoro, "defesaRecursoED");
                Define(oDefesa, "nroProtocoloGpd", oReq.NroReq);
                Define(oDefesa, "codProcessoPenalidade", oReq.CodProcesso);
                Define(oDefesa, "codGddTpDefesaRecurso", Instancia(oReq.Sigla));

                object oJulgamento = Novo(oZalvoro, "julgamentoED");
                Define(oJulgamento, "codProcessoPenalidade", oReq.CodProcesso);
                Define(oJulgamento, "codGddTpDefesaRecurso", Instancia(oReq.Sigla));
                NewLateBinding.LateSet(oJulgamento, null, "defesaRecursoED", new[] { oDefesa }, null, null);
                if (iNroIntMotCancJulg > 0)
                {
                    Define(oJulgamento, "nroIntMotCancJulg", iNroIntMotCancJulg);
                }
                else
                {
                    Define(oJulgamento, "codigoResultado", bEfetiva ? 2 : 1);
                    Define(oJulgamento, "nroIntResultServGpd", oReq.NroIntResultServ);
                    Define(oJulgamento, "dthJulgamento", dData);
                    if (lCodTextoExec > 0) Define(oJulgamento, "codTextoExecGpd", lCodTextoExec);
                    NewLateBinding.LateSet(oJulgamento, null, "parecer", new object[] { oReq.Parecer }, null, null);
                }
                NewLateBinding.LateSet(oJulgamento, null, "observacao", new object[] { sObservacao ?? "" }, null, null);

                object oOperacao = Novo(oZalvoro, "operacaoED");
                Define(oOperacao, "codProcesso", oReq.CodProcesso);
                Define(oOperacao, "codigoEventoEnum", Enum.Parse(oZalvoro.GetType("ZALVORO.GpnEventoWS.codigoEventoEnum", true), sEvento));
                NewLateBinding.LateSet(oOperacao, null, "julgamentoED", new[] { oJulgamento }, null, null);
                NewLateBinding.LateSet(oOperacao, null, "defesaRecursoED", new[] { oDefesa }, null, null);

                NewLateBinding.LateCall(oCliente, null, "executaOperacao", new[] { oOperacao }, null, null, null, true);
            }
            finally
            {
                ((IDisposable)oCliente).Dispose();
            }
        }

        /// <summary>
        /// The kind of the request for the penalty system (codGddTpDefesaRecurso): 1 defence,
        /// 2 JARI appeal, 3 CETRAN appeal.
        /// </summary>
        private static short Instancia(string sSigla)
        {
            return (short)(sSigla.StartsWith("DEF-") ? 1 : sSigla.EndsWith("-2") ? 3 : 2);
        }

        private static object Novo(Assembly oZalvoro, string sTipo)
        {
            return Activator.CreateInstance(oZalvoro.GetType("ZALVORO.GpnEventoWS." + sTipo, true));
        }

        /// <summary>
        /// Sets a value field of an ED and its Specified flag, without which the client leaves it
        /// out of the request.
        /// </summary>
        private static void Define(object oED, string sCampo, object vValor)
        {
            NewLateBinding.LateSet(oED, null, sCampo, new[] { vValor }, null, null);
            NewLateBinding.LateSet(oED, null, sCampo + "Specified", new object[] { true }, null, null);
        }
    }
}
