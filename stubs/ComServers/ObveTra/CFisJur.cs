// Stand-in for ObveTra.CFisJur: formats of the documents of persons (CPF) and companies (CNPJ).
namespace ComServers
{
    using System.Linq;
    using System.Reflection;
    using System.Runtime.InteropServices;

    [ProgId("ObveTra.CFisJur"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public partial class CFisJur : ObveTra.CFisJur
    {
        private readonly ObveTra.GDDtrataBD moTrataBD;

        public CFisJur() : this(new GDDtrataBD())
        {
        }

        internal CFisJur(ObveTra.GDDtrataBD oTrataBD)
        {
            moTrataBD = oTrataBD;
        }

        public ObveTra.GDDtrataBD pGDDtrataBD
        {
            get { return moTrataBD; }
        }

        /// <summary>
        /// The document with its punctuation: type 1 a CPF (999.999.999-99), type 2 a CNPJ
        /// (99.999.999/9999-99), zero-padded on the left; another type gives the digits as they
        /// are. bTitulo puts the document's name before it ("CPF: "), bTituloComp its full name.
        /// </summary>
        public string FormataCPFCGC(short nTpPess, string sCpfCgc, object bTitulo = null, bool bTituloComp = false)
        {
            string sDigitos = new string((sCpfCgc ?? "").Where(char.IsDigit).ToArray());
            string sTitulo;
            if (nTpPess == 1)
            {
                sDigitos = sDigitos.PadLeft(11, '0');
                sDigitos = sDigitos.Substring(0, 3) + "." + sDigitos.Substring(3, 3) + "." + sDigitos.Substring(6, 3) + "-" + sDigitos.Substring(9);
                sTitulo = bTituloComp ? "Cadastro de Pessoa Física (CPF): " : "CPF: ";
            }
            else if (nTpPess == 2)
            {
                sDigitos = sDigitos.PadLeft(14, '0');
                sDigitos = sDigitos.Substring(0, 2) + "." + sDigitos.Substring(2, 3) + "." + sDigitos.Substring(5, 3) + "/" + sDigitos.Substring(8, 4) + "-" + sDigitos.Substring(12);
                sTitulo = bTituloComp ? "Cadastro Nacional da Pessoa Jurídica (CNPJ): " : "CNPJ: ";
            }
            else
            {
                return sDigitos;
            }
            bool bComTitulo = bTitulo != null && !(bTitulo is Missing) && Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(bTitulo);
            return (bComTitulo ? sTitulo : "") + sDigitos;
        }
    }
}
