// Stand-in for the store of the requests module PRAGPDREQ: the GPD requests (defences, appeals,
// CNH seizures) and their history, kept in the stand-ins' local database (tables GPDREQUERIMENTO
// and GPDHISTORICOREQ of ComServers.Dominios.sql, seeded with the requests of the sample cases),
// with the services, situations, routings and results of the domain tables GPDSERVICO,
// GPDSITUACAOREQ, GPDENCAMINHAMENTO and GPDRESULTSERV.
namespace ComServers
{
    using System;
    using System.Data;
    using Microsoft.VisualBasic.CompilerServices;

    /// <summary>
    /// One request as the store keeps it.
    /// </summary>
    internal sealed class Requerimento
    {
        internal const int Protocolado = 1;
        internal const int EmAnalise = 2;
        internal const int Executado = 3;
        internal const int Cancelado = 4;

        internal long NroReq;
        internal int CodServico;
        internal string Sigla;
        internal int CodSituacao;
        internal int NroIntEncam;
        internal string Destino;
        internal int IndEncRelator;
        internal int Ativo;
        internal long CodProcesso;
        internal long CodIndiv;
        internal string Requerente;
        internal int NroIntResultServ;
        internal string Parecer;

        /// <summary>
        /// The request numbered nroReq, or null.
        /// </summary>
        internal static Requerimento Le(object lNroReq)
        {
            DataTable oTabela = Banco.Consulta("SELECT r.*, s.sigla FROM GPDREQUERIMENTO r LEFT JOIN GPDSERVICO s ON s.codigo = r.cod_servico WHERE r.nro_req = @p0", Conversions.ToLong(lNroReq));
            if (oTabela.Rows.Count == 0) return null;
            DataRow oLinha = oTabela.Rows[0];
            return new Requerimento
            {
                NroReq = Convert.ToInt64(oLinha["nro_req"]),
                CodServico = Inteiro(oLinha["cod_servico"]),
                Sigla = Convert.ToString(oLinha["sigla"]),
                CodSituacao = Inteiro(oLinha["cod_situacao"]),
                NroIntEncam = Inteiro(oLinha["nro_int_encam"]),
                Destino = Convert.ToString(oLinha["destino"]),
                IndEncRelator = Inteiro(oLinha["ind_enc_relator"]),
                Ativo = Inteiro(oLinha["ativo"]),
                CodProcesso = oLinha["cod_processo"] is DBNull ? 0 : Convert.ToInt64(oLinha["cod_processo"]),
                CodIndiv = oLinha["cod_indiv"] is DBNull ? 0 : Convert.ToInt64(oLinha["cod_indiv"]),
                Requerente = Convert.ToString(oLinha["requerente"]),
                NroIntResultServ = Inteiro(oLinha["nro_int_result_serv"]),
                Parecer = Convert.ToString(oLinha["parecer"])
            };
        }

        /// <summary>
        /// The number of the routing (GPDENCAMINHAMENTO) with that sigla.
        /// </summary>
        internal static int NumeroEncam(string sSigla)
        {
            return new CGpdGen().BuscaNroIntEncam(sSigla);
        }

        private static int Inteiro(object vValor)
        {
            return vValor is DBNull ? 0 : Convert.ToInt32(vValor);
        }

        internal string Situacao
        {
            get { return Descricao("GPDSITUACAOREQ", CodSituacao); }
        }

        internal string Encaminhamento
        {
            get { return Descricao("GPDENCAMINHAMENTO", NroIntEncam); }
        }

        /// <summary>
        /// Whether the request can still be judged, routed or instructed: present, neither
        /// executed nor cancelled, and not archived.
        /// </summary>
        internal bool EmAberto
        {
            get { return Ativo != 2 && CodSituacao != Executado && CodSituacao != Cancelado && NroIntEncam != NumeroEncam("ARQUIVA"); }
        }

