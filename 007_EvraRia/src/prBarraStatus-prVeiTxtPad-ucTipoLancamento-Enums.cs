namespace EvraRia
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The DispIds here are the contract with the control's type library. Late-bound callers find
    /// members by number, not by name. Changing any number breaks those calls even though the code
    /// still compiles.
    /// </summary>
    [ComImport, Guid("4FD213FA-3472-11D7-ADFC-0040A70482AC"), TypeLibType((short) 0x10d0), DefaultMember("RawData")]
    public interface _prVeiTxtPad
    {
        /// <summary>
        /// DispId -552 is the standard OLE About-box identifier. Containers use that number to
        /// offer an About entry for the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        void About();
        /// <summary>
        /// A property's getter and setter must carry the same DispId. The runtime pairs them as one
        /// property by that shared number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000e), SpecialName]
        void set_Enabled([In, Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000e)]
        bool get_Enabled();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        /// <summary>
        /// OLE_COLOR is a 32-bit value. The alias keeps its type-library identity, so hosts treat
        /// it as a color rather than a plain integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c), SpecialName]
        void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000b)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6803000b)]
        void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a), SpecialName]
        PrCtrlBorderStyle get_BorderStyle();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000a), SpecialName]
        void set_BorderStyle([In, Out] ref PrCtrlBorderStyle p0);
        /// <summary>
        /// The Insert accessors carry an extra type-library flag that the other properties lack.
        /// Keep it on both accessors so they still describe one property.
        /// </summary>
        [SpecialName, TypeLibFunc(0x400), MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
        bool get_Insert();
        [DispId(0x68030008), SpecialName, TypeLibFunc(0x400), MethodImpl(MethodImplOptions.InternalCall)]
        void set_Insert([In, Out] ref bool p0);
        [SpecialName, MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Label();
        /// <summary>
        /// The setter takes the new value by ref, matching the COM signature. Callers therefore
        /// need a variable, not a literal or property expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030007), SpecialName]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// MaxLength is a 16-bit short. Lengths above short.MaxValue cannot be passed through this
        /// property.
        /// </summary>
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_MaxLength([In, Out] ref short p0);
        [SpecialName, DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        short get_MaxLength();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        bool get_ReadOnly();
        [DispId(0x68030004), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// The type TipoDoCampo comes from outside this file. Its numeric values must match the
        /// control's own definition.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001), SpecialName]
        TipoDoCampo get_tipo();
        [DispId(0x68030001), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_tipo([In, Out] ref TipoDoCampo p0);
    }

    /// <summary>
    /// This interface repeats Label and ReadOnly under DispIds that differ from those on
    /// _prVeiTxtPad. Each interface's numbers are only valid for its own control.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10d0), Guid("673411A0-66BF-481E-AC7E-E93B23CD1796")]
    public interface _ucTipoLancamento
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030004), SpecialName]
        string get_Label();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030004)]
        void set_Label([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002), SpecialName]
        bool get_ReadOnly();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002), SpecialName]
        void set_ReadOnly([In, Out] ref bool p0);
    }

    /// <summary>
    /// The enum values are sent as raw integers to the COM control. Declaration order does not
    /// matter, but each number must stay as listed. Here 4 is UmDoisTres, not UmDoisQuatro.
    /// </summary>
    [Guid("C4571AEE-B3D4-11D7-AE48-0040A70482AC")]
    public enum enEstiloPainel
    {
        Um = 1,
        UmDois = 2,
        UmDoisQuatro = 5,
        UmDoisTres = 4,
        UmDoisTresEspecial = 7,
        UmDoisTresQuatro = 8,
        UmTres = 3,
        UmTresQuatro = 6
    }

    /// <summary>
    /// This enum sets what the status-bar panel chosen by PainelMonitorMemoria shows. Zero means no
    /// monitoring.
    /// </summary>
    [Guid("60060A2B-A702-11D7-AE46-0040A70482AC")]
    public enum enPrMonitorMemoria
    {
        prNaoMonitorar = 0,
        prRAMdisponivel = 1,
        prRAMeVirtualDisponivel = 3,
        prRAMeVirtualUtilizada = 4,
        prRAMutilizada = 2
    }

    /// <summary>
    /// enAmbos is 3, which is the sum of the other two values. Any code that treats these as flags
    /// depends on that relationship.
    /// </summary>
    [Guid("E500C2AF-09C8-4EC0-A835-C74F256CEAF3")]
    public enum enSexo
    {
        enAmbos = 3,
        enFeminino = 2,
        enMasculino = 1
    }

    /// <summary>
    /// Both document-type enums start at 1 and have no zero member. A default-initialized field of
    /// these types holds a value the enum does not name.
    /// </summary>
    [Guid("6C1D35B0-3137-4F1B-A072-B4117987069D")]
    public enum enTipoDocECT
    {
        enAR = 1,
        enProcesso = 2
    }

    [Guid("38D70040-486B-4C63-AD28-FDFC4D599325")]
    public enum enTipoDocumento
    {
        enCartProfissional = 6,
        enCNHAntiga = 1,
        enCNHNova = 2,
        enCPF = 7,
        enIdentCivil = 3,
        enIdentMilitar = 4,
        enInfoPessoais = 8,
        enPassaporte = 5
    }

    /// <summary>
    /// Zero hides the item-move buttons, so a default value gives no buttons.
    /// </summary>
    [Guid("4FD213AB-3472-11D7-ADFC-0040A70482AC")]
    public enum enumBotoesMovimentoItens
    {
        enBotoesMovDireita = 2,
        enBotoesMovEsquerda = 1,
        enBotoesMovInvisiveis = 0
    }

    /// <summary>
    /// Zero means no icon, so an uninitialized value shows no icon rather than a key.
    /// </summary>
    [Guid("4FD213AD-3472-11D7-ADFC-0040A70482AC")]
    public enum enumIconesPreDefinidosPRList
    {
        enIconeChave = 1,
        enIconeDadosTabela = 3,
        enIconeEstruturaTabela = 2,
        enNenhumIcone = 0
    }

    /// <summary>
    /// Print output has no zero member. The default value of this enum is neither video nor
    /// printer.
    /// </summary>
    [Guid("4FD213AC-3472-11D7-ADFC-0040A70482AC")]
    public enum enumSaidaImpressao
    {
        esaiImpressora = 2,
        esaiVideo = 1
    }

    /// <summary>
    /// Zero is the default focus. The other values pick a single address field to receive focus.
    /// </summary>
    [Guid("4FD21391-3472-11D7-ADFC-0040A70482AC")]
    public enum gidFocus
    {
        gidLogradouro = 2,
        gidMunicipio = 1,
        gidPadrao = 0,
        gidPais = 3
    }

    /// <summary>
    /// The three versioned status-bar interfaces use identical DispIds for every member. That lets
    /// a dispatch caller bound to one version work against an object exposing another. Keep the
    /// numbers in step across all three.
    /// </summary>
    [ComImport, Guid("60060A29-A702-11D7-AE46-0040A70482AC"), TypeLibType((short) 0x10)]
    public interface _prBarraStatus
    {
        /// <summary>
        /// Niveis is a 16-bit count that pairs with the iNivel argument of
        /// AtivaProgressaoAutomatica.
        /// </summary>
        [DispId(0x68030002)]
        short Niveis
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030002)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            [param: In]
            set;
        }

        /// <summary>
        /// The value assigned here is marshaled as the enum's integer. Unlisted integers cast to
        /// enPrMonitorMemoria still reach the control.
        /// </summary>
        [DispId(0x68030001)]
        enPrMonitorMemoria MonitorMemoria
        {
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x68030000)]
        short PainelMonitorMemoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            [param: In]
            set;
        }

        /// <summary>
        /// Both arguments are passed by ref as IDispatch. Any object passed must expose IDispatch.
        /// oStatusAuxiliar may be omitted, and the runtime then supplies the COM missing-argument
        /// value.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaBarrasStatus([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface, [Optional, MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oStatusAuxiliar);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMensagem([In] bool sMensagem);
        /// <summary>
        /// The iNivel default of 1 is compiled into each caller. Changing it here only affects
        /// callers that are rebuilt.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        void AtivaProgressaoAutomatica([MarshalAs(UnmanagedType.BStr), In] string sMensagem = "", [In] short iNivel = 1);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void DesativaProgressaoAutomatica();
        /// <summary>
        /// PodeCancelar and OperacaoCancelada form a pair. OperacaoCancelada is a method, not a
        /// property, so each call goes back to the control for the current state.
        /// </summary>
        [DispId(0x68030008)]
        bool PodeCancelar
        {
            [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        bool OperacaoCancelada();
        [DispId(0x6803000c)]
        bool Desativado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            get;
            [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x6803000b)]
        bool AtivarProgressaoNosPRControls
        {
            [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            [param: In]
            set;
        }

        /// <summary>
        /// Finaliza is the last member in DispId order. It is declared after the properties and
        /// must keep its number.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        void Finaliza();
    }

#if EVRARIA_OTHER_BUILDS // another build of _prBarraStatus; the build takes _prBarraStatus above (prBarraStatus___v0)
    [ComImport, TypeLibType((short) 0x10), Guid("AA14D274-A71D-11D7-AE47-0040A70482AC")]
    public interface prBarraStatus___v1
    {
        [DispId(0x68030002)]
        short Niveis
        {
            [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x68030001)]
        enPrMonitorMemoria MonitorMemoria
        {
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x68030000)]
        short PainelMonitorMemoria
        {
            [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaBarrasStatus([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface, [Optional, In, MarshalAs(UnmanagedType.IDispatch), Out] ref object oStatusAuxiliar);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        void SetaMensagem([In] bool sMensagem);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void AtivaProgressaoAutomatica([MarshalAs(UnmanagedType.BStr), In] string sMensagem = "", [In] short iNivel = 1);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        void DesativaProgressaoAutomatica();
        [DispId(0x68030008)]
        bool PodeCancelar
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            [param: In]
            set;
        }

        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        bool OperacaoCancelada();
        [DispId(0x6803000c)]
        bool Desativado
        {
            [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            [param: In]
            set;
        }

        [DispId(0x6803000b)]
        bool AtivarProgressaoNosPRControls
        {
            [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
    }
#endif

#if EVRARIA_OTHER_BUILDS // another build of _prBarraStatus; the build takes _prBarraStatus above (prBarraStatus___v0)
    [TypeLibType((short) 0x10), ComImport, Guid("C4571AE9-B3D4-11D7-AE48-0040A70482AC")]
    public interface prBarraStatus___v2
    {
        [DispId(0x68030002)]
        short Niveis
        {
            [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x68030001)]
        enPrMonitorMemoria MonitorMemoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001)]
            [param: In]
            set;
        }

        [DispId(0x68030000)]
        short PainelMonitorMemoria
        {
            [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        void InicializaBarrasStatus([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface, [Optional, MarshalAs(UnmanagedType.IDispatch), Out, In] ref object oStatusAuxiliar);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        void SetaMensagem([In] bool sMensagem);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        void AtivaProgressaoAutomatica([In, MarshalAs(UnmanagedType.BStr)] string sMensagem = "", [In] short iNivel = 1);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        void DesativaProgressaoAutomatica();
        [DispId(0x68030008)]
        bool PodeCancelar
        {
            [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        bool OperacaoCancelada();
        [DispId(0x6803000c)]
        bool Desativado
        {
            [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            [param: In]
            set;
        }

        [DispId(0x6803000b)]
        bool AtivarProgressaoNosPRControls
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            get;
            [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall)]
        void Finaliza();
    }
#endif

    /// <summary>
    /// The ComSourceInterfaces string is a null-separated list, which is why it ends in two null
    /// characters. Dropping them changes how the event interface name is read.
    /// </summary>
    [Guid("60060A2A-A702-11D7-AE46-0040A70482AC"), ComSourceInterfaces("EvraRia.__prBarraStatus\0\0"), ClassInterface((short) 0), TypeLibType((short) 0x20), ComImport]
    public class prBarraStatusClass : _prBarraStatus, prBarraStatus, __prBarraStatus_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        public virtual extern void InicializaBarrasStatus([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oInterface, [Optional, MarshalAs(UnmanagedType.IDispatch), In, Out] ref object oStatusAuxiliar);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        public virtual extern void SetaMensagem([In] bool sMensagem);
        /// <summary>
        /// The optional defaults must match the ones on the interfaces. Otherwise, calling through
        /// the class and calling through an interface would send different arguments.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AtivaProgressaoAutomatica([In, MarshalAs(UnmanagedType.BStr)] string sMensagem = "", [In] short iNivel = 1);
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void DesativaProgressaoAutomatica();
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool OperacaoCancelada();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000e)]
        public virtual extern void Finaliza();
        [DispId(0x68030002)]
        public virtual extern short Niveis
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x68030002)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030002)]
            [param: In]
            set;
        }
        [DispId(0x68030001)]
        public virtual extern enPrMonitorMemoria MonitorMemoria
        {
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        [DispId(0x68030000)]
        public virtual extern short PainelMonitorMemoria
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)]
            [param: In]
            set;
        }
        [DispId(0x68030008)]
        public virtual extern bool PodeCancelar
        {
            [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030008)]
            [param: In]
            set;
        }
        [DispId(0x6803000c)]
        public virtual extern bool Desativado
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000c)]
            get;
            [DispId(0x6803000c), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        [DispId(0x6803000b)]
        public virtual extern bool AtivarProgressaoNosPRControls
        {
            [DispId(0x6803000b), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6803000b)]
            [param: In]
            set;
        }
    }
}
