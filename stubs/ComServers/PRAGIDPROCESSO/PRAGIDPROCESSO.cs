// Stand-in for the add-on module PRAGIDPROCESSO (ProgId pragidprocesso.geral), the blocks,
// impediments, pending items, CNH seizures and penalties of the licensing system, installed on
// this machine beside the program (see the Modulos section of ComServers.settings.xml). Its
// screens are not in this tree: each one the penalty module opens shows, in a plain window, what
// was asked for, for which driver and case.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("pragidprocesso.geral"), ComVisible(true)]
    public class PRAGIDPROCESSO : AutoModulo
    {
        private const string Indisponivel = "Os dados vêm do sistema de habilitação (módulo PRAGIDPROCESSO), que não está disponível neste ambiente.";

        public void fSHOWLocalizarBloqueios(object codIndiv, object sNome, object identidade, object ufIdent, object registro)
        {
            Dialogo.Mostra("Bloqueios do Condutor", "Bloqueios do condutor" + Environment.NewLine + Condutor(codIndiv, sNome, identidade, ufIdent, registro) + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        public void fSHOWLocalizarImpedimentos(object codIndiv, object sNome, object identidade, object ufIdent, object registro)
        {
            Dialogo.Mostra("Impedimentos do Condutor", "Impedimentos do condutor" + Environment.NewLine + Condutor(codIndiv, sNome, identidade, ufIdent, registro) + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        public void fSHOWRecolhimentoCNH(object codIndiv, object sNome, object identidade, object registro, object ufIdent)
        {
            Dialogo.Mostra("Recolhimentos de CNH", "Recolhimentos de CNH do condutor" + Environment.NewLine + Condutor(codIndiv, sNome, identidade, ufIdent, registro) + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        public void fSHOWPendenciasLocalizar(object sNome, object identidade, object ufIdent, object codIndiv)
        {
            Dialogo.Mostra("Pendências do Condutor", "Pendências do condutor" + Environment.NewLine + Condutor(codIndiv, sNome, identidade, ufIdent, "") + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        /// <summary>
        /// The summary of the penalties the licensing system keeps for the driver and the case.
        /// </summary>
        public void SHOWResumoPena(object codIndiv, object codProcesso, object sNome, object tpRegistro, object registro, object uf, object oReservado)
        {
            Dialogo.Mostra("Resumo de Penas", "Resumo das penas do condutor" + Environment.NewLine +
                Condutor(codIndiv, sNome, "", uf, (Convert.ToString(tpRegistro) == "1" ? "CNH " : "PGU ") + registro) + Environment.NewLine +
                "Processo: " + codProcesso + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        private static string Condutor(object codIndiv, object sNome, object identidade, object uf, object registro)
        {
            return "Condutor: " + codIndiv + " - " + sNome + Environment.NewLine +
                "Identidade: " + identidade + (Convert.ToString(uf) == "" ? "" : " / " + uf) + Environment.NewLine +
                "Registro: " + registro;
        }
    }
}
