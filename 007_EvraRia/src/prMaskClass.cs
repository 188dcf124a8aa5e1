/*
 * Declares a COM control class backed by a native object: property accessors, two methods and four
 * events. Every accessor and method is extern with runtime-provided code, so each call is
 * forwarded to the native control through COM. Property values travel in get_/set_ pairs that
 * share a dispatch ID. Every setter takes its value by reference with In and Out marshalling, so
 * the native side can change the caller's variable. Change, Click, KeyDown and KeyPress reach
 * managed handlers through the event source interface named in ComSourceInterfaces.
 */
using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using stdole;

namespace EvraRia
{
    /// <summary>
    /// ComSourceInterfaces takes a list of names separated by null characters and ended by two of
    /// them, so the single name here is the only event source. ClassInterfaceType.None means COM
    /// callers see the class only through the interfaces it lists. The GUID is the CLSID used to
    /// create the native object.
    /// </summary>
    [ComImport, Guid("4FD213C6-3472-11D7-ADFC-0040A70482AC"), DefaultMember("RawData"), TypeLibType(TypeLibTypeFlags.FControl), ComSourceInterfaces("EvraRia.__prMask\0\0"), ClassInterface(ClassInterfaceType.None)]
    public class prMaskClass : _prMask, prMask, __prMask_Event
    {
        /// <summary>
        /// The value goes by reference with In and Out, so after the call the caller's variable
        /// holds whatever the native side left in it. A literal cannot be passed; it must be a
        /// local or field.
        /// </summary>
        [DispId(0x6805001B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_SomenteMaiusculas([In, Out] ref bool p0);
        [DispId(0x6805001B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_SomenteMaiusculas();
        /// <summary>
        /// Getter and setter share one dispatch ID, which is how IDispatch pairs them as one
        /// property. SpecialName together with the get_/set_ prefix marks the two methods as
        /// accessors.
        /// </summary>
        [DispId(0x68050019)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern PrCtrlBorderStyle get_BorderStyle();
        [DispId(0x68050019)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_BorderStyle([In, Out] ref PrCtrlBorderStyle p0);
        /// <summary>
        /// OLE_COLOR travels as an unsigned 32-bit value, so colours are passed as raw uint values
        /// rather than managed Color objects. Converting between the two is the caller's job.
        /// </summary>
        [DispId(0x68050016)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_BackColor();
        [DispId(0x68050016)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_BackColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        [DispId(0x68050015)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: ComAliasName("stdole.OLE_COLOR")]
        public virtual extern uint get_ForeColor();
        [DispId(0x68050015)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_ForeColor([In, Out, ComAliasName("stdole.OLE_COLOR")] ref uint p0);
        /// <summary>
        /// The selection position and length are 32-bit signed values. Callers must keep SelStart
        /// plus SelLength within the text, since nothing on the managed side checks the range.
        /// </summary>
        [DispId(0x68050014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern int get_SelStart();
        [DispId(0x68050014)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_SelStart([In, Out] ref int p0);
        [DispId(0x68050013)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern int get_SelLength();
        [DispId(0x68050013)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_SelLength([In, Out] ref int p0);
        /// <summary>
        /// The getter's BSTR is copied into a managed string and released by the marshaller. The
        /// setter's ref BSTR may come back replaced, so the caller's string can change after the
        /// call.
        /// </summary>
        [DispId(0x68050012)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_SelText();
        [DispId(0x68050012)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_SelText([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68050010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_Password();
        [DispId(0x68050010)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Password([In, Out] ref bool p0);
        /// <summary>
        /// Decimais is a byte, so only values from 0 to 255 can be passed. A larger number must be
        /// narrowed before the call.
        /// </summary>
        [DispId(0x6805000F)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern byte get_Decimais();
        [DispId(0x6805000F)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Decimais([In, Out] ref byte p0);
        [DispId(0x6805000E)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_Enabled();
        [DispId(0x6805000E)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Enabled([In, Out] ref bool p0);
        [DispId(0x6805000D)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_Insert();
        [DispId(0x6805000D)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Insert([In, Out] ref bool p0);
        [DispId(0x6805000C)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_Mascara();
        [DispId(0x6805000C)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Mascara([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        /// <summary>
        /// MaxLength is a 16-bit signed value, so it tops out at 32767. Casting a larger int to
        /// short would wrap to a negative number.
        /// </summary>
        [DispId(0x6805000B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern short get_MaxLength();
        [DispId(0x6805000B)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_MaxLength([In, Out] ref short p0);
        [DispId(0x6805000A)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern bool get_ReadOnly();
        [DispId(0x6805000A)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_ReadOnly([In, Out] ref bool p0);
        /// <summary>
        /// Both character-list properties travel as BSTRs in both directions. The setter may write
        /// a changed string back into the caller's variable.
        /// </summary>
        [DispId(0x68050009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_CaracteresAceitos();
        [DispId(0x68050009)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_CaracteresAceitos([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68050008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string get_CaracteresNaoAceitos();
        [DispId(0x68050008)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_CaracteresNaoAceitos([In, Out, MarshalAs(UnmanagedType.BStr)] ref string p0);
        [DispId(0x68050007)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern PrMaskUsoTabelaCaracteres get_TabelaCaracteres();
        [DispId(0x68050007)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_TabelaCaracteres([In, Out] ref PrMaskUsoTabelaCaracteres p0);
        /// <summary>
        /// Unlike the other properties, the accessors here are named in lowercase. Callers must use
        /// get_tipo and set_tipo exactly as written.
        /// </summary>
        [DispId(0x68050003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern PrMaskTipoDoTexto get_tipo();
        [DispId(0x68050003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_tipo([In, Out] ref PrMaskTipoDoTexto p0);
        /// <summary>
        /// UnmanagedType.Struct on an object marshals it as a VARIANT. Any value that can be turned
        /// into a VARIANT can be passed, and the getter can return any VARIANT type. Callers must
        /// check the runtime type of the result.
        /// </summary>
        [DispId(0x68050002)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Label();
        /// <summary>
        /// The setter passes the VARIANT by reference, so the caller's object may be replaced by
        /// the value the native side writes back.
        /// </summary>
        [DispId(0x68050002)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName]
        public virtual extern void set_Label([In, Out, MarshalAs(UnmanagedType.Struct)] ref object p0);
        /// <summary>
        /// Dispatch ID -552 is the standard OLE ID for a control's About box, so containers can
        /// call this method without knowing its name.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void About();
        /// <summary>
        /// An ordinary method rather than an accessor, so it has no SpecialName. It takes no
        /// arguments and returns nothing, and whatever it does happens inside the native object.
        /// </summary>
        [DispId(0x60030030)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void TiraLabel();
        /// <summary>
        /// The events are extern, so subscribing goes through the runtime's COM event support for
        /// the source interface. Handlers run when the native control fires the matching event.
        /// </summary>
        public virtual extern event __prMask_ChangeEventHandler Change;
        public virtual extern event __prMask_ClickEventHandler Click;
        public virtual extern event __prMask_KeyDownEventHandler KeyDown;
        public virtual extern event __prMask_KeyPressEventHandler KeyPress;
    }
}
