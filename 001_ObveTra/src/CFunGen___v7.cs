#pragma warning disable CS0108, CS1591

namespace ObveTra {
    using System.Runtime.InteropServices;
    using VBA;
    using System;
    
    
    /// <summary>
    /// ComImport means the runtime never creates this type itself; a COM object obtained elsewhere
    /// is cast to it, and that cast fails with InvalidCastException unless the Guid equals the
    /// object's interface identifier. TypeLibType 16 is TypeLibTypeFlags.FHidden. With no
    /// InterfaceType attribute the interface is treated as dual, so early-bound calls use vtable
    /// slots in declaration order. Reordering, inserting or removing members shifts those slots and
    /// sends calls to the wrong COM method, even though every DispId still matches.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("2C4416AA-761C-4120-BCF9-F2AA7F8B39E2")]
    public interface CFunGen___v7 {
        
        /// <summary>
        /// The default for bTudoMinuscAntes is compiled into each caller. A call that omits it
        /// passes true, whatever default the COM side itself may hold.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        string FCase([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.In()] bool bTudoMinuscAntes = true);
        
        /// <summary>
        /// vSeculo is an optional by-reference VARIANT with no default. Omitting it from C# passes
        /// Type.Missing, which reaches COM as a VARIANT holding the missing-parameter error code,
        /// and anything written back goes into a temporary and is dropped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        string ForDcob([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Data, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object vSeculo);
        
        /// <summary>
        /// Because sData is a VARIANT, a DateTime, string or number can be passed unchanged; a
        /// DateTime crosses as a VT_DATE. bSemBarras is false unless the caller sets it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        string ForData([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sData, [System.Runtime.InteropServices.In()] bool bSemBarras = false);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        string ForHora([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Hora, [System.Runtime.InteropServices.In()] bool NoSeconds = false);
        
        /// <summary>
        /// All three arguments are VARIANTs. sStrReplace is the only optional one that carries a
        /// DefaultParameterValue, so omitting it sends that declared value rather than the
        /// missing-parameter marker used by optional VARIANTs with no default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        string StrTran([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrInicial, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrSearch, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sStrReplace);
        
        /// <summary>
        /// b1Let is an optional ref bool defaulting to false. When a C# caller omits it, a hidden
        /// temporary holding false is passed, so any value the COM side writes back is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        string FormataTexto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTexto, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(false)] ref bool b1Let);
        
        /// <summary>
        /// Takes one In BSTR and returns nothing, so any effect it has can only show on the COM
        /// side or in later calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        void SetaTituloAvisos([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo);
        
        /// <summary>
        /// oControl has no default value, so omitting it passes Type.Missing. A control given here
        /// crosses inside a VARIANT, not as a bare IDispatch parameter like oERRO in SalvaErro.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        void Aviso([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pMsg, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oControl);
        
        /// <summary>
        /// oERRO is a by-reference IDispatch, so the COM side may replace the object the caller's
        /// variable refers to.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        void SalvaErro([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oERRO);
        
        /// <summary>
        /// oERRO carries IDispatchConstant, so an omitted argument becomes a DispatchWrapper around
        /// null and reaches COM as a null dispatch pointer rather than a missing marker. sTitulo
        /// still has its own call-site default after that optional slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        void TrataErro([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] [System.Runtime.CompilerServices.IDispatchConstantAttribute()] object oERRO, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTitulo = "");
        
        /// <summary>
        /// Unlike TrataErro, both arguments are required here, and sRotina is a VARIANT rather than
        /// a BSTR. A caller must therefore supply a dispatch argument every time, null included.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        void GravaLog([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sRotina, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object oERRO);
        
        /// <summary>
        /// Numero is a VARIANT, so numeric or string input passes as is. The result is a 16-bit
        /// short, while CalculaDigito11 returns a byte, so storing this result in a byte needs an
        /// explicit cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        short CalculaDigito10([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// The result is a VARIANT, so the caller receives object and must check its runtime type
        /// before casting. bNumerico defaults to true. sMask is optional with no declared default,
        /// so an omitted mask is null and crosses as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object TiraMascara([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sValor, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(true)] bool bNumerico, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMask);
        
