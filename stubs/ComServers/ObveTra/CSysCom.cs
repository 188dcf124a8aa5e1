// Stand-in for ObveTra.CSysCom (ProgId ObveTra.CSysCom): the session with the sign-in host
// (logon, operator, permissions) and with the mainframe. Neither host is rebuilt: EfetuaLogon
// logs on the operator that ComServers.settings.xml names, PossuiPerm2 answers from the tools it
// grants, and the mainframe transactions are answered by a loopback (see EnviaTransacaoH90).
// The program has one session: every CSysCom object shares its state, and CFunGen.pSysComInterno
// and CAutoModulos.pSysCom return the same object.
namespace ComServers
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using ObveTra;

    [ProgId("ObveTra.CSysCom"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CSysCom : ObveTra.CSysCom
    {
        private static readonly CSysCom moPrograma = new CSysCom();
        private static bool mbLogado;
        private static bool mbBaixarVersao;
        private static enumAmbiente miAmbienteOffLine = enumAmbiente.Nenhum;
        private static DateTime mdUltimaAtividade = DateTime.Now;
        private static readonly Dictionary<string, object> moSessao = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);

        /// <summary>
        /// The session of the program.
        /// </summary>
        internal static CSysCom Programa
        {
            get { return moPrograma; }
        }

        private static Configuracao Cfg
        {
            get { return Configuracao.Atual; }
        }

        public bool EfetuaLogon()
        {
            mbLogado = Cfg.Operador != "";
            // The sign-in host hands the session a ticket, which the web-service clients send
            // (013 CGpnGen.gSubSetaDadosSessao, 008 Modulo.gSubSetaDadosSessao).
            if (mbLogado) moSessao["LG30JV3gT30"] = Guid.NewGuid().ToString("N");
            ZeraTimeoutBloqueio();
            return mbLogado;
        }

        public void EfetuaLogoff()
        {
            mbLogado = false;
            moSessao.Clear();
        }

        public void Finaliza()
        {
            EfetuaLogoff();
        }

        public bool Logado
        {
            get { return mbLogado; }
        }

        public string Operador
        {
            get { return mbLogado ? Cfg.Operador : ""; }
        }

        public string NomeOperador
        {
            get { return mbLogado ? Cfg.NomeOperador : ""; }
        }

        public string Setor
        {
            get { return mbLogado ? Cfg.Setor : ""; }
        }

        public string Cliente
        {
            get { return mbLogado ? Cfg.Cliente : ""; }
        }

        /// <summary>
        /// The environment of the settings file while logged on; the off-line one otherwise.
        /// </summary>
        public enumAmbiente Ambiente
        {
            get { return mbLogado ? (enumAmbiente)Enum.Parse(typeof(enumAmbiente), Cfg.Ambiente, true) : miAmbienteOffLine; }
        }

        /// <summary>
        /// The environment as 012 cComboHistorico reads it: 1 development, 2 training, 0 production.
        /// </summary>
        public int AmbientePmp
        {
            get { return Ambiente == enumAmbiente.Desenvolvimento ? 1 : Ambiente == enumAmbiente.Treinamento ? 2 : 0; }
        }

        public void SetaAmbienteOffLine(enumAmbiente iAmbiente)
        {
            miAmbienteOffLine = iAmbiente;
        }

        public bool TeltalixLogado
        {
            get { return mbLogado && Cfg.TeltalixLogado; }
        }

        public bool CalmetecLogado
        {
            get { return mbLogado && Cfg.CalmetecLogado; }
        }

        public bool DetranLogado
        {
            get { return mbLogado && Cfg.DetranLogado; }
        }

        /// <summary>
        /// The host's date, this machine's here, in the form the date fields take.
        /// </summary>
        public string SAMD
        {
            get { return DateTime.Today.ToString("dd/MM/yyyy"); }
        }

        /// <summary>
        /// Whether a newer version of the application is to be installed; no version server
        /// answers here, so only what is set.
        /// </summary>
        public bool BaixarVersao
        {
            get { return mbBaixarVersao; }
            set { mbBaixarVersao = value; }
        }

        /// <summary>
        /// True when the client is credentialed for the application (the systems the settings
        /// file lists).
        /// </summary>
        public bool ValidaCredenciado(ref string sAplicacao, ref string sVersao)
        {
            string sApp = (sAplicacao ?? "").Trim();
            return Cfg.Credenciados.Exists(s => string.Equals(s, sApp, StringComparison.OrdinalIgnoreCase));
        }

        public bool PossuiPerm2(string sWindow, string sTransacao, string sFuncao = "")
        {
            return mbLogado && Cfg.PossuiPermissao(sWindow, sTransacao, sFuncao);
        }

        public void ZeraTimeoutBloqueio()
        {
            mdUltimaAtividade = DateTime.Now;
        }

        public void TrocaSenha()
        {
            Dialogo.Mostra("Trocar Senha", "A senha do operador " + Operador + " é mantida pelo servidor de autenticação, que não faz parte desta instalação." + Environment.NewLine + "O operador é o do arquivo " + Configuracao.NomeArquivo + ".");
        }

        public void BloquearSistema()
        {
            Dialogo.Mostra("Sessão Bloqueada", "Sessão do operador " + Operador + " bloqueada às " + DateTime.Now.ToString("HH:mm") + " (última atividade às " + mdUltimaAtividade.ToString("HH:mm") + ")." + Environment.NewLine + "Feche esta janela para continuar.");
        }

        public void CancelaTransacao()
        {
        }

        public bool SetObjSessao(string vChave, ref object obj)
        {
            moSessao[vChave] = obj;
            return true;
        }

        public bool GetObjSessao(string vChave, ref object obj)
        {
            return moSessao.TryGetValue(vChave, out obj);
        }

        public string InfoOperadorParaRodapes()
        {
            if (!mbLogado) return "USUÁRIO NÃO LOGADO NO SISTEMA";
            return "Operador: " + Operador + " - " + NomeOperador + "   Setor: " + Setor + "   Cliente: " + Cliente;
        }

        public ObveTra.GDD CreateGDD()
        {
            return new ComServers.GDD();
        }

        public ObveTra.CAutoModulos pAutoModulos
        {
            get { return ComServers.CAutoModulos.Programa; }
        }

        /// <summary>
        /// Sends the transaction (its Cout as one record) and reads the answer into its Cin. No
        /// mainframe is reached from here: the answer is a loopback in the transaction's output
        /// layout: the header tells the transaction, its layout version and return code 0, and
        /// each field of Cin named as a field of Cout takes the value sent; the others stay empty.
        /// </summary>
        public bool EnviaTransacaoH90(ref object classe, ref bool bMSG, ref bool bVELTADEX)
        {
            new ComServers.CMfTransacao().StringToCampo(classe, Responde(classe, 0));
            ZeraTimeoutBloqueio();
            return true;
        }

        /// <summary>
        /// A burst: the answers come one record each in sRespostas (here one, the last of the
        /// burst) and the last is read into the transaction's Cin.
        /// </summary>
        public bool EnviaRajadaH90(ref object sClasse, ref Array sRespostas, ref bool bMSG)
        {
            string sResposta = Responde(sClasse, 0);
            sRespostas = new string[] { sResposta };
            new ComServers.CMfTransacao().StringToCampo(sClasse, sResposta);
            ZeraTimeoutBloqueio();
            return true;
        }

        private string Responde(object oTransacao, int iFimRajada)
        {
            Collection oCout = (Collection)NewLateBinding.LateGet(oTransacao, null, "Cout", new object[0], null, null, null);
            Collection oCin = (Collection)NewLateBinding.LateGet(oTransacao, null, "Cin", new object[0], null, null, null);
            Preenche(oCout, "HDR-CLIENTE", Cliente);
            Preenche(oCout, "HDR-SETOR", Setor);
            Preenche(oCout, "HDR-OPERADOR", Operador);
            // The record sent, as the mainframe reads it, and the answer in the output layout.
            Collection oEnviado = ComServers.CMfTransacao.Copia(oCout);
            ComServers.CMfTransacao.Le(oEnviado, ComServers.CMfTransacao.Grava(oCout));
            Collection oResposta = ComServers.CMfTransacao.Copia(oCin);
            foreach (CMfCampo oCampo in oResposta)
            {
                if (oEnviado.Contains(oCampo.Nome) && oCampo.Nome != "HDR-COD-RETORNO")
                {
                    object[] aEnviados = ((CMfCampo)oEnviado[oCampo.Nome]).Valores;
                    Array.Copy(aEnviados, oCampo.Valores, Math.Min(aEnviados.Length, oCampo.Valores.Length));
                }
            }
            Preenche(oResposta, "HDR-FIM-RAJADA", iFimRajada);
            return ComServers.CMfTransacao.Grava(oResposta);
        }

        private static void Preenche(Collection oCampos, string sNome, object oValor)
        {
            if (oCampos.Contains(sNome)) ((CMfCampo)oCampos[sNome]).Valor = oValor;
        }
    }
}