        internal static string Descricao(string sTabela, object vCodigo)
        {
            DataTable oTabela = Banco.Consulta("SELECT descricao FROM " + Banco.NomeTabela(sTabela) + " WHERE codigo = @p0", vCodigo);
            return oTabela.Rows.Count == 0 ? "" : Convert.ToString(oTabela.Rows[0][0]);
        }

        /// <summary>
        /// Routes the request (routing number, destination) and writes the line of its history;
        /// a request just protocolled goes under analysis, and one routed for judgment goes to the
        /// rapporteur.
        /// </summary>
        internal void Encaminha(int iNroIntEncam, string sDestino, string sTexto)
        {
            NroIntEncam = iNroIntEncam;
            Destino = sDestino ?? "";
            if (CodSituacao == Protocolado) CodSituacao = EmAnalise;
            if (iNroIntEncam == NumeroEncam("ENCAMINHA")) IndEncRelator = 1;
            Banco.Executa("UPDATE GPDREQUERIMENTO SET nro_int_encam = @p1, destino = @p2, cod_situacao = @p3, ind_enc_relator = @p4 WHERE nro_req = @p0",
                NroReq, NroIntEncam, Destino, CodSituacao, IndEncRelator);
            Historico(sTexto);
        }

        /// <summary>
        /// Records the judgment: the result, opinion, standard text and date, the request executed.
        /// </summary>
        internal void Executa(int iNroIntResultServ, string sParecer, long lCodTextoExec, string sSamdExecucao, string sObservacao)
        {
            CodSituacao = Executado;
            NroIntEncam = NumeroEncam("EXECUTA");
            NroIntResultServ = iNroIntResultServ;
            Parecer = sParecer ?? "";
            Banco.Executa("UPDATE GPDREQUERIMENTO SET cod_situacao = @p1, nro_int_encam = @p2, nro_int_result_serv = @p3, parecer = @p4, cod_texto_exec = @p5, samd_execucao = @p6, observacao = @p7 WHERE nro_req = @p0",
                NroReq, CodSituacao, NroIntEncam, NroIntResultServ, Parecer, lCodTextoExec, sSamdExecucao, sObservacao ?? "");
            Historico("EXECUTADO - " + Descricao("GPDRESULTSERV", iNroIntResultServ) + (Parecer == "" ? "" : ": " + Parecer));
        }

        /// <summary>
        /// Cancels the judgment: the request goes back under analysis, routed for judgment, without
        /// result or opinion.
        /// </summary>
        internal void CancelaExecucao(string sTexto)
        {
            CodSituacao = EmAnalise;
            NroIntEncam = NumeroEncam("ENCAMINHA");
            NroIntResultServ = 0;
            Parecer = "";
            Banco.Executa("UPDATE GPDREQUERIMENTO SET cod_situacao = @p1, nro_int_encam = @p2, nro_int_result_serv = NULL, parecer = NULL, cod_texto_exec = NULL, samd_execucao = NULL WHERE nro_req = @p0",
                NroReq, CodSituacao, NroIntEncam);
            Historico(sTexto);
        }

        /// <summary>
        /// Adds a line to the request's history, with the current routing and destination, the
        /// date and time and the operator.
        /// </summary>
        private void Historico(string sTexto)
        {
            DateTime dAgora = DateTime.Now;
            Banco.Executa("INSERT INTO GPDHISTORICOREQ (nro_req, seq_encam, samd_encam, samd_trans, hms_trans, nro_int_encam, destino, operador, txt_hist) " +
                "SELECT @p0, IFNULL(MAX(seq_encam), 0) + 1, @p1, @p1, @p2, @p3, @p4, @p5, @p6 FROM GPDHISTORICOREQ WHERE nro_req = @p0",
                NroReq, dAgora.ToString("yyyyMMdd"), Convert.ToInt32(dAgora.ToString("HHmmss")), NroIntEncam, Destino, Configuracao.Atual.Operador, sTexto);
        }
    }
}
