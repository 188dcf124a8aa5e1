// Stand-in support: the dialogs of the COM servers that are not rebuilt (sign-in host, help,
// domain tables, extracts) show what they were asked for in a plain window, which does not
// hold up the caller.
namespace ComServers
{
    using System.Drawing;
    using System.Windows.Forms;

    internal static class Dialogo
    {
        private static readonly System.Collections.Generic.List<Form> moAbertos = new System.Collections.Generic.List<Form>();

        /// <summary>
        /// Closes the windows still open.
        /// </summary>
        internal static void FechaTodos()
        {
            foreach (Form oForm in moAbertos.ToArray()) oForm.Close();
        }

        internal static void Mostra(string sTitulo, string sTexto)
        {
            Form oForm = new Form();
            oForm.Text = sTitulo;
            oForm.Size = new Size(520, 320);
            oForm.StartPosition = FormStartPosition.CenterScreen;
            TextBox oTexto = new TextBox();
            oTexto.Multiline = true;
            oTexto.ReadOnly = true;
            oTexto.ScrollBars = ScrollBars.Vertical;
            oTexto.Dock = DockStyle.Fill;
            oTexto.Text = sTexto;
            oForm.Controls.Add(oTexto);
            oForm.FormClosed += (s, e) => moAbertos.Remove(oForm);
            moAbertos.Add(oForm);
            oForm.Show();
        }
    }
}
