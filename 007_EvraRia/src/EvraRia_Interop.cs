/*
 * Declares managed definitions that mirror a COM type library so .NET code can call into it: two
 * imported interfaces whose members the runtime sends to an underlying COM object, two structs
 * laid out to match their native counterparts, and enums whose numeric values are shared with the
 * COM side. None of it holds state or runs logic. Correctness rests on the GUIDs, dispatch IDs,
 * field order and enum values matching what the COM component expects. ColunaGrid ties the grid
 * pieces together by carrying a ControleGrid value for each column.
 */
namespace EvraRia
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Imported COM interface: the runtime supplies every accessor, so reading or writing a
    /// property becomes a call on the wrapped COM object. The getter and setter of each property
    /// share one DispId, which must match the component's.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10), Guid("30BD925A-F77A-404D-B92D-78E6D8C3A053")]
    public interface _CTarifas
    {
        [DispId(0x68040001)]
        short Codigo { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040001)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040001)] [param: In] set; }

        [DispId(0x68040000)]
        double Valor { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040000)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040000)] [param: In] set; }

        /// <summary>
        /// Marshaled as a BSTR in both directions, so the COM side receives a length-prefixed
        /// Unicode string, not a managed reference.
        /// </summary>
        [DispId(0x68040002)]
        string Descricao { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x68040002)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
    }

    /// <summary>
    /// Sequential layout with 4-byte packing mirrors the native struct, so field order and types
    /// fix the byte offsets. Reordering or retyping a field shifts every later field on the COM
    /// side.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4), Guid("4FD21427-3472-11D7-ADFC-0040A70482AC")]
    public struct CelulaGrid
    {
        public int Linha;
        public int Coluna;
        /// <summary>
        /// Marshaled as a VARIANT, so Valor can carry any Automation-compatible value for the cell
        /// addressed by Linha and Coluna.
        /// </summary>
        [MarshalAs(UnmanagedType.Struct)]
        public object Valor;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4), Guid("4FD21426-3472-11D7-ADFC-0040A70482AC")]
    public struct ColunaGrid
    {
        public int Numero;
        /// <summary>
        /// Stored as the enum's underlying int. Its value must be one the COM side recognises, as
        /// listed in ControleGrid.
        /// </summary>
        public EvraRia.ControleGrid TipoControle;
        /// <summary>
        /// These four fields are 16-bit on the native side. Keep them as short so they and the BSTR
        /// fields after them stay at the expected offsets.
        /// </summary>
        public short Fixa;
        public short Visivel;
        public short Alinhamento;
        public short Editavel;
        [MarshalAs(UnmanagedType.BStr)]
        public string lista;
        [MarshalAs(UnmanagedType.BStr)]
        public string Separador;
        [MarshalAs(UnmanagedType.BStr)]
        public string Mascara;
        /// <summary>
        /// TamMaximo follows three BSTR pointers, so its offset depends on pointer size. The struct
        /// therefore has a different size in 32-bit and 64-bit processes.
        /// </summary>
        public short TamMaximo;
    }

    /// <summary>
    /// Members are listed out of numeric order, and only the explicit values matter across COM. A
    /// new member needs an unused value, and existing values must not change.
    /// </summary>
    [Guid("4FD21425-3472-11D7-ADFC-0040A70482AC")]
    public enum ControleGrid
    {
        Nenhum = 0,
        check_box = 6,
        Combo_Editavel = 2,
        Combo_NaoEditavel = 3,
        PR_Chassi = 8,
        PR_CPFCNPJ = 5,
        PR_Data = 4,
        PR_Mask = 1,
        PR_Placa = 7,
        PR_Valor = 9
    }

    [Guid("4FD2139D-3472-11D7-ADFC-0040A70482AC")]
    public enum EstilosDeFormatacao
    {
        relAlfaNumericoAlinhamentoEsquerda = 0,
        relAlfanumericoAlinhamentoDireita = 1,
        relNumericoComZeros = 2,
        relValor = 3
    }

    [Guid("4FD213ED-3472-11D7-ADFC-0040A70482AC")]
    public enum PRTipoDocumento
    {
        TextCGC = 2,
        TextCPF = 1
    }

    [Guid("4FD213A5-3472-11D7-ADFC-0040A70482AC")]
    public enum ModoProgressBar
    {
        /// <summary>
        /// Values do not follow declaration order: progbarCarrega is 0 while progbarFecha is 2.
        /// Pass the named member, never a position in this list.
        /// </summary>
        progbarAlteraMensagem = 3,
        progbarAtualiza = 1,
        progbarAtualizaNivel2 = 8,
        progbarCarrega = 0,
        progbarCarrega2Niveis = 6,
        progbarCarrega2NiveisSemBotaoCancelar = 7,
        progbarCarregaSemBotaoCancelar = 4,
        progbarFecha = 2,
        progbarFechaComTimer = 5,
        progbarMaximoNivel2 = 9,
        progBarIncrementaNivel1 = 10,
        progBarIncrementaNivel2 = 11,
        progBarPendenteNivel1 = 12,
        progBarPendenteNivel2 = 13
    }

    [Guid("C1AED293-A498-4FC9-BFC7-BF6FF5209632")]
    public enum PrCtrlAppearence
    {
        a = 1,
        Flat = 0
    }

    [Guid("4FD213A1-3472-11D7-ADFC-0040A70482AC")]
    public enum PrCtrlBorderStyle
    {
        prAltoRelevo = 2,
        prBaixoRelevo = 1,
        prSemBorda = 0
    }

    [Guid("4FD213A2-3472-11D7-ADFC-0040A70482AC")]
    public enum PrCtrlTextBoxHeight
    {
        prComboSize = 1,
        prTextSize = 0,
        prUserSize = 2
    }

    [Guid("4FD213A0-3472-11D7-ADFC-0040A70482AC")]
    public enum PrCtrlTipoAlinhamento
    {
        AlignCenter = 2,
        AlignLeft = 0,
        AlignRight = 1
    }

    [Guid("4FD213C7-3472-11D7-ADFC-0040A70482AC")]
    public enum PrMaskTipoDoTexto
    {
        TextAlfabetico = 3,
        TextAlfabeticoAcentos = 5,
        TextAlfabeticoEspaco = 4,
        TextAlfabeticoNumerico = 7,
        TextAlfabeticoNumericoAcentos = 9,
        TextAlfanumerico = 6,
        TextMascara = 12,
        TextNumerico = 1,
        TextTabelaAceitos = 8,
        TextValor = 11
    }

    [Guid("4FD213C8-3472-11D7-ADFC-0040A70482AC")]
    public enum PrMaskUsoTabelaCaracteres
    {
        tabNaoUsar = 0,
        tabUsarAceitos = 1,
        tabUsarAmbos = 3,
        tabUsarNaoAceitos = 2
    }

    [Guid("4FD213A3-3472-11D7-ADFC-0040A70482AC")]
    public enum PrTipoMenuLista
    {
        prMenuObjeto = 2,
        prMenuPadrao = 1,
        prMenuPersonalizado = 3,
        prNenhumMenu = 0
    }

    [Guid("4FD213E8-3472-11D7-ADFC-0040A70482AC")]
    public enum StatusDoBotao
    {
        sbDisabled = 3,
        sbEnabled = 1,
        sbReadOnly = 2
    }

    [Guid("4FD213FC-3472-11D7-ADFC-0040A70482AC")]
    public enum TipoDoCampo
    {
        TextAnoFabricacao = 5,
        TextAnoModelo = 6,
        textCambio = 2,
        TextCilindradas = 7,
        TextLotacao = 11,
        textMotor = 1,
        TextMarca = 9,
        TextNome = 3,
        TextNroCRV = 12,
        TextNroEixos = 10,
        TextObservacao = 4,
        TextPotencia = 8,
        TextProtocolo = 13,
        TextRENAVAM = 0,
        TextRTB = 14
    }

    [Guid("4FD213F2-3472-11D7-ADFC-0040A70482AC")]
    public enum TipoEstilo
    {
        EstiloAno = 5,
        EstiloDiaMes = 2,
        EstiloDiaMesAno = 0,
        EstiloHoraMin = 4,
        EstiloHoraMinSeg = 3,
        EstiloMesAno = 1
    }

    /// <summary>
    /// Unlike _CTarifas, its properties are exposed as explicit get_/set_ methods marked
    /// SpecialName, so C# callers invoke these methods directly instead of using property syntax.
    /// </summary>
    [ComImport, TypeLibType(0x10d0), Guid("4FD21440-3472-11D7-ADFC-0040A70482AC")]
    public interface _CAjuda
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68040001)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Arquivo();
        /// <summary>
        /// The setter takes the string by ref with In and Out, so the caller must pass a variable.
        /// Whatever the COM side writes back into the BSTR replaces the caller's string once the
        /// call returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68040001)]
        void set_Arquivo([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68040000)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Diretorio();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68040000)]
        void set_Diretorio([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// sArquivo is marshaled in only, so any change the COM side makes to it is not copied back
        /// to the caller.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void MostraConteudoAjuda([In, MarshalAs(UnmanagedType.BStr)] string sArquivo);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        void TrataAjuda([In, MarshalAs(UnmanagedType.BStr)] string sCaption);
    }
}