        /// <summary>
        /// Input and result are both VARIANTs. A direct cast of the result to string throws if the
        /// COM side returns another subtype.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809358)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeDoMes([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object iMes);
        
        /// <summary>
        /// Every parameter is by reference. lvwLista crosses as IDispatch and aElementos as a safe
        /// array, while Key, Tag and Icon are optional VARIANTs that become Type.Missing when
        /// omitted. Because the array is In/Out, the COM side may hand back a different array, and
        /// the caller's variable then points to it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        void AdicionaListView([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array aElementos, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Key, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Tag, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Icon);
        
        /// <summary>
        /// Call-site defaults apply here: an omitted iIndice passes a temporary short 0, and
        /// bMontaStatus, s1ocor and sVariasOcor fall back to false, "item" and "itens". fForm has
        /// no default of its own. To set only sVariasOcor, a C# caller can use a named argument
        /// instead of filling every earlier slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        void AdicionaListView2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object lvwLista, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array aElementos, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(((short)(0)))] ref short iIndice, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object fForm, [System.Runtime.InteropServices.In()] bool bMontaStatus = false, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s1ocor = "item", [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sVariasOcor = "itens");
        
        /// <summary>
        /// Both ends are untyped VARIANTs, so any conversion of the result is the caller's job.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object NomeGenerico([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object txt);
        
        /// <summary>
        /// sNomeProduto is an optional by-reference BSTR. A caller that wants the value written
        /// into it must pass its own string variable, because omitting the argument sends a
        /// temporary that is discarded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileVersion([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto);
        
        /// <summary>
        /// oForm goes by reference as IDispatch. After the call, the caller's variable holds
        /// whatever object the COM side leaves there.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void SetaReadOnlyForm([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oForm);
        
