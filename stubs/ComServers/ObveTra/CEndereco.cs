// Stand-in for ObveTra.CEndereco: the text of an address from its parts.
namespace ComServers
{
    using System.Linq;
    using System.Runtime.InteropServices;

    [ProgId("ObveTra.CEndereco"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class CEndereco : ObveTra.CEndereco
    {
        /// <summary>
        /// sEndereco: street, number and district ("RUA A, 120 - CENTRO"); sComplemento: the
        /// complement, then CEP, municipality/UF and P.O. box ("APTO 3 - CEP 90000-000 PORTO
        /// ALEGRE/RS"). Empty parts are left out.
        /// </summary>
        public void MontaEndereco(string sMunicipio, string sLogradouro, string sNumero, string sCompl, string sCEP, string sUF, string sBairro, string sCaixaPostal, ref string sEndereco, ref string sComplemento)
        {
            sEndereco = Junta(" - ", Junta(", ", sLogradouro, sNumero), sBairro);
            string sCepDigitos = new string((sCEP ?? "").Where(char.IsDigit).ToArray());
            string sCepFormatado = sCepDigitos.Length == 8 ? "CEP " + sCepDigitos.Substring(0, 5) + "-" + sCepDigitos.Substring(5) : (sCepDigitos == "" ? "" : "CEP " + sCepDigitos);
            string sLocal = Junta("/", sMunicipio, sUF);
            string sCaixa = string.IsNullOrEmpty((sCaixaPostal ?? "").Trim()) ? "" : "CAIXA POSTAL " + sCaixaPostal.Trim();
            sComplemento = Junta(" - ", sCompl, Junta(" ", Junta(" ", sCepFormatado, sLocal), sCaixa));
        }

        private static string Junta(string sSeparador, params string[] aPartes)
        {
            return string.Join(sSeparador, aPartes.Select(s => (s ?? "").Trim()).Where(s => s != ""));
        }
    }
}
