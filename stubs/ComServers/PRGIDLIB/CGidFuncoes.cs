// Stand-in for PRGIDLIB.CGidFuncoes (ProgId PRGIDLIB.CGidFuncoes): the RENACH extract of a
// driver. The extract comes from the national register through the mainframe, which is not here:
// a plain window tells which extract was asked for.
namespace ComServers
{
    using System;
    using System.Runtime.InteropServices;

    [ProgId("PRGIDLIB.CGidFuncoes"), ComVisible(true)]
    public class CGidFuncoes
    {
        /// <summary>
        /// iExibicao 1: the current entries; 2: all of them.
        /// </summary>
        public void subExtratoRenach(object formRenach, object codIndiv, object iExibicao, object sTextoFiltro)
        {
            Dialogo.Mostra("Extrato RENACH", "Formulário RENACH: " + formRenach + Environment.NewLine + "Indivíduo: " + codIndiv + Environment.NewLine + "Exibição: " + (Convert.ToInt32(iExibicao) == 2 ? "todos os registros" : "registros atuais") + Environment.NewLine + "Filtro: " + sTextoFiltro + Environment.NewLine + Environment.NewLine + "O extrato vem do RENACH pelo mainframe, que não está disponível neste ambiente.");
        }
    }
}
