// Stand-in for Adobe's AxAcroPDF ActiveX control (AxAcroPDFLib.AxAcroPDF, the Acrobat Reader
// viewer hosted in a form), which can't be had under Mono. It holds only the members the program
// calls: src (the file to show), setShowToolbar and the designer's OcxState. It does not render
// the PDF: it shows the file's path and hands the file to the system's viewer (xdg-open) where
// one exists.
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace AxAcroPDFLib
{
    public class AxAcroPDF : Control, ISupportInitialize
    {
        private readonly Label lblArquivo = new Label();
        private string msSrc = "";
        private bool mbMostraBarra = true;

        public AxAcroPDF()
        {
            lblArquivo.Dock = DockStyle.Fill;
            lblArquivo.TextAlign = ContentAlignment.MiddleCenter;
            Controls.Add(lblArquivo);
        }

        /// <summary>The ActiveX's saved state, as the designer hands it; nothing reads it.</summary>
        [Browsable(false)]
        public AxHost.State OcxState { get; set; }

        /// <summary>The PDF shown. Setting it opens the file in the system's viewer.</summary>
        public string src
        {
            get { return msSrc; }
            set
            {
                msSrc = value ?? "";
                lblArquivo.Text = msSrc;
                if (msSrc.Length > 0) AbreNoVisualizador(msSrc);
            }
        }

        /// <summary>Whether the viewer's toolbar shows; the system's viewer keeps its own.</summary>
        public void setShowToolbar(bool On)
        {
            mbMostraBarra = On;
        }

        /// <summary>The path of the system's viewer (xdg-open on the PATH), or null.</summary>
        private static string Visualizador()
        {
            foreach (string sPasta in (Environment.GetEnvironmentVariable("PATH") ?? "").Split(Path.PathSeparator))
            {
                if (sPasta.Length == 0) continue;
                string sArquivo = Path.Combine(sPasta, "xdg-open");
                if (File.Exists(sArquivo)) return sArquivo;
            }
            return null;
        }

        private static void AbreNoVisualizador(string sArquivo)
        {
            string sVisualizador = Visualizador();
            if (sVisualizador == null || !File.Exists(sArquivo)) return;
            ProcessStartInfo oInfo = new ProcessStartInfo(sVisualizador, "\"" + sArquivo + "\"");
            oInfo.UseShellExecute = false;
            Process.Start(oInfo);
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