        /// <summary>
        /// Get-only property typed as CSysCom and marshaled as an interface pointer, so the value
        /// arrives already usable as CSysCom without a cast. No setter is declared.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
        CSysCom pSysComInterno {
            [System.Runtime.InteropServices.DispIdAttribute(1745027072)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Unlike FileVersion, only the path goes in, and the single result comes back as a
        /// VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object FileDescription([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq);
        
        /// <summary>
        /// Botoes is an optional enum with no declared default, so an omitted value is
        /// default(VbMsgBoxStyle), the zero member vbOKOnly. An omitted vTitulo passes
        /// Type.Missing. The result can be compared directly with VbMsgBoxResult members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        VbMsgBoxResult MsgBox([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vMensagem, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] VbMsgBoxStyle Botoes, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTitulo);
        
        /// <summary>
        /// Besides the routine name, it takes three separate required VARIANTs where TrataErro
        /// takes one dispatch object, so values can be passed without building such an object
        /// first. sTituloJanela defaults at the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        void TrataErro2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sTituloJanela = "");
        
        /// <summary>
        /// PrimeiroDiaDaSemana and PrimeiraSemanaDoAno default to vbSunday and vbFirstJan1 from the
        /// VBA library. The C# compiler writes these into each call, so callers built against this
        /// declaration keep sending them even if the COM side's own defaults differ. An omitted
        /// Formato passes Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809367)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
        object Format([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Expressao, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Formato, [System.Runtime.InteropServices.In()] VBA.VbDayOfWeek PrimeiroDiaDaSemana = VBA.VbDayOfWeek.vbSunday, [System.Runtime.InteropServices.In()] VBA.VbFirstWeekOfYear PrimeiraSemanaDoAno = VBA.VbFirstWeekOfYear.vbFirstJan1);
        
        /// <summary>
        /// All three outputs are required by-reference BSTRs, so each call needs three string
        /// variables. A null passed in crosses as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        void FileInformation([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArq, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sVersao, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeProduto, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sDescricao);
        
        /// <summary>
        /// Takes nothing and returns an IDispatch as object. The caller reaches its members through
        /// late binding or by casting it to an imported interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809370)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object CreateCAutoModulosOffLine();
        
        /// <summary>
        /// All three strings are required In BSTRs, and nothing comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        void SetaImpressoraSistema([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDeviceName, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sDriverName, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sPort);
        
        /// <summary>
        /// Each of the three printer properties is get-only, with one DispId shared by property and
        /// getter. Their DispIds fall from Device to Port while their vtable slots follow this
        /// file's order, which shows the two numberings are independent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
        string pPrinterDevice {
            [System.Runtime.InteropServices.DispIdAttribute(1745027101)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
        string pPrinterDriver {
            [System.Runtime.InteropServices.DispIdAttribute(1745027100)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
        string pPrinterPort {
            [System.Runtime.InteropServices.DispIdAttribute(1745027099)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Same shape as TrataErro2 without the window title: a BSTR routine name plus three
        /// required VARIANTs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809376)]
        void GravaLog2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sRotina, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vCodErro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vDescrErro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vOrigErro);
        
        /// <summary>
        /// On this dual interface, the bool return crosses as a VARIANT_BOOL, so the COM value -1
        /// arrives as true and 0 as false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809378)]
        bool CarregaDGID109();
        
        /// <summary>
        /// A byte return limits the result to 0 through 255.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809379)]
        byte CalculaDigito11([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object Numero);
        
        /// <summary>
        /// A VARIANT goes in and an IDispatch comes out as object, so the caller must cast or
        /// late-bind to use it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
        object RetornaUserControl([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object oUser);
        
        /// <summary>
        /// Both inputs are VARIANTs, so numbers or strings can be passed. bTituloComNumero is true
        /// unless the caller sets it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809387)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string FormataProtocolo([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vTipoProtocolo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object vNroProtocolo, [System.Runtime.InteropServices.In()] bool bTituloComNumero = true);
        
        /// <summary>
        /// bFontUnderline defaults to true at the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809388)]
        void AbrirPaginaInternet([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sEndereco, [System.Runtime.InteropServices.In()] bool bFontUnderline = true);
        
        /// <summary>
        /// All three BSTRs are required. The bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        bool SendMail([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sWindow, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sAssunto, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sMsg);
        
        /// <summary>
        /// Returns a verWin value, while sNro, sNome and lPlataforma are optional by-reference
        /// outputs, the last a 32-bit int. Omitting any of them passes a temporary, so that output
        /// is dropped.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809392)]
        verWin VersaoWindows([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNro, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNome, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref int lPlataforma);
        
        /// <summary>
        /// oRichTextBox is by reference, while ImprimirPicture takes Pic by value, so only this
        /// call can swap the caller's object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809395)]
        void ImprimirRTF([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] ref object oRichTextBox);
        
        [System.Runtime.InteropServices.DispIdAttribute(1610809398)]
        void ImprimirPicture([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object Pic);
        
        /// <summary>
        /// sArquivos is a by-reference safe array, so the COM side may resize or replace the array
        /// the caller passed. The bool result crosses as a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809399)]
        bool Zipar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sArquivoZip, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array sArquivos);
        
        /// <summary>
        /// DataCompet is a VARIANT. The explicit BStr on the return matches the default for string
        /// returns on COM interfaces, so removing it changes nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809401)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForDCompCob([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object DataCompet);
        
        /// <summary>
        /// sDataCompet is a VARIANT. bSemBarras is false unless the caller sets it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809402)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ForCompetencia([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object sDataCompet, [System.Runtime.InteropServices.In()] bool bSemBarras = false);
        
        /// <summary>
        /// Returns an untyped System.Array, so the caller must check its element type before
        /// casting it to a typed array.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809405)]
        System.Array DecodeBase64([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string iStrbase64);
        
        /// <summary>
        /// bytImagem goes by reference even though the result is the returned BSTR, so the caller's
        /// array variable may be replaced by the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string EncodeBase64([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref System.Array bytImagem);
        
        /// <summary>
        /// XMLToText is the last member declared. A member added after it is the only change that
        /// keeps every earlier vtable slot where it is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809409)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string XMLToText([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string sXML);
    }
}
#pragma warning restore CS0108, CS1591
