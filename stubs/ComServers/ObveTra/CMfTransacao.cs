// Stand-in for ObveTra.CMfTransacao (ProgId ObveTra.CMfTransacao): the fixed-width layout of a
// mainframe transaction. A transaction (JalsaRia's CTransMainframe, reached through
// CTransacaoCOM) keeps two collections of fields: Cout, the record it sends, and Cin, the record
// it receives. CampoToString writes Cout as one record; StringToCampo reads a record into Cin.
namespace ComServers
{
    using System;
    using System.Globalization;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Text;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using ObveTra;

    [ProgId("ObveTra.CMfTransacao"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class CMfTransacao : ObveTra.CMfTransacao
    {
        // The header of the record sent (Cout): transaction, layout version, client, sector,
        // operator and the sequence of a burst.
        private static readonly object[][] maHeaderOut =
        {
            new object[] { "HDR-TRANSACAO", 8, enumTipoCampoMainframe.PIC_ALFA },
            new object[] { "HDR-VERSAO-LAYOUT", 2, enumTipoCampoMainframe.PIC_NUM },
            new object[] { "HDR-CLIENTE", 8, enumTipoCampoMainframe.PIC_ALFA },
            new object[] { "HDR-SETOR", 8, enumTipoCampoMainframe.PIC_ALFA },
            new object[] { "HDR-OPERADOR", 8, enumTipoCampoMainframe.PIC_ALFA },
            new object[] { "HDR-SEQ-RAJADA", 4, enumTipoCampoMainframe.PIC_NUM }
        };

        // The header of the record received (Cin): transaction, layout version, return code, the
        // end-of-burst flag (5: more records follow) and the message.
        private static readonly object[][] maHeaderIn =
        {
            new object[] { "HDR-TRANSACAO", 8, enumTipoCampoMainframe.PIC_ALFA },
            new object[] { "HDR-VERSAO-LAYOUT", 2, enumTipoCampoMainframe.PIC_NUM },
            new object[] { "HDR-COD-RETORNO", 4, enumTipoCampoMainframe.PIC_NUM },
            new object[] { "HDR-FIM-RAJADA", 1, enumTipoCampoMainframe.PIC_NUM },
            new object[] { "HDR-MENSAGEM", 79, enumTipoCampoMainframe.PIC_ALFA }
        };

        public int SIZE_NOVO_HDR_IN
        {
            get { return maHeaderIn.Sum(h => (int)h[1]); }
        }

        public int SIZE_NOVO_HDR_OUT
        {
            get { return maHeaderOut.Sum(h => (int)h[1]); }
        }

        public object NewCollection()
        {
            return new Collection();
        }

        public void DefineTransacao(string sMsgKey, object Cp_in, object Cp_out, bool bDefineHeader = true, bool bEntradaBinaria = false, bool bSaidaBinaria = false)
        {
            if (bDefineHeader)
            {
                DefineHeader90(sMsgKey, Cp_in, Cp_out);
            }
        }

        public void DefineHeader90(string sMsgKey, object Cin, object Cout)
        {
            DefineHeader((Collection)Cin, maHeaderIn, sMsgKey);
            DefineHeader((Collection)Cout, maHeaderOut, sMsgKey);
        }

        private static void DefineHeader(Collection oCampos, object[][] aHeader, string sMsgKey)
        {
            int iPos = 0;
            foreach (object[] aCampo in aHeader)
            {
                CMfCampo oCampo = new CMfCampo((string)aCampo[0], iPos, (int)aCampo[1], (enumTipoCampoMainframe)aCampo[2], "", true, true, false, null);
                oCampos.Add(oCampo, oCampo.Nome);
                iPos += oCampo.Tamanho;
            }
            ((CMfCampo)oCampos["HDR-TRANSACAO"]).Valor = sMsgKey;
        }

        public void DefineCampos2(ref object sClasse, string sCampo, int lTam, enumTipoCampoMainframe eTipo, ref int lposreg, bool bGrupo, ref object iGrupo, string sDescricao = "", bool bUpperCase = true, bool bSemAcentuacao = true, bool bSemBrancos = false)
        {
            Collection oCampos = (Collection)sClasse;
            CMfGrupo oGrupo = bGrupo ? Grupo(oCampos, iGrupo) : null;
            CMfCampo oCampo = new CMfCampo(sCampo, lposreg, lTam, eTipo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos, oGrupo);
            oCampos.Add(oCampo, sCampo);
            lposreg += lTam;
        }

        /// <summary>
        /// A field over positions already defined: the caller sets lposreg back to the start of
        /// the area it redefines.
        /// </summary>
        public void ReDefineCampos(ref object sClasse, string sCampo, int lTam, enumTipoCampoMainframe eTipo, ref int lposreg, bool bGrupo, ref object iGrupo, string sDescricao = "", bool bUpperCase = true, bool bSemAcentuacao = true, bool bSemBrancos = false)
        {
            DefineCampos2(ref sClasse, sCampo, lTam, eTipo, ref lposreg, bGrupo, ref iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos);
        }

        /// <summary>
        /// Opens a group that repeats iQtdOcor times; the fields defined with its number until
        /// EncerraGrupo make up one occurrence. iGrupo receives the group's number.
        /// </summary>
        public void DefineGrupo(ref object oClasse, string sCampo, ref int lposreg, ref object iGrupo, short iQtdOcor)
        {
            Collection oCampos = (Collection)oClasse;
            CMfGrupo oGrupo = new CMfGrupo(sCampo, lposreg, iQtdOcor, oCampos.Cast<object>().OfType<CMfGrupo>().Count() + 1);
            oCampos.Add(oGrupo, sCampo);
            iGrupo = oGrupo.Numero;
        }

        public void ReDefineGrupo(ref object sClasse, string sCampo, ref int lposreg, ref object iGrupo, short iQtdOcor)
        {
            DefineGrupo(ref sClasse, sCampo, ref lposreg, ref iGrupo, iQtdOcor);
        }

        /// <summary>
        /// Closes the group: lposreg moves past all its occurrences and iGrupo goes back to 0.
        /// </summary>
        public void EncerraGrupo(ref object oClasse, ref object iGrupo, ref int lposreg)
        {
            CMfGrupo oGrupo = Grupo((Collection)oClasse, iGrupo);
            oGrupo.Tamanho = lposreg - oGrupo.Posicao;
            lposreg = oGrupo.Posicao + oGrupo.Tamanho * oGrupo.Ocorrencias;
            iGrupo = 0;
        }

        private static CMfGrupo Grupo(Collection oCampos, object iGrupo)
        {
            int iNumero = Conversions.ToInteger(iGrupo);
            CMfGrupo oGrupo = oCampos.Cast<object>().OfType<CMfGrupo>().FirstOrDefault(g => g.Numero == iNumero);
            if (oGrupo == null)
            {
                throw new ArgumentException("Grupo " + iNumero + " não definido na transação.");
            }
            return oGrupo;
        }

        /// <summary>
        /// The record of the fields of the transaction's Cout: numeric fields right-aligned with
        /// zeros, alphanumeric ones left-aligned with blanks, each cut to its size.
        /// </summary>
        public string CampoToString(object oTransacao)
        {
            return Grava((Collection)NewLateBinding.LateGet(oTransacao, null, "Cout", new object[0], null, null, null));
        }

        /// <summary>
        /// Reads the record into the fields of the transaction's Cin: numeric fields as numbers,
        /// alphanumeric ones without trailing blanks. A short record leaves the fields past its
        /// end empty.
        /// </summary>
        public void StringToCampo(object oTransacao, string sEntrada)
        {
            Le((Collection)NewLateBinding.LateGet(oTransacao, null, "Cin", new object[0], null, null, null), sEntrada);
        }

        /// <summary>
        /// A collection with the same fields (layout only, values empty).
        /// </summary>
        internal static Collection Copia(Collection oCampos)
        {
            Collection oCopia = new Collection();
            foreach (CMfCampo oCampo in oCampos.Cast<object>().OfType<CMfCampo>())
            {
                oCopia.Add(new CMfCampo(oCampo.Nome, oCampo.Posicao, oCampo.Tamanho, oCampo.Tipo, oCampo.Descricao, oCampo.UpperCase, oCampo.SemAcentuacao, oCampo.SemBrancos, oCampo.Grupo), oCampo.Nome);
            }
            return oCopia;
        }

        internal static string Grava(Collection oCampos)
        {
            CMfCampo[] aCampos = oCampos.Cast<object>().OfType<CMfCampo>().ToArray();
            int iTam = aCampos.Length == 0 ? 0 : aCampos.Max(c => c.Fim);
            StringBuilder sb = new StringBuilder(new string(' ', iTam));
            foreach (CMfCampo oCampo in aCampos)
            {
                for (int i = 0; i < oCampo.Ocorrencias; i++)
                {
                    string sValor = oCampo.Formata(oCampo.Valores[i]);
                    sb.Remove(oCampo.PosicaoOcorrencia(i), oCampo.Tamanho).Insert(oCampo.PosicaoOcorrencia(i), sValor);
                }
            }
            return sb.ToString();
        }

        internal static void Le(Collection oCampos, string sEntrada)
        {
            foreach (CMfCampo oCampo in oCampos.Cast<object>().OfType<CMfCampo>())
            {
                for (int i = 0; i < oCampo.Ocorrencias; i++)
                {
                    int iPos = oCampo.PosicaoOcorrencia(i);
                    string sTrecho = iPos >= sEntrada.Length ? "" : sEntrada.Substring(iPos, Math.Min(oCampo.Tamanho, sEntrada.Length - iPos));
                    oCampo.Valores[i] = oCampo.Interpreta(sTrecho);
                }
            }
        }
    }

    /// <summary>
    /// A group of fields that repeats in the record.
    /// </summary>
    public class CMfGrupo
    {
        internal CMfGrupo(string sNome, int iPosicao, int iOcorrencias, int iNumero)
        {
            Nome = sNome;
            Posicao = iPosicao;
            Ocorrencias = iOcorrencias;
            Numero = iNumero;
        }

        public string Nome { get; private set; }
        public int Posicao { get; private set; }
        public int Ocorrencias { get; private set; }
        public int Numero { get; private set; }
        /// <summary>
        /// Size of one occurrence, known when the group is closed.
        /// </summary>
        public int Tamanho { get; internal set; }
    }

    /// <summary>
    /// A field of a mainframe record (position from 0). Valor is the value of its first
    /// occurrence; a field of a group has one value per occurrence in Valores.
    /// </summary>
    public class CMfCampo
    {
        internal CMfCampo(string sNome, int iPosicao, int iTamanho, enumTipoCampoMainframe eTipo, string sDescricao, bool bUpperCase, bool bSemAcentuacao, bool bSemBrancos, CMfGrupo oGrupo)
        {
            Nome = sNome;
            Posicao = iPosicao;
            Tamanho = iTamanho;
            Tipo = eTipo;
            Descricao = sDescricao;
            UpperCase = bUpperCase;
            SemAcentuacao = bSemAcentuacao;
            SemBrancos = bSemBrancos;
            Grupo = oGrupo;
            Valores = new object[oGrupo == null ? 1 : oGrupo.Ocorrencias];
            for (int i = 0; i < Valores.Length; i++)
            {
                Valores[i] = Interpreta("");
            }
        }

        public string Nome { get; private set; }
        public int Posicao { get; private set; }
        public int Tamanho { get; private set; }
        public enumTipoCampoMainframe Tipo { get; private set; }
        public string Descricao { get; private set; }
        public bool UpperCase { get; private set; }
        public bool SemAcentuacao { get; private set; }
        public bool SemBrancos { get; private set; }
        public CMfGrupo Grupo { get; private set; }
        public object[] Valores { get; private set; }

        public object Valor
        {
            get { return Valores[0]; }
            set { Valores[0] = value; }
        }

        internal int Ocorrencias
        {
            get { return Valores.Length; }
        }

        internal int PosicaoOcorrencia(int i)
        {
            return Posicao + (Grupo == null ? 0 : i * Grupo.Tamanho);
        }

        internal int Fim
        {
            get { return PosicaoOcorrencia(Ocorrencias - 1) + Tamanho; }
        }

        private bool Numerico
        {
            get { return Tipo == enumTipoCampoMainframe.PIC_NUM; }
        }

        internal string Formata(object oValor)
        {
            string sValor = oValor == null || oValor is DBNull ? "" : Conversions.ToString(oValor);
            if (Numerico)
            {
                string sDigitos = new string(sValor.Where(char.IsDigit).ToArray()).TrimStart('0');
                sDigitos = sDigitos.Length > Tamanho ? sDigitos.Substring(sDigitos.Length - Tamanho) : sDigitos;
                return sDigitos.PadLeft(Tamanho, '0');
            }
            if (UpperCase) sValor = sValor.ToUpper();
            if (SemAcentuacao) sValor = RetiraAcentos(sValor);
            if (SemBrancos) sValor = sValor.Trim();
            return sValor.Length > Tamanho ? sValor.Substring(0, Tamanho) : sValor.PadRight(Tamanho);
        }

        internal object Interpreta(string sTrecho)
        {
            if (Numerico)
            {
                string sDigitos = new string(sTrecho.Where(char.IsDigit).ToArray());
                return sDigitos == "" ? 0m : decimal.Parse(sDigitos, CultureInfo.InvariantCulture);
            }
            return sTrecho.TrimEnd();
        }

        private static string RetiraAcentos(string sTexto)
        {
            StringBuilder sb = new StringBuilder();
            foreach (char c in sTexto.Normalize(NormalizationForm.FormD))
            {
                if (CharUnicodeInfo.GetUnicodeCategory(c) != UnicodeCategory.NonSpacingMark) sb.Append(c);
            }
            return sb.ToString().Normalize(NormalizationForm.FormC);
        }
    }
}
