// Stand-in for ObveTra.CFunGen (ProgId OBVETRA.CFUNGEN): the general routines JalsaRia's CFunGen
// reaches late-bound (date and time formats, file version, zip, error log, opening a web page),
// the titles of the warnings, and the program's one CSysCom (pSysComInterno).
namespace ComServers
{
    using System;
    using System.Diagnostics;
    using System.IO;
    using System.IO.Compression;
    using System.Linq;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using Microsoft.VisualBasic;

    [ProgId("ObveTra.CFunGen"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class CFunGen
    {
        private static string msTituloAvisos = "";
        private static bool mbAppSemMTM;

        public ObveTra.CSysCom pSysComInterno
        {
            get { return CSysCom.Programa; }
        }

        /// <summary>
        /// "yyyymmdd" (digits of a date, year first) as "dd/mm/yyyy"; "" when it holds no date.
        /// </summary>
        public string ForData(string samd)
        {
            string sDigitos = Digitos(samd);
            if (sDigitos.Length < 8 || sDigitos.Substring(0, 8) == "00000000") return "";
            return sDigitos.Substring(6, 2) + "/" + sDigitos.Substring(4, 2) + "/" + sDigitos.Substring(0, 4);
        }

        /// <summary>
        /// "hhmmss" as "hh:mm:ss", or "hh:mm" without the seconds; shorter text is zero-padded on
        /// the left ("930" is 00:09:30).
        /// </summary>
        public string ForHora(string hms, bool NoSecond = false)
        {
            string sDigitos = Digitos(hms);
            if (sDigitos == "") return "";
            sDigitos = sDigitos.PadLeft(6, '0');
            string sHora = sDigitos.Substring(0, 2) + ":" + sDigitos.Substring(2, 2);
            return NoSecond ? sHora : sHora + ":" + sDigitos.Substring(4, 2);
        }

        private static string Digitos(string sTexto)
        {
            return new string((sTexto ?? "").Where(char.IsDigit).ToArray());
        }

        /// <summary>
        /// The file's version ("" when the file is missing or has none) and, in sNomeProduto, its
        /// product name.
        /// </summary>
        public string FileVersion(string sArquivo, ref string sNomeProduto)
        {
            if (!File.Exists(sArquivo)) return "";
            FileVersionInfo oInfo = FileVersionInfo.GetVersionInfo(sArquivo);
            sNomeProduto = oInfo.ProductName ?? "";
            return oInfo.FileVersion ?? "";
        }

        /// <summary>
        /// Writes the files, from index 1 of the list (index 0 is not read), into a new zip file;
        /// each entry is named as its file. True when done.
        /// </summary>
        public bool Zipar(string sArqZip, string[] sArquivos)
        {
            if (File.Exists(sArqZip)) File.Delete(sArqZip);
            using (ZipArchive oZip = ZipFile.Open(sArqZip, ZipArchiveMode.Create))
            {
                for (int i = 1; i < sArquivos.Length; i++)
                {
                    if (string.IsNullOrEmpty(sArquivos[i])) continue;
                    oZip.CreateEntryFromFile(sArquivos[i], Path.GetFileName(sArquivos[i]));
                }
            }
            return true;
        }

        /// <summary>
        /// Writes the message and the error to the program's error log.
        /// </summary>
        public void gravalog(string sMensagem, ref object oErro)
        {
            string sErro = "";
            if (oErro is Exception)
            {
                sErro = ((Exception)oErro).Message;
            }
            else if (oErro is ErrObject)
            {
                sErro = ((ErrObject)oErro).Number + " - " + ((ErrObject)oErro).Description;
            }
            else if (oErro != null)
            {
                sErro = oErro.ToString();
            }
            Pastas.GravaLog(sMensagem + (sErro == "" ? "" : " | " + sErro));
        }

        public void gravalog2(string sRotina, object vCodErro, object vDescrErro, object vOrigErro)
        {
            Pastas.GravaLog(sRotina + " | " + vCodErro + " - " + vDescrErro + " (" + vOrigErro + ")");
        }

        /// <summary>
        /// Opens the page in the system's browser.
        /// </summary>
        public void AbrirPaginaInternet(string sURL, bool bFontUnderline = true)
        {
            Process.Start(new ProcessStartInfo(sURL) { UseShellExecute = true });
        }

        public void SetaTituloAvisos(string sTituloJanelas)
        {
            msTituloAvisos = sTituloJanelas ?? "";
        }

        /// <summary>
        /// The title set for the warnings, or else the program's name.
        /// </summary>
        public string AppTitle
        {
            get
            {
                if (msTituloAvisos != "") return msTituloAvisos;
                Assembly oExe = Assembly.GetEntryAssembly();
                return oExe == null ? "" : oExe.GetName().Name;
            }
        }

        /// <summary>
        /// Whether the application runs without the messaging (MTM) host.
        /// </summary>
        public void SetaAppSemMTM(bool bSemMTM)
        {
            mbAppSemMTM = bSemMTM;
        }

        public bool AppSemMTM
        {
            get { return mbAppSemMTM; }
        }

        /// <summary>
        /// A module host of its own, for an application working off-line.
        /// </summary>
        public ObveTra.CAutoModulos CreateCAutoModulosOffLine()
        {
            return new CAutoModulos();
        }
    }
}
