/*
 * Declares a COM interface for a control, and every member is reached by its dispatch ID on the
 * COM object. Most properties appear as paired get_ and set_ methods that share one DispId, and
 * each setter takes its value by ref with In and Out marshaling. A few, such as Text, Font and HM,
 * are ordinary C# properties whose setters take the value directly. Text has DispId 0 and is also
 * named by DefaultMember, so it is the default member for both COM and reflection. Strings cross
 * as BSTR and colors cross as OLE_COLOR values held in uint.
 */
namespace EvraRia {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// With ComImport and this Guid the runtime gives the interface no managed body, and each call
    /// goes to the COM object that answers to this interface ID.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("E90A6930-14A4-4FDD-812B-F5A3832C38F2")]
    [System.Runtime.InteropServices.TypeLibType(((short)(16)))]
    [System.Reflection.DefaultMember("Text")]
    public interface prData___v1 {
        /// <summary>
        /// DispId -552 is the standard about-box dispatch ID, so containers call About to show the
        /// control's about box.
        /// </summary>
        [System.Runtime.InteropServices.DispId(-552)]
        void About();
        /// <summary>
        /// The getter and setter share DispId 1745027097, and COM tells them apart by the
        /// property-get and property-put invoke kinds. Renumbering only one of them would split the
        /// property.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027097)]
        VBRUN.AlignmentConstants get_Alignment();
        [System.Runtime.InteropServices.DispId(1745027097)]
        void set_Alignment([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref VBRUN.AlignmentConstants p0);
        [System.Runtime.InteropServices.DispId(1745027096)]
        bool HasFocus {
            [System.Runtime.InteropServices.DispId(1745027096)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            get;
        }
        [System.Runtime.InteropServices.DispId(1745027095)]
        bool UseDefaultColors {
            [System.Runtime.InteropServices.DispId(1745027095)]
            get;
            [System.Runtime.InteropServices.DispId(1745027095)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027094)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint get_BackColor();
        [System.Runtime.InteropServices.DispId(1745027094)]
        void set_BackColor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [System.Runtime.InteropServices.DispId(1745027093)]
        [return: System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")]
        uint get_ForeColor();
        [System.Runtime.InteropServices.DispId(1745027093)]
        void set_ForeColor([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [System.Runtime.InteropServices.DispId(1745027092)]
        int get_SelStart();
        [System.Runtime.InteropServices.DispId(1745027092)]
        void set_SelStart([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int p0);
        [System.Runtime.InteropServices.DispId(1745027091)]
        int get_SelLength();
        [System.Runtime.InteropServices.DispId(1745027091)]
        void set_SelLength([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int p0);
        [System.Runtime.InteropServices.DispId(1745027090)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_SelText();
        [System.Runtime.InteropServices.DispId(1745027090)]
        void set_SelText([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        [System.Runtime.InteropServices.DispId(1745027089)]
        stdole.StdFont Font {
            [System.Runtime.InteropServices.DispId(1745027089)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [System.Runtime.InteropServices.DispId(1745027089)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027088)]
        bool get_SempreMostrarMask();
        [System.Runtime.InteropServices.DispId(1745027088)]
        void set_SempreMostrarMask([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        [System.Runtime.InteropServices.DispId(1745027087)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_DataMinima();
        /// <summary>
        /// DataMinima and DataMaxima both cross as BSTR strings, not as date types, so this
        /// interface puts no format on their values.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027087)]
        void set_DataMinima([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        [System.Runtime.InteropServices.DispId(1745027086)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_DataMaxima();
        [System.Runtime.InteropServices.DispId(1745027086)]
        void set_DataMaxima([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        [System.Runtime.InteropServices.DispId(1745027085)]
        bool get_AutoTab();
        [System.Runtime.InteropServices.DispId(1745027085)]
        void set_AutoTab([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        [System.Runtime.InteropServices.DispId(1745027084)]
        bool get_Obrigatorio();
        [System.Runtime.InteropServices.DispId(1745027084)]
        void set_Obrigatorio([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        [System.Runtime.InteropServices.DispId(1745027083)]
        bool get_Enabled();
        [System.Runtime.InteropServices.DispId(1745027083)]
        void set_Enabled([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        [System.Runtime.InteropServices.DispId(1745027082)]
        TipoEstilo get_Estilo();
        [System.Runtime.InteropServices.DispId(1745027082)]
        void set_Estilo([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref TipoEstilo p0);
        [System.Runtime.InteropServices.DispId(1745027081)]
        bool IsValid {
            [System.Runtime.InteropServices.DispId(1745027081)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            get;
        }
        [System.Runtime.InteropServices.DispId(1745027080)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Label();
        [System.Runtime.InteropServices.DispId(1745027080)]
        void set_Label([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string p0);
        [System.Runtime.InteropServices.DispId(1745027079)]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        PrCtrlTipoAlinhamento get_LabelAlign();
        [System.Runtime.InteropServices.DispId(1745027079)]
        [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
        void set_LabelAlign([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref PrCtrlTipoAlinhamento p0);
        [System.Runtime.InteropServices.DispId(1745027078)]
        float LeftControl {
            [System.Runtime.InteropServices.DispId(1745027078)]
            get;
            [System.Runtime.InteropServices.DispId(1745027078)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027077)]
        float WidthControl {
            [System.Runtime.InteropServices.DispId(1745027077)]
            get;
            [System.Runtime.InteropServices.DispId(1745027077)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027076)]
        bool get_ReadOnly();
        [System.Runtime.InteropServices.DispId(1745027076)]
        void set_ReadOnly([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool p0);
        [System.Runtime.InteropServices.DispId(1745027075)]
        string HMS {
            [System.Runtime.InteropServices.DispId(1745027075)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(1745027075)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027074)]
        string SAMD {
            [System.Runtime.InteropServices.DispId(1745027074)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(1745027074)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027073)]
        string TextMask {
            [System.Runtime.InteropServices.DispId(1745027073)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(1745027073)]
            [System.Runtime.InteropServices.TypeLibFunc(((short)(1024)))]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(0)]
        string Text {
            [System.Runtime.InteropServices.DispId(0)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(0)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027072)]
        PrCtrlTextBoxHeight TextBoxHeight {
            [System.Runtime.InteropServices.DispId(1745027072)]
            get;
            [System.Runtime.InteropServices.DispId(1745027072)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027098)]
        string HM {
            [System.Runtime.InteropServices.DispId(1745027098)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [System.Runtime.InteropServices.DispId(1745027098)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        [System.Runtime.InteropServices.DispId(1745027099)]
        bool NoBorderReadOnly {
            [System.Runtime.InteropServices.DispId(1745027099)]
            get;
            [System.Runtime.InteropServices.DispId(1745027099)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
    }
}
