// Stand-in for the add-on module PRAGIDCONDUTOR (ProgId pragidcondutor.geral), the drivers'
// screens of the licensing system, installed on this machine beside the program (see the Modulos
// section of ComServers.settings.xml). Its screens are not in this tree: each one the penalty
// module opens shows, in a plain window, what was asked for and for which driver.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("pragidcondutor.geral"), ComVisible(true)]
    public class PRAGIDCONDUTOR : AutoModulo
    {
        private const string Indisponivel = "Os dados vêm do sistema de habilitação (módulo PRAGIDCONDUTOR), que não está disponível neste ambiente.";

        /// <summary>
        /// The driver's infractions, by the number of his licence (CNH) or permit (PGU).
        /// </summary>
        public void fSHOWListaInfracoes(object iTipoLista, object iOpcao, object tpRegistro, object sRotulo, object registro, object sNome)
        {
            Dialogo.Mostra("Infrações do Condutor", "Infrações do condutor" + Environment.NewLine +
                "Condutor: " + sNome + Environment.NewLine + sRotulo + registro + Environment.NewLine +
                "Lista: " + iTipoLista + ", opção " + iOpcao + ", tipo de registro " + tpRegistro + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        /// <summary>
        /// The history of the driver's licence.
        /// </summary>
        public void Historico(object codIndiv)
        {
            Dialogo.Mostra("Histórico do Condutor", "Histórico da habilitação do condutor" + Environment.NewLine +
                "Condutor: " + codIndiv + Environment.NewLine + Environment.NewLine + Indisponivel);
        }

        /// <summary>
        /// The driver's situation in the national register (RENACH).
        /// </summary>
        public void fSHOWSituacaoRenach(object codIndiv)
        {
            Dialogo.Mostra("Situação RENACH", "Situação do condutor no RENACH" + Environment.NewLine +
                "Condutor: " + codIndiv + Environment.NewLine + Environment.NewLine + Indisponivel);
        }
    }
}
