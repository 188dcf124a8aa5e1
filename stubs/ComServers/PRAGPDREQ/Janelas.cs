// Stand-in for the windows of the requests module PRAGPDREQ that its callers open: the routing of
// one or more requests (a routing of GPDENCAMINHAMENTO and the destination) and the archiving of
// requests in batch (their numbers, one a line, and the archive they go to). Plain WinForms
// windows built in code.
namespace ComServers
{
    using System;
    using System.Collections.Generic;
    using System.Data;
    using System.Drawing;
    using System.Linq;
    using System.Windows.Forms;

    /// <summary>
    /// Asks for the routing and the destination of the requests named.
    /// </summary>
    internal sealed class frmEncaminhamento : Form
    {
        private readonly ComboBox cboEncaminhamento = new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList, Location = new Point(120, 40), Width = 300 };
        private readonly TextBox txtDestino = new TextBox { Location = new Point(120, 75), Width = 300 };

        internal frmEncaminhamento(string sRequerimentos)
        {
            Text = "Encaminhamento de Requerimento";
            ClientSize = new Size(440, 160);
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterScreen;
            MaximizeBox = false;
            MinimizeBox = false;
            Controls.Add(new Label { Text = "Requerimento(s): " + sRequerimentos, Location = new Point(10, 12), AutoSize = true });
            Controls.Add(new Label { Text = "Encaminhamento:", Location = new Point(10, 43), AutoSize = true });
            Controls.Add(new Label { Text = "Destino:", Location = new Point(10, 78), AutoSize = true });
            foreach (DataRow oLinha in Banco.Consulta("SELECT codigo, descricao FROM GPDENCAMINHAMENTO WHERE sigla <> 'EXECUTA' ORDER BY codigo").Rows)
            {
                cboEncaminhamento.Items.Add(new KeyValuePair<int, string>(Convert.ToInt32(oLinha[0]), Convert.ToString(oLinha[1])));
            }
            cboEncaminhamento.DisplayMember = "Value";
            Controls.Add(cboEncaminhamento);
            Controls.Add(txtDestino);
            Button btnOK = new Button { Text = "OK", Location = new Point(250, 120), Width = 80 };
            Button btnCancelar = new Button { Text = "Cancelar", Location = new Point(340, 120), Width = 80, DialogResult = DialogResult.Cancel };
            btnOK.Click += btnOK_Click;
            Controls.Add(btnOK);
            Controls.Add(btnCancelar);
            AcceptButton = btnOK;
            CancelButton = btnCancelar;
        }

        internal int NroIntEncam
        {
            get { return ((KeyValuePair<int, string>)cboEncaminhamento.SelectedItem).Key; }
        }

        internal string Destino
        {
            get { return txtDestino.Text.Trim(); }
        }

        private void btnOK_Click(object sender, EventArgs e)
        {
            if (cboEncaminhamento.SelectedIndex < 0)
            {
                MessageBox.Show(this, "Informe o encaminhamento.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return;
            }
            DialogResult = DialogResult.OK;
        }
    }

    /// <summary>
    /// Archives the requests typed, one a line, and tells what was done with each.
    /// </summary>
    internal sealed class frmArquivamentoLote : Form
    {
        private readonly TextBox txtRequerimentos = new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, Location = new Point(10, 30), Size = new Size(200, 200) };
        private readonly TextBox txtArquivo = new TextBox { Text = "ARQUIVO", Location = new Point(220, 30), Width = 250 };
        private readonly TextBox txtResultado = new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, Location = new Point(10, 260), Size = new Size(460, 140) };
        private readonly Func<long, string, string> moArquiva;

        internal frmArquivamentoLote(Func<long, string, string> oArquiva)
        {
            moArquiva = oArquiva;
            Text = "Arquivamento de Requerimentos em Lote";
            ClientSize = new Size(480, 410);
            StartPosition = FormStartPosition.CenterScreen;
            Controls.Add(new Label { Text = "Requerimentos (um por linha):", Location = new Point(10, 10), AutoSize = true });
            Controls.Add(new Label { Text = "Arquivo:", Location = new Point(220, 10), AutoSize = true });
            Controls.Add(new Label { Text = "Resultado:", Location = new Point(10, 240), AutoSize = true });
            Controls.Add(txtRequerimentos);
            Controls.Add(txtArquivo);
            Controls.Add(txtResultado);
            Button btnArquivar = new Button { Text = "Arquivar", Location = new Point(220, 70), Width = 100 };
            Button btnFechar = new Button { Text = "Fechar", Location = new Point(330, 70), Width = 100, DialogResult = DialogResult.Cancel };
            btnArquivar.Click += btnArquivar_Click;
            Controls.Add(btnArquivar);
            Controls.Add(btnFechar);
            CancelButton = btnFechar;
        }

        private void btnArquivar_Click(object sender, EventArgs e)
        {
            string[] asLinhas = txtRequerimentos.Lines.Select(l => l.Trim()).Where(l => l != "").ToArray();
            if (asLinhas.Length == 0)
            {
                MessageBox.Show(this, "Informe ao menos um requerimento.", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
                return;
            }
            List<string> aResultado = new List<string>();
            foreach (string sLinha in asLinhas)
            {
                long lNroReq;
                string sNumero = new string(sLinha.Where(char.IsDigit).ToArray());
                aResultado.Add(long.TryParse(sNumero, out lNroReq) ? moArquiva(lNroReq, txtArquivo.Text.Trim()) : sLinha + ": número inválido");
            }
            txtResultado.Lines = aResultado.ToArray();
        }
    }
}
