// Stand-in for ObveTra.CSitGen: lookups of the government bodies (table ORGAOS of the local
// domain database, see Banco).
namespace ComServers
{
    using System;
    using System.Data;
    using System.Runtime.InteropServices;
    using ObveTra;

    [ProgId("ObveTra.CSitGen"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CSitGen : ObveTra.CSitGen
    {
        private readonly ObveTra.GDDtrataBD moTrataBD;

        public CSitGen() : this(new GDDtrataBD())
        {
        }

        internal CSitGen(ObveTra.GDDtrataBD oTrataBD)
        {
            moTrataBD = oTrataBD;
        }

        public ObveTra.GDDtrataBD pGDDtrataBD
        {
            get { return moTrataBD; }
        }

        /// <summary>
        /// The body of that code (of the type asked: Autuador, the bodies that issue tickets, or
        /// Todos) in sElem; returns its code, 0 when none.
        /// </summary>
        public int LocalizarOrgaoPorCodigo(enTipoOrgao iTpOrgao, ref Array sElem, int lCodOrgao)
        {
            return Localiza(iTpOrgao, ref sElem, "codigo = @p1", lCodOrgao);
        }

        /// <summary>
        /// The bodies whose name holds sNomeOrgao (any, when empty) in the UF (any, when empty),
        /// by name, in sElem; returns the code of the first, 0 when none.
        /// </summary>
        public int LocalizarOrgaoPorNomeUF(enTipoOrgao iTpOrgao, ref Array sElem, string sNomeOrgao, string sUF)
        {
            return Localiza(iTpOrgao, ref sElem, "nome LIKE @p1 AND (@p2 = '' OR uf = @p2)", "%" + (sNomeOrgao ?? "").Trim() + "%", (sUF ?? "").Trim());
        }

        /// <summary>
        /// The name of the body of that code (of the type asked), "" when none.
        /// </summary>
        public string BuscaNomeOrgao(int lCodOrgao, enTipoOrgao iTpOrgao)
        {
            Array sElem = null;
            return LocalizarOrgaoPorCodigo(iTpOrgao, ref sElem, lCodOrgao) == 0 ? "" : (string)sElem.GetValue(2, 1);
        }

        /// <summary>
        /// Fills sElem as a String(3, n) read from index 1 on both dimensions: column 1 the code,
        /// 2 the name, 3 the UF, one row per body (the layout JalsaRia's prLista.AddElemento
        /// takes).
        /// </summary>
        private static int Localiza(enTipoOrgao iTpOrgao, ref Array sElem, string sFiltro, params object[] aValores)
        {
            object[] aParam = new object[aValores.Length + 1];
            aParam[0] = iTpOrgao == enTipoOrgao.Autuador ? 1 : 0;
            aValores.CopyTo(aParam, 1);
            DataTable oTabela = Banco.Consulta("SELECT codigo, nome, uf FROM ORGAOS WHERE (@p0 = 0 OR autuador = 1) AND " + sFiltro + " ORDER BY nome", aParam);
            string[,] aMat = new string[4, oTabela.Rows.Count + 1];
            for (int i = 0; i < oTabela.Rows.Count; i++)
            {
                for (int c = 0; c < 3; c++)
                {
                    aMat[c + 1, i + 1] = Convert.ToString(oTabela.Rows[i][c]);
                }
            }
            sElem = aMat;
            return oTabela.Rows.Count == 0 ? 0 : Convert.ToInt32(oTabela.Rows[0][0]);
        }
    }
}
