// Stand-in for the add-on module PRAGPDREQ (ProgId pragpdreq.geral), the requests (GPD) module,
// installed on this machine beside the program (see the Modulos section of
// ComServers.settings.xml), with the members the penalty and reports modules call late-bound: it
// finds, judges (executes), routes, instructs, archives and shows the requests its store keeps
// (Requerimentos.cs), and the judgment of a defence or appeal, or its cancellation, reaches the
// case in the penalty system (Penalidades.cs). Its own screens and menus are not rebuilt.
namespace ComServers
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Data;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;

    [ProgId("pragpdreq.geral"), ComVisible(true)]
    public class PRAGPDREQ : AutoModulo
    {
        private const string Titulo = "Requerimentos";

        /// <summary>
        /// The request (service, situation, routing, whether it went to the rapporteur), or
        /// nothing, after a warning, when there is none with that number.
        /// </summary>
        public RequerimentoGpd ConsultaSimples(object lNroReq)
        {
            Requerimento oReq = Busca(lNroReq);
            return oReq == null ? null : new RequerimentoGpd(oReq);
        }

        /// <summary>
        /// Executes (judges) the request: records the result, the opinion and the data of the
        /// service (date, observation) and moves the request on, executed. False, after a warning,
        /// when it can't be done.
        /// </summary>
        public bool executa7(object lNroReq, object iNroIntResultServ, object sParecer, object oDados)
        {
            return executa9(lNroReq, iNroIntResultServ, sParecer, oDados, 0);
        }

        /// <summary>
        /// As executa7, with the standard text the opinion came from.
        /// </summary>
        public bool executa9(object lNroReq, object iNroIntResultServ, object sParecer, object oDados, object lCodTextoExec = null)
        {
            Requerimento oReq = Busca(lNroReq);
            if (oReq == null) return false;
            if (!oReq.EmAberto)
            {
                return Aviso("O requerimento " + oReq.NroReq + " não pode ser executado: situação " + oReq.Situacao + ", " + oReq.Encaminhamento + ".");
            }
            if (!new CGpdGen().PodeExecutar(oReq.CodServico))
            {
                return Aviso("Operador sem permissão para executar o serviço " + oReq.Sigla + ".");
            }
            int iResultado = Conversions.ToInteger(iNroIntResultServ);
            DataTable oResultado = Banco.Consulta("SELECT efetiva FROM GPDRESULTSERV WHERE codigo = @p0", iResultado);
            if (oResultado.Rows.Count == 0)
            {
                return Aviso("Resultado " + iResultado + " inválido.");
            }
            Dictionary<string, object> aCampos = Campos(oDados);
            string sData = aCampos.ContainsKey("DATA-EXECUCAO") ? Conversions.ToString(aCampos["DATA-EXECUCAO"]) : DateTime.Today.ToString("yyyyMMdd");
            string sObservacao = aCampos.ContainsKey("OBSERVACAO") ? Conversions.ToString(aCampos["OBSERVACAO"]) : "";
            long lTexto = lCodTextoExec == null ? 0 : Conversions.ToLong(lCodTextoExec);
            string sEvento = Penalidades.Evento(oReq.Sigla, false);

            // The penalty system runs the judgment's event on the case first; if it refuses, the
            // request stays as it was.
            oReq.NroIntResultServ = iResultado;
            oReq.Parecer = sParecer == null ? "" : Conversions.ToString(sParecer);
            if (sEvento != null && oReq.CodProcesso > 0)
            {
                Penalidades.ExecutaEvento(sEvento, oReq, Convert.ToInt32(oResultado.Rows[0][0]) == 1, lTexto,
                    DateTime.ParseExact(sData, "yyyyMMdd", null), sObservacao, 0);
            }
            oReq.Executa(iResultado, oReq.Parecer, lTexto, sData, sObservacao);
            return true;
        }

        /// <summary>
        /// Routes the request to the routing and destination the user chooses; False when he
        /// cancels or the request can't be routed.
        /// </summary>
        public bool Encaminhar2(object lNroReq)
        {
            Requerimento oReq = Busca(lNroReq);
            if (oReq == null || !PodeEncaminhar(oReq)) return false;
            using (frmEncaminhamento oForm = new frmEncaminhamento(FormataNroReq(oReq.NroReq, oReq.CodServico)))
            {
                if (oForm.ShowDialog() != DialogResult.OK) return false;
                oReq.Encaminha(oForm.NroIntEncam, oForm.Destino, "ENCAMINHADO - " + Requerimento.Descricao("GPDENCAMINHAMENTO", oForm.NroIntEncam));
            }
            return true;
        }

        /// <summary>
        /// Routes the requests of the collection (objects with nroReq) together, to the routing
        /// and destination the user chooses; False when he cancels or one of them can't be routed.
        /// </summary>
        public bool EncaminharEmLoteListaGpn(object iOpcao, object oRequerimentos)
        {
            List<Requerimento> aReqs = new List<Requerimento>();
            foreach (object oItem in (IEnumerable)oRequerimentos)
            {
                Requerimento oReq = Busca(NewLateBinding.LateGet(oItem, null, "nroReq", new object[0], null, null, null));
                if (oReq == null || !PodeEncaminhar(oReq)) return false;
                aReqs.Add(oReq);
            }
            if (aReqs.Count == 0) return false;
            using (frmEncaminhamento oForm = new frmEncaminhamento(string.Join(", ", aReqs.Select(r => r.NroReq))))
            {
                if (oForm.ShowDialog() != DialogResult.OK) return false;
                foreach (Requerimento oReq in aReqs)
                {
                    oReq.Encaminha(oForm.NroIntEncam, oForm.Destino, "ENCAMINHADO EM LOTE - " + Requerimento.Descricao("GPDENCAMINHAMENTO", oForm.NroIntEncam));
                }
            }
            MessageBox.Show(aReqs.Count + " requerimento(s) encaminhado(s).", Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information);
            return true;
        }

        /// <summary>
        /// Routes the request of the service, without asking, to the routing with that key (its
        /// sigla: ENCAMCOFRE…).
        /// </summary>
        public bool EncaminhaAutomatico(object lNroReq, object sChaveInterna, object iCodServ)
        {
            Requerimento oReq = Busca(lNroReq);
            if (oReq == null || !PodeEncaminhar(oReq)) return false;
            if (oReq.CodServico != Conversions.ToInteger(iCodServ))
            {
                return Aviso("O requerimento " + oReq.NroReq + " não é do serviço " + iCodServ + ".");
            }
            string sChave = Conversions.ToString(sChaveInterna);
            int iEncam = Requerimento.NumeroEncam(sChave);
            if (iEncam == 0) return Aviso("Encaminhamento " + sChave + " não cadastrado.");
            string sDescricao = Requerimento.Descricao("GPDENCAMINHAMENTO", iEncam);
            oReq.Encaminha(iEncam, sDescricao, "ENCAMINHAMENTO AUTOMÁTICO - " + sDescricao);
            return true;
        }

        /// <summary>
        /// Whether the judgment of the request can be cancelled: it is executed.
        /// </summary>
        public bool ValidaCancelaExecucao(object lNroReq)
        {
            Requerimento oReq = Busca(lNroReq);
            if (oReq == null) return false;
            if (oReq.CodSituacao != Requerimento.Executado || oReq.Ativo == 2)
            {
                return Aviso("O requerimento " + oReq.NroReq + " não está executado (situação " + oReq.Situacao + ").");
            }
            return true;
        }

        /// <summary>
        /// Cancels the judgment of the request, with the motive of the service's data
        /// (NRO-INT-MOT-CANC-JULG): the request goes back to judgment.
        /// </summary>
        public bool CancelaExecucao3(object lNroReq, object sObservacao, object oDados)
        {
            if (!ValidaCancelaExecucao(lNroReq)) return false;
            Requerimento oReq = Requerimento.Le(lNroReq);
            Dictionary<string, object> aCampos = Campos(oDados);
            int iMotivo = aCampos.ContainsKey("NRO-INT-MOT-CANC-JULG") ? Conversions.ToInteger(aCampos["NRO-INT-MOT-CANC-JULG"]) : 0;
            string sObs = sObservacao == null ? "" : Conversions.ToString(sObservacao);
            string sEvento = Penalidades.Evento(oReq.Sigla, true);
            if (sEvento != null && oReq.CodProcesso > 0)
            {
                Penalidades.ExecutaEvento(sEvento, oReq, false, 0, DateTime.Today, sObs, iMotivo);
            }
            oReq.CancelaExecucao("EXECUÇÃO CANCELADA" + (iMotivo > 0 ? " - MOTIVO " + iMotivo : "") + (sObs == "" ? "" : ": " + sObs));
            return true;
        }

        /// <summary>
        /// The history of the request (lista, from 1: one item per routing), or nothing when there
        /// is no such request.
        /// </summary>
        public HistoricoRequerimento LocalizarHistoricos2(object lNroReq)
        {
            if (Requerimento.Le(lNroReq) == null) return null;
            HistoricoRequerimento oHist = new HistoricoRequerimento();
            foreach (DataRow oLinha in Banco.Consulta("SELECT * FROM GPDHISTORICOREQ WHERE nro_req = @p0 ORDER BY seq_encam", Conversions.ToLong(lNroReq)).Rows)
            {
                oHist.lista.Add(new ItemHistorico(oLinha));
            }
            return oHist;
        }

        /// <summary>
        /// The destination of an item of a request's history.
        /// </summary>
        public string BuscaDestino(object oItem)
        {
            return ((ItemHistorico)oItem).Destino;
        }

        /// <summary>
        /// The window that archives requests in batch.
        /// </summary>
        public void ArquivarEmLote()
        {
            using (frmArquivamentoLote oForm = new frmArquivamentoLote(Arquiva))
            {
                oForm.ShowDialog();
            }
        }

        private static string Arquiva(long lNroReq, string sArquivo)
        {
            Requerimento oReq = Requerimento.Le(lNroReq);
            if (oReq == null) return lNroReq + ": requerimento não encontrado";
            if (oReq.Ativo == 2 || oReq.CodSituacao == Requerimento.Cancelado) return lNroReq + ": não arquivado, situação " + oReq.Situacao;
            int iArquiva = Requerimento.NumeroEncam("ARQUIVA");
            if (oReq.NroIntEncam == iArquiva) return lNroReq + ": já arquivado em " + oReq.Destino;
            oReq.Encaminha(iArquiva, sArquivo, "ARQUIVADO EM LOTE");
            return lNroReq + " (" + oReq.Sigla + "): arquivado em " + sArquivo;
        }

        /// <summary>
        /// The request number as it is shown (PRGPDLIB's format), for the service given by its
        /// code or its sigla.
        /// </summary>
        public string FormataNroReq(object lNroReq, object vServico)
        {
            CGpdGen oGpd = new CGpdGen();
            long lCodigo;
            object vCodigo = long.TryParse(Conversions.ToString(vServico), out lCodigo) ? lCodigo : oGpd.BuscaCodServico(Conversions.ToString(vServico));
            return oGpd.FormataNroReq(lNroReq, vCodigo);
        }

        /// <summary>
        /// A window with the request: its service, situation, routing, case, judgment and history.
        /// </summary>
        public void Detalhes(object lNroReq)
        {
            Requerimento oReq = Busca(lNroReq);
            if (oReq == null) return;
            List<string> aLinhas = new List<string>
            {
                "Requerimento: " + FormataNroReq(oReq.NroReq, oReq.CodServico),
                "Serviço: " + oReq.Sigla + " - " + new CGpdGen().BuscaServ(oReq.CodServico),
                "Situação: " + oReq.Situacao,
                "Encaminhamento: " + oReq.Encaminhamento + (oReq.Destino == "" ? "" : " - " + oReq.Destino),
                "Processo: " + oReq.CodProcesso + "    Condutor: " + oReq.CodIndiv + " - " + oReq.Requerente
            };
            if (oReq.NroIntResultServ > 0) aLinhas.Add("Resultado: " + Requerimento.Descricao("GPDRESULTSERV", oReq.NroIntResultServ) + "    Parecer: " + oReq.Parecer);
            aLinhas.Add("");
            aLinhas.Add("Histórico:");
            foreach (ItemHistorico oItem in LocalizarHistoricos2(oReq.NroReq).lista)
            {
                aLinhas.Add(oItem.Linha);
            }
            Dialogo.Mostra("Requerimento " + oReq.NroReq, string.Join(Environment.NewLine, aLinhas));
        }

        /// <summary>
        /// Instructs the requests automatically: each one still protocolled or under analysis is
        /// routed for judgment; returns a line per request telling what was done.
        /// </summary>
        public string InstrucaoAutomatica(object aNroReq)
        {
            List<string> aLinhas = new List<string>();
            int iJulgamento = Requerimento.NumeroEncam("ENCAMINHA");
            foreach (object vNroReq in (IEnumerable)aNroReq)
            {
                if (vNroReq == null) continue;
                Requerimento oReq = Requerimento.Le(vNroReq);
                if (oReq == null)
                {
                    aLinhas.Add(vNroReq + ": requerimento não encontrado");
                }
                else if (!oReq.EmAberto)
                {
                    aLinhas.Add(oReq.NroReq + " (" + oReq.Sigla + "): não instruído, situação " + oReq.Situacao + ", " + oReq.Encaminhamento);
                }
                else if (oReq.NroIntEncam == iJulgamento)
                {
                    aLinhas.Add(oReq.NroReq + " (" + oReq.Sigla + "): já encaminhado para julgamento");
                }
                else
                {
                    oReq.Encaminha(iJulgamento, "JULGAMENTO", "INSTRUÇÃO AUTOMÁTICA");
                    aLinhas.Add(oReq.NroReq + " (" + oReq.Sigla + "): instruído e " + oReq.Encaminhamento.ToLower() + ", situação " + oReq.Situacao);
                }
            }
            return string.Join(Environment.NewLine, aLinhas);
        }

        private static Requerimento Busca(object lNroReq)
        {
            Requerimento oReq = Requerimento.Le(lNroReq);
            if (oReq == null || oReq.Ativo == 2) Aviso("Requerimento " + Conversions.ToString(lNroReq) + " não encontrado.");
            return oReq == null || oReq.Ativo == 2 ? null : oReq;
        }

        private static bool PodeEncaminhar(Requerimento oReq)
        {
            return oReq.CodSituacao != Requerimento.Cancelado || Aviso("O requerimento " + oReq.NroReq + " está cancelado.");
        }

        /// <summary>
        /// The fields (CAMPOED name and value) of the service's data.
        /// </summary>
        private static Dictionary<string, object> Campos(object oDados)
        {
            Dictionary<string, object> aCampos = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            object oCampos = oDados == null ? null : NewLateBinding.LateGet(oDados, null, "campos", new object[0], null, null, null);
            if (oCampos == null) return aCampos;
            foreach (object oCampo in (IEnumerable)oCampos)
            {
                aCampos[Conversions.ToString(NewLateBinding.LateGet(oCampo, null, "nome", new object[0], null, null, null))] = NewLateBinding.LateGet(oCampo, null, "valor", new object[0], null, null, null);
            }
            return aCampos;
        }

        private static bool Aviso(string sTexto)
        {
            MessageBox.Show(sTexto, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
            return false;
        }
    }

    /// <summary>
    /// A request as ConsultaSimples gives it.
    /// </summary>
    [ComVisible(true)]
    public class RequerimentoGpd
    {
        internal RequerimentoGpd(Requerimento oReq)
        {
            nroReq = oReq.NroReq;
            codServ = oReq.CodServico;
            codSituacao = oReq.CodSituacao;
            nroIntEncam = oReq.NroIntEncam;
            ativo = oReq.Ativo;
            indEncRelator = oReq.IndEncRelator;
        }

        public long nroReq { get; private set; }
        public int codServ { get; private set; }
        public int codSituacao { get; private set; }
        public int nroIntEncam { get; private set; }
        public int ativo { get; private set; }
        public int indEncRelator { get; private set; }
    }

    /// <summary>
    /// The history of a request: lista holds an ItemHistorico per routing, from 1.
    /// </summary>
    [ComVisible(true)]
    public class HistoricoRequerimento
    {
        public Collection lista { get; private set; } = new Collection();
    }

    /// <summary>
    /// A line of a request's history: the dates (yyyymmdd) of the routing and of the transaction,
    /// its time (hhmmss), the routing, its sequence and text.
    /// </summary>
    [ComVisible(true)]
    public class ItemHistorico
    {
        internal ItemHistorico(DataRow oLinha)
        {
            seqEncam = Convert.ToInt32(oLinha["seq_encam"]);
            samdEncam = Convert.ToString(oLinha["samd_encam"]);
            samdTrans = Convert.ToString(oLinha["samd_trans"]);
            hmsTrans = Convert.ToInt32(oLinha["hms_trans"]);
            nroIntEncam = Convert.ToInt32(oLinha["nro_int_encam"]);
            txtHist = Convert.ToString(oLinha["txt_hist"]);
            Destino = Convert.ToString(oLinha["destino"]);
            Operador = Convert.ToString(oLinha["operador"]);
        }

        internal string Destino { get; private set; }
        internal string Operador { get; private set; }

        public int seqEncam { get; private set; }
        public string samdEncam { get; private set; }
        public string samdTrans { get; private set; }
        public int hmsTrans { get; private set; }
        public int nroIntEncam { get; private set; }
        public int nroRemessa { get { return 0; } }
        public int nroIntDilig { get { return 0; } }
        public string txtHist { get; private set; }

        internal string Linha
        {
            get
            {
                return new CFunGen().ForData(samdEncam) + " " + new CFunGen().ForHora(Convert.ToString(hmsTrans)) + "  " +
                    Requerimento.Descricao("GPDENCAMINHAMENTO", nroIntEncam) + (Destino == "" ? "" : " - " + Destino) + "  " + txtHist + " (" + Operador + ")";
            }
        }
    }
}
