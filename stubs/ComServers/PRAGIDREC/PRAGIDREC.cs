// Stand-in for the add-on module PRAGIDREC (ProgId pragidrec.geral), the appeals (recursos) of the
// infractions system, installed on this machine beside the program (see the Modulos section of
// ComServers.settings.xml). Its screens are not in this tree: CriaCGIDRecursos gives the object
// whose appeal details show, in a plain window, which appeal was asked for.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("pragidrec.geral"), ComVisible(true)]
    public class PRAGIDREC : AutoModulo
    {
        public CGIDRecursos CriaCGIDRecursos()
        {
            return new CGIDRecursos();
        }
    }

    /// <summary>
    /// The appeals' object of PRAGIDREC.
    /// </summary>
    [ComVisible(true)]
    public class CGIDRecursos
    {
        /// <summary>
        /// The details of the appeal of the infractions system's protocol sProtocolo.
        /// </summary>
        public void CarregaProcDetalhes(object sProtocolo)
        {
            Dialogo.Mostra("Recurso do SIT", "Detalhes do recurso" + Environment.NewLine +
                "Protocolo SIT: " + sProtocolo + Environment.NewLine + Environment.NewLine +
                "Os recursos vêm do sistema de infrações (módulo PRAGIDREC), que não está disponível neste ambiente.");
        }
    }
}
