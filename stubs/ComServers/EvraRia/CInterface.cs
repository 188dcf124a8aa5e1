// Stand-in for EvraRia.CInterface (ProgId EvraRia.CInterface): the user-interface services of
// the VB6 library (its windows, its settings flags, the objects it hands out). Its windows are
// not rebuilt: each one shows, in a plain window, what it was asked for, from the objects and
// the local domain database it is given.
namespace ComServers
{
    using System;
    using System.Data;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using Microsoft.VisualBasic.CompilerServices;

    [ProgId("EvraRia.CInterface"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CInterface : EvraRia.CInterface
    {
        private ObveTra.GDDtrataBD moTrataBD;
        private object moMDI;
        private EvraRia.CRelatorios moRelatorios;

        public bool ForcarBotoesItensMenu { get; set; }
        public bool ForcarShowInfoMousePRList { get; set; }
        public bool NaoAutoOcultarPainelCriterios { get; set; }

        /// <summary>
        /// The application's data object and main window.
        /// </summary>
        public void InicializaInfo(ref object oGDDtrataBDapp, ref object oFormMDIapp)
        {
            moTrataBD = (ObveTra.GDDtrataBD)oGDDtrataBDapp;
            moMDI = oFormMDIapp;
        }

        public object pMDI
        {
            get { return moMDI; }
        }

        /// <summary>
        /// The data object given to InicializaInfo, or else one of its own.
        /// </summary>
        public ObveTra.GDDtrataBD pTrataBD
        {
            get
            {
                if (moTrataBD == null) moTrataBD = new GDDtrataBD();
                return moTrataBD;
            }
        }

        public EvraRia.CRelatorios CreateCRelatorios()
        {
            moRelatorios = new CRelatorios();
            return moRelatorios;
        }

        /// <summary>
        /// The reports object made last (one is made when none was).
        /// </summary>
        public EvraRia.CRelatorios pRelatorios
        {
            get { return moRelatorios ?? CreateCRelatorios(); }
        }

        /// <summary>
        /// The holder through which a hosted form and its container reach each other
        /// (frmParent).
        /// </summary>
        public object CreateInstanceFrmParent()
        {
            return new FrmParent();
        }

        public void CarregaConsultaTabelaDominios(bool bJanelaMDIchild, ref object oAutoModulos)
        {
            Dialogo.Mostra("Consulta Tabelas de Domínio", "Tabelas do banco de dados local (" + Banco.Arquivo + "):" + Environment.NewLine + string.Join(Environment.NewLine, Banco.Tabelas().Select(t => t.Key + ": " + t.Value + " registro(s)")));
        }

        /// <summary>
        /// The list of the system's changes comes from the host, which is not here: nothing to
        /// show unless the opening is forced.
        /// </summary>
        public void CarregaJanelaAlteracoesSistema(bool bJanelaMDIchild, string sVersaoApp, bool bForcaAbertura)
        {
            if (bForcaAbertura)
            {
                Dialogo.Mostra("Alterações do Sistema", "Nenhuma alteração registrada para a versão " + sVersaoApp + ".");
            }
        }

        /// <summary>
        /// Builds the local database again (the tables of the loaded modules) and says so.
        /// </summary>
        public void CarregaJanelaAtualizacaoTabelas(bool bJanelaMDIchild, ref object oAutoModulos)
        {
            Array aSistemas = new ObveTra.tpSistemasGDD[0];
            if (oAutoModulos != null) ((ObveTra.CAutoModulos)oAutoModulos).RetornaSistemas(ref aSistemas);
            pTrataBD.AtualizaTodasTabelas(ref aSistemas);
            Dialogo.Mostra("Atualização de Tabelas", "Tabelas atualizadas em " + DateTime.Now.ToString("dd/MM/yyyy HH:mm") + ":" + Environment.NewLine + string.Join(Environment.NewLine, Banco.Tabelas().Select(t => t.Key)));
        }

        public void CarregaListaMensagensRecebidas()
        {
            Dialogo.Mostra("Mensagens Recebidas", "Nenhuma mensagem recebida pelo operador " + CSysCom.Programa.Operador + ".");
        }

        /// <summary>
        /// Shows the local database; returns False, as no database was closed.
        /// </summary>
        public object CarregaManutencaoMDB(ref object objNothing)
        {
            Dialogo.Mostra("Bancos de Dados", "Banco de dados local: " + Banco.Arquivo + Environment.NewLine + string.Join(Environment.NewLine, Banco.Tabelas().Select(t => t.Key + ": " + t.Value + " registro(s)")));
            return false;
        }

        public void CarregaRegistroAutomodulos(ref object oCAutoMod, bool bPodeDepurar)
        {
            CAutoModulos oHost = oCAutoMod as CAutoModulos;
            Dialogo.Mostra("Módulos Externos", oHost == null ? "Nenhum gerenciador de automódulos." : oHost.Descricao());
        }

        /// <summary>
        /// The mirror of a postal document (AR or process) comes from the post office's
        /// service, which is not here: the window tells which document was asked for.
        /// </summary>
        public void CarregaEspelhoAR(ref object oControle, EvraRia.enTipoDocECT enTpDoc, string sDoc)
        {
            Dialogo.Mostra("Espelho do Documento", "Documento " + enTpDoc + " " + sDoc + ": espelho não disponível sem o serviço dos Correios.");
        }

        /// <summary>
        /// Fills the combo (cleared first when bLimpar) with the titles of the standard texts for
        /// the client, service, routing and result: "title|code" (table TEXTOPADRAO; a text
        /// for client * or service 0 serves any).
        /// </summary>
        public void MontaComboTituloTextoPadrao2(object oCombo, string sCliente, int iCodServico, int iCodEncam, string sResultado, bool bLinhaEmBranco, bool bCodigoComTitulo, bool bLimpar)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo, titulo FROM TEXTOPADRAO WHERE (cliente = '*' OR cliente = @p0) AND (cod_servico = 0 OR cod_servico = @p1) AND (cod_encam = 0 OR cod_encam = @p2) AND resultado = @p3 ORDER BY titulo", sCliente ?? "", iCodServico, iCodEncam, sResultado ?? "");
            string sDelim = Conversions.ToString(NewLateBinding.LateGet(oCombo, null, "ColDelim", new object[0], null, null, null));
            if (bLimpar) NewLateBinding.LateCall(oCombo, null, "Clear", new object[0], null, null, null, true);
            if (bLinhaEmBranco) NewLateBinding.LateCall(oCombo, null, "AddItem", new object[] { " " + sDelim }, null, null, null, true);
            foreach (DataRow oLinha in oTabela.Rows)
            {
                string sTitulo = (bCodigoComTitulo ? oLinha["codigo"] + " - " : "") + oLinha["titulo"];
                NewLateBinding.LateCall(oCombo, null, "AddItem", new object[] { sTitulo + sDelim + oLinha["codigo"] }, null, null, null, true);
            }
        }

        /// <summary>
        /// The standard text of that code, Nothing when there is none.
        /// </summary>
        public object BuscaTextosPadrao(object iCodigo)
        {
            DataTable oTabela = Banco.Consulta("SELECT codigo, titulo, texto FROM TEXTOPADRAO WHERE codigo = @p0", Conversions.ToLong(iCodigo));
            if (oTabela.Rows.Count == 0) return null;
            TextoPadraoED oTexto = new TextoPadraoED();
            oTexto.Codigo = Convert.ToInt32(oTabela.Rows[0]["codigo"]);
            oTexto.Titulo = Convert.ToString(oTabela.Rows[0]["titulo"]);
            oTexto.Texto = Convert.ToString(oTabela.Rows[0]["texto"]);
            return oTexto;
        }

        /// <summary>
        /// Closes the windows of the stand-ins still open.
        /// </summary>
        public void FecharJanelas()
        {
            Dialogo.FechaTodos();
        }

        public object FinalizaClasse()
        {
            moTrataBD = null;
            moMDI = null;
            moRelatorios = null;
            return true;
        }
    }

    /// <summary>
    /// The holder CInterface.CreateInstanceFrmParent returns.
    /// </summary>
    public class FrmParent
    {
        public object frmParent { get; set; }
    }
}
