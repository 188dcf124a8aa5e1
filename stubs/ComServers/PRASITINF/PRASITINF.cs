// Stand-in for the add-on module PRASITINF (ProgId prasitinf.geral), the traffic tickets (autos de
// infração) of the infractions system, installed on this machine beside the program (see the
// Modulos section of ComServers.settings.xml). Its screens are not in this tree: CreateCSitInf
// gives the object whose ticket details show, in a plain window, which ticket was asked for.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("prasitinf.geral"), ComVisible(true)]
    public class PRASITINF : AutoModulo
    {
        public CSitInf CreateCSitInf()
        {
            return new CSitInf();
        }
    }

    /// <summary>
    /// The tickets' object of PRASITINF.
    /// </summary>
    [ComVisible(true)]
    public class CSitInf
    {
        /// <summary>
        /// The details of the ticket of the issuing body codOat, number nsuAinfr.
        /// </summary>
        public void CarregaAutoDetalhes(object codOat, object nsuAinfr, object bModal)
        {
            CarregaAutoDetalhes2(codOat, nsuAinfr, bModal, "", false);
        }

        public void CarregaAutoDetalhes2(object codOat, object nsuAinfr, object bModal, object sReservado, object bReservado)
        {
            Dialogo.Mostra("Detalhes do Auto de Infração", "Detalhes do auto de infração" + Environment.NewLine +
                "Órgão autuador: " + codOat + Environment.NewLine + "NSU do auto: " + nsuAinfr + Environment.NewLine + Environment.NewLine +
                "Os autos vêm do sistema de infrações (módulo PRASITINF), que não está disponível neste ambiente.");
        }
    }
}
