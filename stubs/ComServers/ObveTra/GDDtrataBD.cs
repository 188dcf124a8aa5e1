// Stand-in for ObveTra.GDDtrataBD (ProgId ObveTra.GDDtrataBD): the access to the local domain
// tables. The COM server kept them in Access databases downloaded from the host; here they are in
// the SQLite database built from ComServers.Dominios.sql (see Banco), and "downloading" them
// again builds it anew. Domain tables have the columns codigo and descricao.
namespace ComServers
{
    using System;
    using System.Data;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using ObveTra;

    [ProgId("ObveTra.GDDtrataBD"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class GDDtrataBD : ObveTra.GDDtrataBD
    {
        private readonly ObveTra.GDD moGDD;
        private object moInterface;
        private string msModuloID = "";
        private short miVersaoModulo;

        public GDDtrataBD() : this(new GDD())
        {
        }

        internal GDDtrataBD(ObveTra.GDD oGDD)
        {
            moGDD = oGDD;
        }

        public ObveTra.GDD pGDD
        {
            get { return moGDD; }
        }

        public object pInterface
        {
            get { return moInterface; }
        }

        public void SetaObjInterface(ref object oInterface)
        {
            moInterface = oInterface;
        }

        /// <summary>
        /// The module (or application) whose tables this object reads.
        /// </summary>
        public void InicializaInfoSistema(string sModuloID, short iVersaoModulo)
        {
            msModuloID = sModuloID;
            miVersaoModulo = iVersaoModulo;
        }

        public void InicializaInfoModuloAuxiliar(string sModuloID, short iVerModulo)
        {
            InicializaInfoSistema(sModuloID, iVerModulo);
        }

        /// <summary>
        /// Opens the local database (every TipoBanco is the one database of the domain tables).
        /// </summary>
        public ObveTra.PRDataBase AbrePRBanco(enTipoMDB TipoBanco = (enTipoMDB)99)
        {
            return new ComServers.PRDataBase(Banco.Arquivo);
        }

        public string PathPadraoBancosDados()
        {
            return CPaths.Caminho(GIDpaths.PathBancodeDados, "");
        }

        /// <summary>
        /// Builds the local database again from its script (the tables of every system).
        /// </summary>
        public void AtualizaTodasTabelas(ref Array vModulosID)
        {
            Banco.Reconstroi();
        }

        /// <summary>
        /// The description of the code in the domain table, "" when the table has no such code.
        /// </summary>
        public string DescrDominio(string sCodTabela, object vDominio)
        {
            DataTable oTabela = Banco.Consulta("SELECT descricao FROM " + Banco.NomeTabela(sCodTabela) + " WHERE codigo = @p0", Conversions.ToLong(vDominio));
            return oTabela.Rows.Count == 0 ? "" : Conversions.ToString(oTabela.Rows[0][0]);
        }

        /// <summary>
        /// Fills the combo (cleared first) with the domain table ordered by code: each item is
        /// "description" or "code - description", with the code as its second column (after the
        /// combo's ColDelim), and a blank item first when asked.
        /// </summary>
        public void MontaComboDominio(ref object oCombo, string sCodTabela, bool bCodigoComDescricao = true, bool bLinhaEmBranco = true)
        {
            MontaCombo(oCombo, sCodTabela, bCodigoComDescricao, bLinhaEmBranco, "codigo");
        }

        /// <summary>
        /// As MontaComboDominio; iOrdem 1 orders the items by description, 0 by code.
        /// iColunaCodigo is the combo column of the code, where the items carry it (1).
        /// </summary>
        public void MontaComboDominio2(ref object oCombo, string sCodTabela, bool bCodigoComDescricao, bool bLinhaEmBranco, int iColunaCodigo, int iOrdem)
        {
            MontaCombo(oCombo, sCodTabela, bCodigoComDescricao, bLinhaEmBranco, iOrdem == 1 ? "descricao" : "codigo");
        }

        private static void MontaCombo(object oCombo, string sCodTabela, bool bCodigoComDescricao, bool bLinhaEmBranco, string sOrdem)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo, descricao FROM " + Banco.NomeTabela(sCodTabela) + " ORDER BY " + sOrdem);
            ComboBox oComboWin = oCombo as ComboBox;
            string sDelim = oComboWin == null ? Conversions.ToString(NewLateBinding.LateGet(oCombo, null, "ColDelim", new object[0], null, null, null)) : "";
            if (oComboWin == null)
            {
                NewLateBinding.LateCall(oCombo, null, "Clear", new object[0], null, null, null, true);
            }
            else
            {
                oComboWin.Items.Clear();
            }
            if (bLinhaEmBranco) Adiciona(oCombo, oComboWin, " " + sDelim);
            foreach (DataRow oLinha in oTabela.Rows)
            {
                string sCodigo = Conversions.ToString(oLinha["codigo"]);
                string sTexto = (bCodigoComDescricao ? sCodigo + " - " : "") + Conversions.ToString(oLinha["descricao"]);
                Adiciona(oCombo, oComboWin, oComboWin == null ? sTexto + sDelim + sCodigo : sTexto);
            }
        }

        private static void Adiciona(object oCombo, ComboBox oComboWin, string sItem)
        {
            if (oComboWin == null)
            {
                NewLateBinding.LateCall(oCombo, null, "AddItem", new object[] { sItem }, null, null, null, true);
            }
            else
            {
                oComboWin.Items.Add(sItem);
            }
        }

        /// <summary>
        /// Where the backups of the local databases go.
        /// </summary>
        public void GravaPathBackups(string sPath)
        {
            Pastas.GravaValor("GDD/PathBackups", sPath);
        }

        public string LePathBackups()
        {
            return Pastas.LeValor("GDD/PathBackups");
        }

        /// <summary>
        /// Whether the local databases are backed up by themselves; returns the option written.
        /// </summary>
        public object GravaOptAutoBackup(bool bValor)
        {
            Pastas.GravaValor("GDD/OptAutoBackup", bValor ? "1" : "0");
            return bValor;
        }

        public bool LeOptAutoBackup()
        {
            return Pastas.LeValor("GDD/OptAutoBackup", "0") == "1";
        }

        public ObveTra.CEndereco CreateCEndereco()
        {
            return new ComServers.CEndereco();
        }

        public ObveTra.CFisJur CreateCFisJur()
        {
            return new ComServers.CFisJur(this);
        }

        public ObveTra.CSitGen CreateCSitGen()
        {
            return new ComServers.CSitGen(this);
        }
    }
}
