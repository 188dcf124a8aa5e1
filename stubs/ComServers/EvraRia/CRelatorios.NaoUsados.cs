// Stand-in for EvraRia.CRelatorios: the members of the interop interfaces that no caller of the
// program uses (C# asks for every member of an interface a class implements). Each method and
// property throws; the events are never raised.
namespace ComServers
{
    using System;

    public partial class CRelatorios
    {
        void EvraRia._CRelatorios.set_PathRPT(ref string @value) { throw Membro.NaoUsado(); }
        string EvraRia._CRelatorios.get_PathRPT() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.set_SenhaMDB(ref string @value) { throw Membro.NaoUsado(); }
        string EvraRia._CRelatorios.get_SenhaMDB() { throw Membro.NaoUsado(); }
        object EvraRia._CRelatorios.get_JanelaMDI() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.set_JanelaMDI(ref object @value) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetPreview(ref bool bBotaoCancela, ref bool bBotaoFechar, ref bool bBotaoExportar, ref bool bJanelaMaximizada, ref bool bControlesNavegacao, ref bool bBotaoImprimir, ref bool bBotaoSetup, ref bool bControlesProgresso, ref bool bBotaoRefresh, ref bool bBotaoProcura, ref bool bControleZoom, ref byte iZoom) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.GetPreview(ref bool bBotaoCancela, ref bool bBotaoFechar, ref bool bBotaoExportar, ref bool bJanelaMaximizada, ref bool bControlesNavegacao, ref bool bBotaoImprimir, ref bool bBotaoSetup, ref bool bControlesProgresso, ref bool bBotaoRefresh, ref bool bBotaoProcura, ref bool bControleZoom, ref byte iZoom) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.SegundoPlano(ref bool bUsarSegundoPlano, ref object Painel) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.InicializaImpressora(ref string sDriver, ref string sDevice, ref string sPorta) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.MostraJanelaImprimindo(ref string sNomeRel) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.FechaJanelaImprimindo() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.FechaPreview() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.ImprimirPreview() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaFormulasNegrito(ref System.Array sFormulas) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaFormulasItalico(ref System.Array sFormulas) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaFormulasSublinhado(ref System.Array sFormulas) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaFormatoFormulasJanela(ref object fForm) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.ImprimirRelatorio(object Relatorio, ref System.Array sFormulas, bool bRodape, byte iOrientacao, bool bImprimirLabels, ref object fForm, string sSelectionFormula, ref object oPreviewIn, ref object oRecordSet) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.Imprimir(ref string sNomeRPT, ref System.Array sFormulas, ref bool bRodape, ref byte iOrientacao, ref bool bImprimirLabels, ref object fForm, ref string sSelectionFormula, ref object oPreviewIn) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.get_VerificaFormulas(ref object objRPT, ref System.Array sInex, ref System.Array sFormulas) { throw Membro.NaoUsado(); }
        string EvraRia._CRelatorios.FormataCampo(object sItem, short iTamanho, EvraRia.EstilosDeFormatacao iEstilo, short iDecimais) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.GravaRegistro(object rsRecordSet, ref System.Array sNomeCampos, ref System.Array sValorCampos) { throw Membro.NaoUsado(); }
        bool EvraRia._CRelatorios.ImprimirDesigner(ref object Relatorio, ref System.Array sFormulas, ref bool bRodape, ref byte iOrientacao, ref bool bImprimirLabels, ref object fForm, ref string sSelectionFormula, ref object oPreviewIn) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.CriaTabRelatorio(ref object oMDB) { throw Membro.NaoUsado(); }
        object EvraRia._CRelatorios.PRPrinter() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaRecordSets(ref object[] objRecordSets) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.ImprimirFrames(string sTitulo, ref object oForm, ref object[] objFrames) { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaModoPaisagem() { throw Membro.NaoUsado(); }
        void EvraRia._CRelatorios.SetaSelecaoFrames() { throw Membro.NaoUsado(); }
        string EvraRia._CRelatorios.PrinterDriver { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.PrinterDevice { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.PrinterPort { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool EvraRia._CRelatorios.PrintPreview { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool EvraRia._CRelatorios.AreaImpressaoReduzida { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        bool EvraRia._CRelatorios.SemImprimindo { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.DescricaoUltimoRPT { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.Credenciado { get { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.operador { get { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.MunicCreden { get { throw Membro.NaoUsado(); } }
        byte EvraRia._CRelatorios.Copias { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.SortFields { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        object EvraRia._CRelatorios.MargemInferior { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        int EvraRia._CRelatorios.QuantosPreviewsAbertos { get { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.NomeDBRelatorios { get { throw Membro.NaoUsado(); } set { throw Membro.NaoUsado(); } }
        short EvraRia._CRelatorios.NroPaginasUltimaImpressao { get { throw Membro.NaoUsado(); } }
        bool EvraRia._CRelatorios.NaoCredenGID { get { throw Membro.NaoUsado(); } }
        string EvraRia._CRelatorios.Setor { get { throw Membro.NaoUsado(); } }
    }
}
