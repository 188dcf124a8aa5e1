// Stand-in for the add-on module PRAGIDEXAME (ProgId pragidexame.geral), the drivers' medical
// examinations of the licensing system, installed on this machine beside the program (see the
// Modulos section of ComServers.settings.xml). Its screens are not in this tree: the one the
// penalty module opens shows, in a plain window, what was asked for and for which driver.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("pragidexame.geral"), ComVisible(true)]
    public class PRAGIDEXAME : AutoModulo
    {
        /// <summary>
        /// The driver's medical and psychological information (a sequence of 0: all of it); True
        /// when it was shown.
        /// </summary>
        public bool fSHOWInformacoesMedicas(object codIndiv, object seqInfMedPsi, object sNome)
        {
            Dialogo.Mostra("Informações Médicas", "Informações médicas e psicológicas do condutor" + Environment.NewLine +
                "Condutor: " + codIndiv + " - " + sNome + Environment.NewLine +
                "Sequência: " + (Convert.ToInt64(seqInfMedPsi) == 0 ? "todas" : Convert.ToString(seqInfMedPsi)) + Environment.NewLine + Environment.NewLine +
                "Os exames vêm do sistema de habilitação (módulo PRAGIDEXAME), que não está disponível neste ambiente.");
            return true;
        }
    }
}
