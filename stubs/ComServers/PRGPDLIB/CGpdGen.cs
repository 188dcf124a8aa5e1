// Stand-in for PRGPDLIB.CGpdGen (ProgId PRGPDLIB.CGpdGen): the general object of the requests
// (GPD) library, which the penalty module creates to judge defences and appeals and to homologate
// CNH seizures. It answers from the local domain tables (GPDSERVICO, GPDRESULTSERV,
// GPDSITUACAOREQ, GPDENCAMINHAMENTO in ComServers.Dominios.sql) and from the operator's
// permissions; the requests themselves belong to the PRAGPDREQ module, which is not here.
namespace ComServers
{
    using System;
    using System.Data;
    using System.Runtime.InteropServices;
    using Microsoft.VisualBasic.CompilerServices;

    [ProgId("PRGPDLIB.CGpdGen"), ComVisible(true)]
    public class CGpdGen
    {
        /// <summary>
        /// The code of the service with that sigla (DEF-SDD, REC-SDD-1, REC-CNH…); 0 when none.
        /// </summary>
        public int BuscaCodServico(string sSigla)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo FROM GPDSERVICO WHERE sigla = @p0", sSigla ?? "");
            return oTabela.Rows.Count == 0 ? 0 : Convert.ToInt32(oTabela.Rows[0][0]);
        }

        /// <summary>
        /// The name of the service.
        /// </summary>
        public string BuscaServ(object iCodServ)
        {
            return Campo("SELECT nome FROM GPDSERVICO WHERE codigo = @p0", iCodServ);
        }

        /// <summary>
        /// Whether the operator may execute (judge) the requests of the service: a tool of window
        /// GPD whose transaction is the service's sigla.
        /// </summary>
        public bool PodeExecutar(object iCodServ)
        {
            string sSigla = Campo("SELECT sigla FROM GPDSERVICO WHERE codigo = @p0", iCodServ);
            return sSigla != "" && CSysCom.Programa.PossuiPerm2("GPD", sSigla);
        }

        /// <summary>
        /// The description of a request's situation.
        /// </summary>
        public string BuscaSituacao(object iCodSituacao)
        {
            return Campo("SELECT descricao FROM GPDSITUACAOREQ WHERE codigo = @p0", iCodSituacao);
        }

        /// <summary>
        /// The description of a routing (encaminhamento) of a request.
        /// </summary>
        public string BuscaEncaminhamento2(object iNroIntEncam)
        {
            return Campo("SELECT descricao FROM GPDENCAMINHAMENTO WHERE codigo = @p0", iNroIntEncam);
        }

        /// <summary>
        /// The number of the routing with that sigla (EXECUTA…); 0 when none.
        /// </summary>
        public int BuscaNroIntEncam(string sSigla)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo FROM GPDENCAMINHAMENTO WHERE sigla = @p0", sSigla ?? "");
            return oTabela.Rows.Count == 0 ? 0 : Convert.ToInt32(oTabela.Rows[0][0]);
        }

        /// <summary>
        /// Fills the combo (cleared first when asked) with the results of the service: each item is
        /// the result's description, then (after the combo's ColDelim) its number and 1 when the
        /// result carries the request out (deferido, homologado), else 0.
        /// </summary>
        public void MontaComboResultServ(object oCombo, object iCodServ, bool bLimpar = true)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo, descricao, efetiva FROM GPDRESULTSERV WHERE cod_servico = @p0 ORDER BY codigo", Conversions.ToLong(iCodServ));
            string sDelim = Conversions.ToString(NewLateBinding.LateGet(oCombo, null, "ColDelim", new object[0], null, null, null));
            if (bLimpar) NewLateBinding.LateCall(oCombo, null, "Clear", new object[0], null, null, null, true);
            foreach (DataRow oLinha in oTabela.Rows)
            {
                NewLateBinding.LateCall(oCombo, null, "AddItem", new object[] { oLinha["descricao"] + sDelim + oLinha["codigo"] + sDelim + oLinha["efetiva"] }, null, null, null, true);
            }
        }

        /// <summary>
        /// A request number as it is shown: the service's prefix, then 0000/0000000-0
        /// (e.g. "REC 2024/0001234-5").
        /// </summary>
        public string FormataNroReq(object lNroReq, object iCodServ)
        {
            string sPrefixo = Campo("SELECT descricao FROM GPDSERVICO WHERE codigo = @p0", iCodServ);
            string sNumero = Conversions.ToLong(lNroReq).ToString("0000/0000000-0");
            return sPrefixo == "" ? sNumero : sPrefixo + " " + sNumero;
        }

        private static string Campo(string sSQL, object vCodigo)
        {
            DataTable oTabela = Banco.Consulta(sSQL, Conversions.ToLong(vCodigo));
            return oTabela.Rows.Count == 0 ? "" : Conversions.ToString(oTabela.Rows[0][0]);
        }
    }
}
