// Stand-in for ObveTra.ClsForms (ProgId ObveTra.ClsForms): the registry of the forms that
// JalsaRia's frmMDIchildContainer hosts as MDI children, each known by its window handle (hWnd).
// The forms are read and set late-bound through the members a form of the VB6 host has (hWnd,
// Caption, Width, Height, BorderStyle, StartUpPosition); Width and Height are in pixels.
namespace ComServers
{
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    using Microsoft.VisualBasic.CompilerServices;

    [ProgId("ObveTra.ClsForms"), ComVisible(true), ClassInterface(ClassInterfaceType.None)]
    public class ClsForms : ObveTra.ClsForms
    {
        private readonly Dictionary<int, object> moForms = new Dictionary<int, object>();
        // Messages the forms leave for their containers: handle, message and prompt.
        private readonly List<object[]> moMensagens = new List<object[]>();
        private object[] moUltimaLida;

        public void AdicionaForm(object oForm)
        {
            moForms[Conversions.ToInteger(Le(oForm, "hWnd"))] = oForm;
        }

        public bool IsFormOpen(int hWnd)
        {
            return moForms.ContainsKey(hWnd);
        }

        /// <summary>
        /// Unloads the form (its Hide) and takes it out of the registry.
        /// </summary>
        public void CloseForm(int hWnd)
        {
            object oForm;
            if (moForms.TryGetValue(hWnd, out oForm))
            {
                moForms.Remove(hWnd);
                NewLateBinding.LateCall(oForm, null, "Hide", new object[0], null, null, null, true);
            }
        }

        public string GetWindowTitle(int hWnd)
        {
            return Conversions.ToString(Le(Form(hWnd), "Caption"));
        }

        public int GetWindowWidth(int hWnd)
        {
            return Conversions.ToInteger(Le(Form(hWnd), "Width"));
        }

        public int GetWindowHeight(int hWnd)
        {
            return Conversions.ToInteger(Le(Form(hWnd), "Height"));
        }

        public int GetWindowBorderStyle(int hWnd)
        {
            return Conversions.ToInteger(Le(Form(hWnd), "BorderStyle"));
        }

        public void SetWindowBorderStyle(int hWnd, int iBorderStyle)
        {
            NewLateBinding.LateSet(Form(hWnd), null, "BorderStyle", new object[] { iBorderStyle }, null, null);
        }

        public int GetStartUpPosition(int hWnd)
        {
            return Conversions.ToInteger(Le(Form(hWnd), "StartUpPosition"));
        }

        public void ResizeForm(int hWnd, int iWidth, int iHeight)
        {
            NewLateBinding.LateSet(Form(hWnd), null, "Width", new object[] { iWidth }, null, null);
            NewLateBinding.LateSet(Form(hWnd), null, "Height", new object[] { iHeight }, null, null);
        }

        /// <summary>
        /// The oldest message left for the form ("" when none), with its prompt.
        /// </summary>
        public string GetMessage(int hWnd, ref string sPrompt)
        {
            moUltimaLida = moMensagens.Find(m => (int)m[0] == hWnd);
            if (moUltimaLida == null) return "";
            sPrompt = (string)moUltimaLida[2];
            return (string)moUltimaLida[1];
        }

        /// <summary>
        /// Removes the message GetMessage returned last.
        /// </summary>
        public void DeleteMessage()
        {
            if (moUltimaLida != null) moMensagens.Remove(moUltimaLida);
            moUltimaLida = null;
        }

        private object Form(int hWnd)
        {
            return moForms[hWnd];
        }

        private static object Le(object oForm, string sMembro)
        {
            return NewLateBinding.LateGet(oForm, null, sMembro, new object[0], null, null, null);
        }
    }
}
