/*
 * Declares a hidden COM-imported dual interface. Managed code uses it to call an external COM
 * object through properties and Write methods that take coordinates, strings, pictures and
 * colours. No member has a managed body: each call is forwarded through runtime interop to the
 * dispatch identifier it carries. Many coordinates travel as VARIANTs passed by reference, so a
 * call can hand positions back and a caller can reuse the same x and y variables across successive
 * calls. The GUID and the member order must match the COM type exactly.
 */
namespace ObveTra
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid binds the interface to an existing COM interface identifier, and
    /// the runtime queries the COM object for that GUID when casting, so a changed string makes the
    /// cast fail. With no InterfaceType attribute the interface is treated as dual, so vtable slots
    /// follow declaration order and each property accessor takes its own slot. Inserting, removing
    /// or reordering members shifts every later slot. FHidden only marks the type hidden in a type
    /// library.
    /// </summary>
    [ComImport()]
    [Guid("CC1454A7-C326-438F-89F2-52AF30F321DE")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CPreview___v12
    {
        
        /// <summary>
        /// Read-only 16-bit count, so it cannot exceed 32767. InternalCall together with ComImport
        /// routes the call to the COM object.
        /// </summary>
        [DispId(1745027085)]
        short PageTotal
        {
            [DispId(1745027085)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returned as an IDispatch pointer wrapped by the runtime, so the caller sees a plain
        /// object and reaches its members only by late binding or by casting to a known interface.
        /// </summary>
        [DispId(1745027084)]
        object ObjImpressao
        {
            [DispId(1745027084)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        /// <summary>
        /// MarshalAs Struct returns a VARIANT, so the managed value is whatever boxed type the COM
        /// object stored, such as a float or a short, or null for an empty VARIANT; convert rather
        /// than cast directly.
        /// </summary>
        [DispId(1745027083)]
        object Ycorrente
        {
            [DispId(1745027083)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Like Ycorrente, the margin properties return VARIANTs and have no setter in this
        /// interface.
        /// </summary>
        [DispId(1745027082)]
        object MargemDireita
        {
            [DispId(1745027082)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        [DispId(1745027081)]
        object MargemEsquerda
        {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        [DispId(1745027080)]
        object MargemSuperior
        {
            [DispId(1745027080)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        [DispId(1745027079)]
        object MargemInferior
        {
            [DispId(1745027079)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Getter and setter share one DispId, the usual COM pairing of property get and put; in
        /// the dual vtable the get slot comes before the put slot.
        /// </summary>
        [DispId(1745027078)]
        EstiloImpressao EstiloCabecalho
        {
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The value is marshaled in only, so the setter cannot hand back a changed value.
            [DispId(1745027078)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// AlturaCabecalho and AlturaRodape are plain 32-bit floats in both directions, unlike the
        /// VARIANT margins, so no boxing is involved.
        /// </summary>
        [DispId(1745027077)]
        float AlturaCabecalho
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027076)]
        EstiloImpressao EstiloRodape
        {
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027076)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027075)]
        float AlturaRodape
        {
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027075)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// QuebraAutomatica and AlturaLinhaPadrao are read-only, while AlturaLinha between them can
        /// also be set.
        /// </summary>
        [DispId(1745027074)]
        bool QuebraAutomatica
        {
            [DispId(1745027074)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1745027073)]
        float AlturaLinha
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1745027072)]
        float AlturaLinhaPadrao
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1610809360)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteNewPage();
        
        /// <summary>
        /// Of the three argument-free calls around here, only this one returns a result: a bool
        /// marshaled from the COM side's boolean.
        /// </summary>
        [DispId(1610809361)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WriteEndDoc();
        
        [DispId(1610809362)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteKillDoc();
        
        /// <summary>
        /// Pic, X1 and Y1 are In/Out by reference, so the COM method may overwrite the caller's
        /// picture reference and coordinates. w and h are Optional with no default, so a C# caller
        /// that omits them passes Type.Missing, which reaches COM as a missing-parameter VARIANT.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WritePicture([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object Pic, [In()] [Out()] ref float X1, [In()] [Out()] ref float Y1, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object w, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object h);
        
        /// <summary>
        /// When QtdLinhas is omitted, the compiler supplies a boxed short 1, which is sent as a
        /// 16-bit integer VARIANT. Because this is a COM interface, the ref can also be dropped at
        /// the call site. A caller that passes its own variable may find it changed, since the
        /// parameter is In/Out.
        /// </summary>
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object VerificaSaltoProximaLinha([In()] [MarshalAs(UnmanagedType.Struct)] object Y1, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(1)))] [MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        
        /// <summary>
        /// Same signature and defaults as VerificaSaltoProximaLinha, differing only in DispId, so a
        /// call compiles against either but reaches a different COM member.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ProximaLinha([In()] [MarshalAs(UnmanagedType.Struct)] object Y1, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(1)))] [MarshalAs(UnmanagedType.Struct)] ref object QtdLinhas);
        
        /// <summary>
        /// The text goes as a BSTR by reference and Y1 as an In/Out VARIANT, while X1 and x2 are
        /// sent in only; WriteRight uses the same shape with w in the last slot.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteCenter([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In()] [MarshalAs(UnmanagedType.Struct)] object X1, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object Y1, [In()] [MarshalAs(UnmanagedType.Struct)] object x2);
        
        [DispId(1610809367)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteRight([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string OutPutText, [In()] [MarshalAs(UnmanagedType.Struct)] object X1, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object Y1, [In()] [MarshalAs(UnmanagedType.Struct)] object w);
        
        /// <summary>
        /// Unlike WriteCenter, the text here is a VARIANT sent in only, and both x and y come back,
        /// so repeated calls can reuse the same two variables.
        /// </summary>
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteLeft([In()] [MarshalAs(UnmanagedType.Struct)] object sText, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object x, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object y);
        
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteHachura([In()] [MarshalAs(UnmanagedType.Struct)] object x, [In()] [MarshalAs(UnmanagedType.Struct)] object y, [In()] [Out()] [Optional()] [DefaultParameterValue(((short)(1)))] [MarshalAs(UnmanagedType.Struct)] ref object iQtdLinhas);
        
        /// <summary>
        /// The vCor default 0 is an int, so omitting it sends a 32-bit integer VARIANT, whereas the
        /// line-count defaults above send 16-bit ones. If x2 and y2 are omitted, they arrive as
        /// missing-parameter VARIANTs.
        /// </summary>
        [DispId(1610809370)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteLine([In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object X1, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object Y1, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object x2, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object y2, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCor);
        
        /// <summary>
        /// fWBox and fHBox are optional and In/Out. When omitted, each becomes a Missing value held
        /// in a compiler temporary, so nothing comes back to the caller. When supplied, the
        /// caller's variables may be updated.
        /// </summary>
        [DispId(1610809371)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox([In()] [MarshalAs(UnmanagedType.Struct)] object X1, [In()] [MarshalAs(UnmanagedType.Struct)] object Y1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCor);
        
        [DispId(1610809372)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object CalculaOrientacao([In()] [MarshalAs(UnmanagedType.Struct)] object vWidth);
        
        /// <summary>
        /// Only bPreview must be supplied; vTotPage defaults to a boxed short 0 and the device name
        /// to an empty string sent as a BSTR.
        /// </summary>
        [DispId(1610809373)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaManual([In()] bool bPreview, [In()] [Optional()] [DefaultParameterValue(((short)(0)))] [MarshalAs(UnmanagedType.Struct)] object vTotPage, [In()] [MarshalAs(UnmanagedType.BStr)] string sPrinterDeviceName = "");
        
        /// <summary>
        /// Every argument after bPreview may be omitted and then takes its attribute default. For
        /// example, Inicializa(true) sends true, short 1, short 0, "Verdana", short 8, false,
        /// false, false and an empty string.
        /// </summary>
        [DispId(1610809374)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Inicializa([In()] bool bPreview, [In()] [Optional()] [DefaultParameterValue(((short)(1)))] [MarshalAs(UnmanagedType.Struct)] object vOrientacao, [In()] [Optional()] [DefaultParameterValue(((short)(0)))] [MarshalAs(UnmanagedType.Struct)] object vTotPage, [In()] [Optional()] [DefaultParameterValue("Verdana")] [MarshalAs(UnmanagedType.Struct)] object vFontName, [In()] [Optional()] [DefaultParameterValue(((short)(8)))] [MarshalAs(UnmanagedType.Struct)] object vFontSize, [In()] bool vFontBold = false, [In()] bool vFontItalic = false, [In()] bool vFontUnderLine = false, [In()] [MarshalAs(UnmanagedType.BStr)] string sNulo = "");
        
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetFontBold([In()] bool bValor);
        
        /// <summary>
        /// oForm and oContainer are marshaled as IDispatch pointers by reference, and x and y as
        /// In/Out VARIANTs, so the method may replace any of these four caller values.
        /// </summary>
        [DispId(1610809381)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteControls([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object x, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object y, [In()] bool bPrintBoxOnTitles = false, [In()] [MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        
        /// <summary>
        /// Titulo and SubTitulo travel as BSTRs in both directions; the runtime copies a returned
        /// BSTR into a managed string.
        /// </summary>
        [DispId(1745027105)]
        string Titulo
        {
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027105)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1745027104)]
        string SubTitulo
        {
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027104)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(1073938477)]
        bool SomenteLinhaBaseCabecalhoListas
        {
            [DispId(1073938477)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1073938477)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// bFontBold and bFontItalic are Optional with no default, so a caller that omits them
        /// passes false for each. An omitted vFontSize arrives as a missing-parameter VARIANT. y is
        /// the only argument handed back.
        /// </summary>
        [DispId(1610809385)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteMultiLineText([In()] [MarshalAs(UnmanagedType.BStr)] string sText, [In()] [MarshalAs(UnmanagedType.Struct)] object vLeft, [In()] [MarshalAs(UnmanagedType.Struct)] object vWidth, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object y, [In()] VBRUN.AlignmentConstants iAlign, [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.Struct)] object vFontName, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object vFontSize, [In()] [Optional()] bool bFontBold, [In()] [Optional()] bool bFontItalic, [In()] bool bWordWraper = false);
        
        [DispId(1745027114)]
        short NroPagina
        {
            [DispId(1745027114)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Every parameter is optional, so AjustaFont() sends "Verdana", short 8, four false flags
        /// and an int 0 for vCorFonte.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFont([In()] [Optional()] [DefaultParameterValue("Verdana")] [MarshalAs(UnmanagedType.Struct)] object vFontName, [In()] [Optional()] [DefaultParameterValue(((short)(8)))] [MarshalAs(UnmanagedType.Struct)] object vFontSize, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontBold, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontItalic, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontUnderLine, [In()] [Optional()] [DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AjustaFontInicial();
        
        /// <summary>
        /// PaginaAtual and NroPagina are separate read-only shorts; SetaPagina below sends a short
        /// in only.
        /// </summary>
        [DispId(1745027120)]
        short PaginaAtual
        {
            [DispId(1745027120)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(1610809396)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaPagina([In()] short iNroPagina);
        
        [DispId(1610809397)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DefineComoControleGrafico();
        
        [DispId(1745027126)]
        bool ImprimirColorido
        {
            [DispId(1745027126)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027126)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void EnviarParaImpressora();
        
        /// <summary>
        /// TextWidth and TextHeight send the text in as a BSTR and return a 32-bit float.
        /// </summary>
        [DispId(1610809414)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TextWidth([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto);
        
        [DispId(1610809415)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float TextHeight([In()] [MarshalAs(UnmanagedType.BStr)] string sTexto);
        
        [DispId(1610809423)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteContadorPaginas([In()] [MarshalAs(UnmanagedType.Struct)] object y);
        
        /// <summary>
        /// ScaleX and ScaleY take a float and an optional VARIANT; omitting FromScale sends a
        /// missing-parameter VARIANT, so the COM side receives no value rather than zero.
        /// </summary>
        [DispId(1610809431)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float ScaleX([In()] float Width, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object FromScale);
        
        [DispId(1610809432)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        float ScaleY([In()] float Height, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object FromScale);
        
        /// <summary>
        /// Only sText, x and y are required. An omitted x2 is sent as missing; iAlinhamento
        /// defaults to vbLeftJustify, vFontName to an empty string and vFontSize to short 8, and
        /// the rest default as in AjustaFont. x and y are In/Out, as in WriteLeft.
        /// </summary>
        [DispId(1610809435)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteText([In()] [MarshalAs(UnmanagedType.Struct)] object sText, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object x, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object y, [In()] [Optional()] [MarshalAs(UnmanagedType.Struct)] object x2, [In()] [Optional()] [DefaultParameterValue(VBRUN.AlignmentConstants.vbLeftJustify)] VBRUN.AlignmentConstants iAlinhamento, [In()] [Optional()] [DefaultParameterValue("")] [MarshalAs(UnmanagedType.Struct)] object vFontName, [In()] [Optional()] [DefaultParameterValue(((short)(8)))] [MarshalAs(UnmanagedType.Struct)] object vFontSize, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontBold, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontItalic, [In()] [Optional()] [DefaultParameterValue(false)] bool vFontUnderLine, [In()] [Optional()] [DefaultParameterValue(false)] bool bNaoTentarArialNoErro, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCorFonte);
        
        /// <summary>
        /// Unlike WriteBox, all four corner values are sent in only, so nothing is handed back;
        /// bHachurado defaults to false.
        /// </summary>
        [DispId(1610809436)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox2([In()] [MarshalAs(UnmanagedType.Struct)] object X1, [In()] [MarshalAs(UnmanagedType.Struct)] object Y1, [In()] [MarshalAs(UnmanagedType.Struct)] object x2, [In()] [MarshalAs(UnmanagedType.Struct)] object y2, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCor, [In()] bool bHachurado = false);
        
        [DispId(1610809442)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SetaNroCopias([In()] short iCopias);
        
        /// <summary>
        /// Same parameters and defaults as WriteControls but returns a bool, so a caller that needs
        /// a result must use this DispId rather than the void one.
        /// </summary>
        [DispId(1610809446)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool WriteControls2([In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oForm, [In()] [Out()] [MarshalAs(UnmanagedType.IDispatch)] ref object oContainer, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object x, [In()] [Out()] [MarshalAs(UnmanagedType.Struct)] ref object y, [In()] bool bPrintBoxOnTitles = false, [In()] [MarshalAs(UnmanagedType.BStr)] string sTituloFrame = "");
        
        /// <summary>
        /// The result comes back as a COM interface pointer typed as CStatusImpressao rather than
        /// as a late-bound object.
        /// </summary>
        [DispId(1610809451)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        CStatusImpressao CreateStatusImpressao();
        
        [DispId(1610809459)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExcluirArquivos();
        
        /// <summary>
        /// Same parameter layout as WriteBox, with the trailing flag bSelecionado defaulting to
        /// false.
        /// </summary>
        [DispId(1610809462)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void WriteBox3([In()] [MarshalAs(UnmanagedType.Struct)] object X1, [In()] [MarshalAs(UnmanagedType.Struct)] object Y1, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object fWBox, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.Struct)] ref object fHBox, [In()] [Optional()] [DefaultParameterValue(0)] [MarshalAs(UnmanagedType.Struct)] object vCor, [In()] bool bSelecionado = false);
    }
}
