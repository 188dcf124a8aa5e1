/*
 * Declares the managed face of an external COM object's dual interface, so .NET code can call into
 * that object. No member has a body. The runtime's COM wrapper carries each call to the object's
 * own implementation. Each member's declaration position fixes its interface slot, and its DispId
 * serves late binding. MarshalAs and In/Out attributes set how arguments convert: strings as BSTR,
 * objects as VARIANT or IDispatch, arrays as SAFEARRAY, colors as OLE_COLOR. A caller first
 * obtains the COM object and casts it to this interface, then calls members; properties that take
 * arguments appear as get_/set_ method pairs sharing one DispId.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace EvraRia
{
    /// <summary>
    /// With ComImport and this Guid, casting a COM object to the interface issues QueryInterface
    /// for this IID, and an object that does not support it raises InvalidCastException. There is
    /// no InterfaceType attribute, so the interface is treated as dual and early-bound calls go
    /// through vtable slots in declaration order. Inserting, removing or reordering members, or
    /// splitting a get/set pair, shifts every later slot. FHidden only hides the interface in type
    /// browsers.
    /// </summary>
    [ComImport]
    [Guid("8B7ED869-85EB-4481-938F-3D5B1A89E0EC")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface prList___v15
    {
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, the id that containers invoke to show an
        /// about dialog.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void About();

        /// <summary>
        /// This is a C# property, so its getter and setter take two consecutive slots, getter
        /// first. [param: In] sends the new value by value with nothing copied back, unlike the
        /// get_/set_ pairs further down, whose setters take ref.
        /// </summary>
        [DispId(1073938432)]
        bool CancelaImpressao{ [DispId(1073938432)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1073938432)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1610809395)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Refresh();

        /// <summary>
        /// The IDispatch argument is [In][Out] by reference, so the callee may replace it, and
        /// afterwards the caller's variable holds whatever object came back.
        /// </summary>
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorBand([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oBand);

        /// <summary>
        /// No MarshalAs fixes the element type of this array, whereas SetaMenuPersonalizado pins
        /// its elements to PrItemMenuLista records. The array is passed by reference and may come
        /// back replaced.
        /// </summary>
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoPorArray([In][Out] ref Array vMenu);

        /// <summary>
        /// The SAFEARRAY is declared as VT_RECORD of PrItemMenuLista, so each element must be that
        /// struct and its field layout must match the record the COM side reads. The array
        /// reference is in/out and can be changed by the call.
        /// </summary>
        [DispId(1610809398)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizado([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuLista))] ref Array vMenu);

        /// <summary>
        /// The two arguments pass differently. The menu object goes by reference as IDispatch and
        /// can be written back, while sCaption is an input-only BSTR.
        /// </summary>
        [DispId(1610809401)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaMenuNaAplicacao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oMenuAplicacao, [In][MarshalAs(UnmanagedType.BStr)] string sCaption);

        [DispId(1610809402)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeMenuNaAplicacao();

        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MostraMenuNaAplicacao();

        [DispId(1610809404)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensChecados();

        /// <summary>
        /// get_Check and set_Check share DispId 1745027096 and together form one property indexed
        /// by iIndex. C# allows a single indexer per type, so COM properties that take arguments
        /// surface as explicit methods. TypeLibFunc 1024 is FNonBrowsable, which keeps the member
        /// out of property browsers.
        /// </summary>
        [DispId(1745027096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        bool get_Check([In] int iIndex);

        /// <summary>
        /// Setter half of Check. Its slot must directly follow get_Check, and the new value p1
        /// comes after the index, as a COM property-put places its value last.
        /// </summary>
        [DispId(1745027096)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_Check([In] int iIndex, [In] bool p1);

        [DispId(1610809405)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ContaItensSelecionados();

        /// <summary>
        /// Returns a bool and passes the caller's Array variable as [In][Out], so after the call
        /// the variable holds whatever array the COM side handed back through it.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool RetornaIndicesSelecionados([In][Out] ref Array iIndices);

        /// <summary>
        /// The list array is passed by reference in both directions, so hand in a variable whose
        /// contents may be replaced.
        /// </summary>
        [DispId(1610809407)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CheckList([In][Out] ref Array sLista);

        /// <summary>
        /// The index is a 16-bit short, so only values from -32768 to 32767 can be passed. Row
        /// members such as PosicionaListaNoItem take a 32-bit int instead.
        /// </summary>
        [DispId(1610809408)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemove([In] short iIndex);

        [DispId(1610809409)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaStatus();

        [DispId(1610809410)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaColunas();

        /// <summary>
        /// iIndice is an optional in/out short that defaults to 0. When a caller supplies it, it
        /// goes by reference and the callee can write into it. AdicionaItens2 and AdicionaItens3
        /// extend this call with optional key and icon VARIANTs and take the index by value
        /// instead.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens([In][Out] ref Array sElementos, [In][Out][Optional][DefaultParameterValue((short)0)] ref short iIndice);

        [DispId(1610809412)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AlteraItens([In] int iIndex, [In][Out] ref Array sElementos);

        /// <summary>
        /// Every argument is optional. iInd is a VARIANT defaulting to a boxed short -1. sKey
        /// through sTAG have no declared default, so a C# caller that omits them passes
        /// Type.Missing, which reaches COM as a missing-parameter VARIANT. Example:
        /// ColunaAdiciona(sText: "Total") sends -1 for iInd, missing markers for the other
        /// VARIANTs, and true for both in/out flags.
        /// </summary>
        [DispId(1610809413)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAdiciona([In][Optional][DefaultParameterValue((short)(-1))][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Out][Optional][DefaultParameterValue(true)] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// Same shape as ColunaAdiciona, except that iInd is required and bVisivel passes by value
        /// while bPodeOrdenar stays by reference. Wrappers cannot treat the two flags alike.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaAltera([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sKey, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sText, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iWidth, [In][Optional][MarshalAs(UnmanagedType.Struct)] object iAlign, [In][Optional][MarshalAs(UnmanagedType.Struct)] object sTAG, [In][Optional][DefaultParameterValue(true)] bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// iInd goes in by value, and every other argument is an in/out reference that the callee
        /// can fill. When C# omits one of these, it passes a temporary and discards what comes
        /// back. bVisivel has no declared default, while bPodeOrdenar defaults to true.
        /// </summary>
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaInfo([In][MarshalAs(UnmanagedType.Struct)] object iInd, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sKey, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sText, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iWidth, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object iAlign, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object sTAG, [In][Out][Optional] ref bool bVisivel, [In][Out][Optional][DefaultParameterValue(true)] ref bool bPodeOrdenar);

        /// <summary>
        /// bAscendente is an optional in/out VARIANT. If it is omitted, C# passes Type.Missing in a
        /// temporary, so nothing is written back to the caller.
        /// </summary>
        [DispId(1610809416)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OrdenarColuna([In] short iIndex, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object bAscendente);

        [DispId(1610809417)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaOrdena([In] short iIndex);

        /// <summary>
        /// The column is identified by a VARIANT, so whatever value the caller boxes is converted
        /// to its VARIANT form before the call.
        /// </summary>
        [DispId(1610809418)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ColunaRemove([In][MarshalAs(UnmanagedType.Struct)] object iInd);

        /// <summary>
        /// bBotaoEnabled is optional in/out with no declared default. If it is omitted, C# passes
        /// default(bool) in a temporary and drops anything the callee writes to it.
        /// </summary>
        [DispId(1610809419)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListClear([In][Out][Optional] ref bool bBotaoEnabled);

        [DispId(1610809433)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComotexto();

        [DispId(1610809434)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CopiarComoPlanilha();

        /// <summary>
        /// The IDispatch object is passed by reference, so the caller's variable may point to a
        /// different object after the call.
        /// </summary>
        [DispId(1610809450)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaClasseGeral([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object Geral);

        [DispId(1610809451)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaFimDeConsulta();

        [DispId(1610809452)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BotaoImprimir();

        [DispId(1610809455)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItem([In] int iIndex);

        [DispId(1610809456)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PosicionaListaNoItemSelecionado();

        /// <summary>
        /// The color comes back as a uint in the stdole OLE_COLOR encoding: the low three bytes are
        /// red, green and blue, and a set high bit marks a system color index instead of RGB. For
        /// example, pure red is 0x000000FF. The cell is addressed by a 32-bit row and a 16-bit
        /// column.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ListItemForeColor([In] int iLinha, [In] short iColuna);

        /// <summary>
        /// Setter of ListItemForeColor. It shares DispId 1745027074 with the getter, and the color
        /// p2 comes last, after row and column.
        /// </summary>
        [DispId(1745027074)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemForeColor([In] int iLinha, [In] short iColuna, [In][ComAliasName("stdole.OLE_COLOR")] uint p2);

        /// <summary>
        /// Takes a row and an OLE_COLOR but no column, unlike the per-cell set_ListItemForeColor
        /// above.
        /// </summary>
        [DispId(1610809457)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetForeColorLinha([In] int iLinha, [In][ComAliasName("stdole.OLE_COLOR")] uint vColor);

        /// <summary>
        /// The bold flag is addressed per cell by an int row and a short column. The setter below
        /// takes the flag as its last argument.
        /// </summary>
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ListItemBold([In] int iLinha, [In] short iColuna);

        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemBold([In] int iLinha, [In] short iColuna, [In] bool p2);

        /// <summary>
        /// Row-wide counterpart of set_ListItemBold, with no column argument.
        /// </summary>
        [DispId(1610809458)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetBoldLinha([In] int iLinha, [In] bool bValor);

        [DispId(1610809461)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeJanelaProcuraLista();

        /// <summary>
        /// vKey travels as a VARIANT. SetaIconePreDefinido takes an enumIconesPreDefinidosPRList
        /// value instead, and PegaIcone reads back both the key and whether it was predefined.
        /// </summary>
        [DispId(1610809462)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIcone([In] int iLinha, [In] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object vKey);

        [DispId(1610809463)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaIconePreDefinido([In] int iLinha, [In] short iColuna, [In] enumIconesPreDefinidosPRList iIcone);

        /// <summary>
        /// The defaults here use C# '=' syntax, which compiles to the same
        /// Optional/DefaultParameterValue metadata used elsewhere. SelecionarItem2 inserts
        /// bConsideraAcentos before iApartirItem, so positional arguments copied from this method
        /// shift meaning there; named arguments avoid that.
        /// </summary>
        [DispId(1610809464)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarItem([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] int iApartirItem = 0);

        [DispId(1610809465)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListaItensMenuImmediate();

        /// <summary>
        /// Takes two float coordinates and returns an int.
        /// </summary>
        [DispId(1610809515)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int HitTest([In] float x, [In] float Y);

        /// <summary>
        /// oObjImpressao is an in/out IDispatch reference that the call may fill. The bool result
        /// and the optional bSomenteSelecionados, default false, pass by value.
        /// </summary>
        [DispId(1610809553)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ObterImpressao([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oObjImpressao, [In] bool bSomenteSelecionados = false);

        /// <summary>
        /// The text goes in as a BSTR and the result is a 32-bit int. SelecionarAgrupando2 appends
        /// bConsideraAcentos at the end, so positional calls written for this method keep their
        /// meaning there.
        /// </summary>
        [DispId(1610809600)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false);

        /// <summary>
        /// Index is sent as a VARIANT, so the boxed type of the argument decides what the COM side
        /// receives.
        /// </summary>
        [DispId(1610809614)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SelecionarByKey([In][MarshalAs(UnmanagedType.Struct)] object Index);

        [DispId(1610809615)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ListRemoveSelecionados();

        /// <summary>
        /// aChaves is an optional in/out VARIANT; if it is omitted, C# passes Type.Missing. Unlike
        /// AdicionaItens, iIndice here goes by value with a C# default of 0.
        /// </summary>
        [DispId(1610809616)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens2([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In] short iIndice = 0);

        /// <summary>
        /// Same marshaling as SetaMenuPersonalizado, but the VT_RECORD elements must be
        /// PrItemMenuListaEx structs.
        /// </summary>
        [DispId(1610809626)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx([In][Out][MarshalAs(UnmanagedType.SafeArray, SafeArraySubType = VarEnum.VT_RECORD, SafeArrayUserDefinedSubType = typeof(PrItemMenuListaEx))] ref Array vMenu);

        [DispId(1610809669)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaTamanhoColunas();

        [DispId(1745027405)]
        bool ShowInfoMouse
        {[DispId(1745027405)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027405)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        /// <summary>
        /// Same parameters as SelecionarAgrupando, plus bConsideraAcentos appended last with
        /// default false.
        /// </summary>
        [DispId(1610809726)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int SelecionarAgrupando2([In][MarshalAs(UnmanagedType.BStr)] string sTexto, [In] short iColuna = 0, [In] bool bDifMaiuscMinusc = false, [In] bool bPalavraInteira = false, [In] bool bConsideraAcentos = false);

        /// <summary>
        /// Returns a VARIANT as object, so the caller must check the boxed type before converting,
        /// unlike SelecionarItem, which returns an int.
        /// </summary>
        [DispId(1610809727)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object SelecionarItem2([In][MarshalAs(UnmanagedType.Struct)] object vProcurarConteudo, [In] short iColuna = 0, [In] bool bDiferenciarMaiuscMinusc = false, [In] bool bProcurarConteudoInteiro = false, [In] bool bConsideraAcentos = false, [In] int iApartirItem = 0);

        /// <summary>
        /// vKey and bPreDefinido are both in/out references that the callee fills, so the caller
        /// passes variables and reads them after the call.
        /// </summary>
        [DispId(1610809796)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void PegaIcone([In] int iLinha, [In] short iColuna, [In][Out][MarshalAs(UnmanagedType.Struct)] ref object vKey, [In][Out] ref bool bPreDefinido);

        [DispId(1610809865)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExecutaBotaoLocalizar();

        [DispId(1610809866)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EscondeBarraCriterios();

        /// <summary>
        /// oItens is a single VARIANT passed by value, unlike the by-reference record arrays taken
        /// by SetaMenuPersonalizadoEx.
        /// </summary>
        [DispId(1610809877)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMenuPersonalizadoEx2([In][MarshalAs(UnmanagedType.Struct)] object oItens);

        /// <summary>
        /// oControle is an in/out IDispatch reference, while bEscondeListView is a plain input
        /// bool.
        /// </summary>
        [DispId(1610809940)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SubstituiListView([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object oControle, [In] bool bEscondeListView);

        /// <summary>
        /// The enum type PrCtrlBorderStyle crosses the boundary as its underlying integer value.
        /// </summary>
        [DispId(1745027687)]
        PrCtrlBorderStyle BarraCriteriosBorderStyle
        {[DispId(1745027687)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027687)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027697)]
        bool ColumnHeadersVisible
        {[DispId(1745027697)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027697)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027706)]
        bool BotoesFecharAjuda
        {[DispId(1745027706)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027706)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1610810052)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AlteraTituloBotaoFechar([In][MarshalAs(UnmanagedType.BStr)] string sTitulo);

        /// <summary>
        /// Read half of a pair sharing DispId 1745027789. The object comes back as IDispatch, and
        /// the setter below takes it by reference, so it needs a variable.
        /// </summary>
        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object get_BarraCriteriosSSTab();

        [DispId(1745027789)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BarraCriteriosSSTab([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object p0);

        [DispId(1610810098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void HabilitaFmTabs();

        [DispId(1610810174)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool OrdenacaoAtualCrescente();

        /// <summary>
        /// This widens AdicionaItens2 with an optional in/out aIcones VARIANT between aChaves and
        /// iIndice. Both VARIANTs become Type.Missing when omitted.
        /// </summary>
        [DispId(1610810191)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AdicionaItens3([In][Out] ref Array aElementos, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aChaves, [In][Out][Optional][MarshalAs(UnmanagedType.Struct)] ref object aIcones, [In] short iIndice = 0);

        /// <summary>
        /// bAcionaExcel is optional, in/out, and defaults to false. If it is omitted, the
        /// write-back lands in a discarded temporary.
        /// </summary>
        [DispId(1610810229)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void MenuCopiarPlanilha([In][Out][Optional][DefaultParameterValue(false)] ref bool bAcionaExcel);

        [DispId(1610810312)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();

        [DispId(1610810421)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AtualizaResize();

        /// <summary>
        /// Read-only: only a getter is declared, so the property takes one slot. FNonBrowsable
        /// hides it from property browsers.
        /// </summary>
        [DispId(1745027102)]
        int ListCount
        {
            [TypeLibFunc((short)1024)]
            [DispId(1745027102)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The font crosses as a stdole.StdFont interface pointer in both directions, since both
        /// the getter and the setter use MarshalAs Interface.
        /// </summary>
        [DispId(1745027083)]
        stdole.StdFont Font { [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get; [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In][param: MarshalAs(UnmanagedType.Interface)]
            set; }

        [DispId(1745027075)]
        bool Enabled { [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        /// <summary>
        /// From here on, many properties appear as get_/set_ methods whose setter takes the value
        /// by ref. For COM interfaces, C# lets callers drop the ref keyword; a temporary is then
        /// passed and any write-back is lost.
        /// </summary>
        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        enumSaidaImpressao get_SaidaImpressao();

        [DispId(1745027076)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SaidaImpressao([In][Out] ref enumSaidaImpressao p0);

        /// <summary>
        /// A 16-bit short, so the value must lie within -32768..32767, and the setter takes it by
        /// reference.
        /// </summary>
        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_CaracteresPorLinha();

        [DispId(1745027077)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CaracteresPorLinha([In][Out] ref short p0);

        /// <summary>
        /// The string crosses as a BSTR. The setter takes it by ref, so the callee could write a
        /// different string back into the caller's variable.
        /// </summary>
        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoCriterio();

        [DispId(1745027078)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoCriterio([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_CabecalhoImpressao();

        [DispId(1745027079)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CabecalhoImpressao([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int get_NumeroMaximoLinhas();

        [DispId(1745027080)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_NumeroMaximoLinhas([In][Out] ref int p0);

        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirEnabled();

        [DispId(1745027081)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirEnabled([In][Out] ref bool p0);

        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoImprimirVisivel();

        [DispId(1745027082)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoImprimirVisivel([In][Out] ref bool p0);

        /// <summary>
        /// ForeColor and BackColor each form a get_/set_ pair of OLE_COLOR values carried as uint,
        /// with the setter taking a ref.
        /// </summary>
        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();

        [DispId(1745027084)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForeColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();

        [DispId(1745027085)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BackColor([In][Out][ComAliasName("stdole.OLE_COLOR")] ref uint p0);

        /// <summary>
        /// The column is a VARIANT, and the setter's string value comes after it, following the
        /// property-put order of value last.
        /// </summary>
        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna);

        [DispId(1745027086)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelectedByColumn([In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Row and column are both VARIANTs here, whereas get_ListItem takes an int row and a short
        /// column.
        /// </summary>
        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna);

        [DispId(1745027087)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemPorColuna([In][MarshalAs(UnmanagedType.Struct)] object vIndex, [In][MarshalAs(UnmanagedType.Struct)] object vColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The column defaults to 1 here, as it does for get_ListItem and get_Item, while the
        /// search methods default iColuna to 0. Pass the column explicitly when mixing them.
        /// </summary>
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListSelected([In] short iColuna = 1);

        /// <summary>
        /// The optional column sits before the required value p1, because COM property-puts place
        /// the value last. C# callers therefore normally pass the column explicitly.
        /// </summary>
        [DispId(1745027088)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ListSelected([In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// The row is a 32-bit int and the column a short defaulting to 1. The string comes back as
        /// a BSTR.
        /// </summary>
        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ListItem([In] int iLinha, [In] short iColuna = 1);

        [DispId(1745027089)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ListItem([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.BStr)] string p2);

        /// <summary>
        /// The tag is a VARIANT, returned as object from the getter and taken as object by the
        /// setter after row and column.
        /// </summary>
        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ListItemTag([In] int iLinha, [In] short iColuna = 1);

        [DispId(1745027090)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ListItemTag([In] int iLinha, [In][Optional][DefaultParameterValue((short)1)] short iColuna, [In][MarshalAs(UnmanagedType.Struct)] object p2);

        /// <summary>
        /// A 32-bit int, hidden from browsers by FNonBrowsable. The setter below takes it by
        /// reference.
        /// </summary>
        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        int get_ItemSelecionado();

        [DispId(1745027091)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ItemSelecionado([In][Out] ref int p0);

        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_StatusBarVisible();

        [DispId(1745027092)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_StatusBarVisible([In][Out] ref bool p0);

        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_InfoStatus();

        [DispId(1745027093)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_InfoStatus([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        /// <summary>
        /// Takes a 32-bit column index, while ColunaOrdena, ColunaRemove and the per-cell members
        /// use a short or a VARIANT for the column.
        /// </summary>
        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ColunaPodeOrdenar([In] int iIndex);

        [DispId(1745027094)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaPodeOrdenar([In] int iIndex, [In] bool p1);

        [DispId(1745027095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        bool get_ColunaVisivel([In] int iIndex);

        [DispId(1745027095)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ColunaVisivel([In] int iIndex, [In] bool p1);

        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_CheckBox();

        [DispId(1745027097)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_CheckBox([In][Out] ref bool p0);

        [DispId(1745027098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_GridLines();

        [DispId(1745027098)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_GridLines([In][Out] ref bool p0);

        [DispId(1745027099)]
        bool QuebraColunasImpressao { [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1745027099)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_SelecaoPorLinha();

        [DispId(1745027100)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_SelecaoPorLinha([In][Out] ref bool p0);

        [DispId(1745027101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_OrdenaPorColuna();

        [DispId(1745027101)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_OrdenaPorColuna([In][Out] ref bool p0);

        /// <summary>
        /// Read-only and FNonBrowsable; its single getter occupies one slot.
        /// </summary>
        [DispId(1745027103)]
        int ColunaCount { [DispId(1745027103)]
            [TypeLibFunc((short)1024)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; }

        [DispId(1745027104)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorPlural();

        [DispId(1745027104)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorPlural([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027105)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ContadorSingular();

        [DispId(1745027105)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ContadorSingular([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027106)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEliminar();

        [DispId(1745027106)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEliminar([In][Out] ref bool p0);

        [DispId(1745027107)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoEnabled();

        [DispId(1745027107)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoEnabled([In][Out] ref bool p0);

        [DispId(1745027108)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_BotaoVisivel();

        [DispId(1745027108)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoVisivel([In][Out] ref bool p0);

        [DispId(1745027109)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_BotaoCaption();

        [DispId(1745027109)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_BotaoCaption([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

        [DispId(1745027110)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        bool get_EnabledAtualizaStatus();

        [DispId(1745027110)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_EnabledAtualizaStatus([In][Out] ref bool p0);

        [DispId(1745027111)]
        bool NaoSelecionar { [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1745027111)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        /// <summary>
        /// An IDispatch object property. The setter passes the object by value, so the caller's
        /// reference is not replaced.
        /// </summary>
        [DispId(1745027112)]
        object SmallIcons { [DispId(1745027112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get; [DispId(1745027112)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In][param: MarshalAs(UnmanagedType.IDispatch)]
            set; }

        /// <summary>
        /// ItemMenuVisible, ItemMenuSemPermissao, ItemMenuEnabled and ItemMenuChecked are get_/set_
        /// pairs keyed by a BSTR sToolName with a bool value. The caption for the same key is the
        /// indexer further down.
        /// </summary>
        [DispId(1745027113)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        bool get_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027113)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ItemMenuVisible([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        [DispId(1745027114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027114)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuSemPermissao([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        [DispId(1745027115)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        bool get_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027115)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc((short)1024)]
        void set_ItemMenuEnabled([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// IndexerName gives this indexer the metadata name ItemMenuCaption, so its accessors are
        /// get_ItemMenuCaption and set_ItemMenuCaption, and C# code reads obj[sToolName]. It is the
        /// interface's only indexer, which is why the other keyed properties are methods.
        /// </summary>
        [DispId(1745027116)]
        [IndexerName("ItemMenuCaption")]
        string this[[In][MarshalAs(UnmanagedType.BStr)] string sToolName]
        { [DispId(1745027116)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get; [DispId(1745027116)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In][param: MarshalAs(UnmanagedType.BStr)]
            set; }

        /// <summary>
        /// A get/set property of the enum type PrTipoMenuLista, carried as its underlying integer.
        /// TipoMenu below shares the same type.
        /// </summary>
        [DispId(1745027118)]
        PrTipoMenuLista TipoMenuComPersonalizado
        {[DispId(1745027118)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027118)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; 
        }

        [DispId(1745027119)]
        PrTipoMenuLista TipoMenu
        {[DispId(1745027119)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027119)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027120)]
        bool MultiSelect { [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027121)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_PodeCopiar();

        [DispId(1745027121)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_PodeCopiar([In][Out] ref bool p0);

        /// <summary>
        /// Its DispId is lower than those of the members around it. Slots follow declaration
        /// position and not DispId, so sorting members by DispId would break early-bound calls.
        /// </summary>
        [DispId(1745027072)]
        enumBotoesMovimentoItens BotoesMovimentoItens
        { [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get; [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// A read-only property with an argument: only a getter is declared. It returns the
        /// interface pointer wrapped as CItemMenuLista.
        /// </summary>
        [DispId(1745027688)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return:MarshalAs(UnmanagedType.Interface)]
        CItemMenuLista get_pItemMenu([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        /// <summary>
        /// Read-only, and returns an IDispatch object.
        /// </summary>
        [DispId(1745027194)]
        object pMenuLista{ [DispId(1745027194)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return:MarshalAs(UnmanagedType.IDispatch)]get;}

        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColunaHistorico([In] int iIndex);

        [DispId(1745027197)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ColunaHistorico([In] int iIndex, [In][MarshalAs(UnmanagedType.BStr)] string p1);

        /// <summary>
        /// Read-only, and comes back as a VARIANT boxed in object, so its runtime type must be
        /// checked before any conversion.
        /// </summary>
        [DispId(1745027201)]
        object hWnd
        {[DispId(1745027201)]
            [return:MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall)]get;
        }

        /// <summary>
        /// A 16-bit short with a by-reference setter.
        /// </summary>
        [DispId(1745027200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_MousePointer();

        [DispId(1745027200)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_MousePointer([In][Out] ref short p0);

        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName);

        [DispId(1745027204)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ItemMenuChecked([In][MarshalAs(UnmanagedType.BStr)] string sToolName, [In] bool p1);

        /// <summary>
        /// Read-only, with no set_Item. It takes a VARIANT index plus a short column defaulting to
        /// 1, unlike get_ListItem's int row.
        /// </summary>
        [DispId(1745027337)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Item([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] short iColuna = 1);

        /// <summary>
        /// Maps a BSTR column name to a 16-bit column index. get_GetRowIndex also returns a short,
        /// so row results are limited to 32767.
        /// </summary>
        [DispId(1745027336)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetColumnIndex([In][MarshalAs(UnmanagedType.BStr)] string sColuna);

        [DispId(1745027464)]
        bool AncorarAoForm
        {[DispId(1745027464)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027464)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        /// <summary>
        /// Both accessors carry FNonBrowsable and marshal the text as BSTR.
        /// </summary>
        [DispId(1745027465)]
        string BarraCriteriosInfoMsg
        {[DispId(1745027465)]
            [TypeLibFunc((short)1024)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;[DispId(1745027465)]
            [TypeLibFunc((short)1024)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In][param: MarshalAs(UnmanagedType.BStr)]
            set; }

        /// <summary>
        /// A float property whose setter takes the value by value.
        /// </summary>
        [DispId(1745027466)]
        float BarraCriteriosAltura
        {[DispId(1745027466)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027466)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; 
        }

        [DispId(1745027467)]
        bool BarraCriteriosAutoOcultar
        {[DispId(1745027467)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027467)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027468)]
        bool BarraCriteriosAtiva
        {[DispId(1745027468)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027468)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; 
        }

        /// <summary>
        /// Looks up a BSTR value in a column that defaults to 1, and returns a short.
        /// </summary>
        [DispId(1745028049)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        short get_GetRowIndex([In][MarshalAs(UnmanagedType.BStr)] string sValor, [In] short iColuna = 1);

        [DispId(1745028058)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool get_ForcarBotoesItensMenu();

        [DispId(1745028058)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ForcarBotoesItensMenu([In][Out] ref bool p0);

        [DispId(1745028150)]
        bool TotalizacaoAtiva
        {[DispId(1745028150)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745028150)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; 
        }

        [DispId(1745028151)]
        bool Dialogo
        {[DispId(1745028151)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745028151)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        [DispId(1745027678)]
        bool BarraCriteriosSemLocalizar
        {[DispId(1745027678)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027678)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }

        /// <summary>
        /// Like the members before it, this one keeps its slot by position, and its lower DispId
        /// does not move it. Any new member must be placed where the COM interface places it.
        /// </summary>
        [DispId(1745027677)]
        bool BotoesLaterais
        {[DispId(1745027677)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;[DispId(1745027677)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set; }
    }
}
