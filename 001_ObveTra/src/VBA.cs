/*
 * Declares the VBA Collection dual interface, whose members are reached through the fixed DispIds
 * 0 to 3, and the message-box, weekday and first-week enums, whose values cross COM as plain
 * integers.
 */
namespace VBA
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Types of the Visual Basic for Applications library (msvbvm60) that the ObveTra and EvraRia
    /// interfaces name; no assembly or package supplies them, so they are declared here with the
    /// library's documented values.
    /// </summary>
    [ComImport]
    [Guid("A4C46780-499F-101B-BB78-00AA00383CBB")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface Collection
    {
        /// <summary>
        /// DispId 0 makes Item the default member. Index is a VARIANT, so it may be a 1-based
        /// position or a string key.
        /// </summary>
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object Item([In] [MarshalAs(UnmanagedType.Struct)] ref object Index);

        /// <summary>
        /// Key, Before and After are optional by-ref VARIANTs; a caller that leaves them out sends
        /// a missing value, not null.
        /// </summary>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Add([In] [MarshalAs(UnmanagedType.Struct)] ref object Item, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object Key, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object Before, [In] [Optional] [MarshalAs(UnmanagedType.Struct)] ref object After);

        /// <summary>
        /// Count is declared as a method here, so C# callers write Count().
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In] [MarshalAs(UnmanagedType.Struct)] ref object Index);
    }

    /// <summary>
    /// A style is the sum of one button set (0 to 5), one icon (16 to 64), one default button (0 to
    /// 768) and any flags. For example vbYesNo + vbQuestion + vbDefaultButton2 = 4 + 32 + 256 =
    /// 292.
    /// </summary>
    public enum VbMsgBoxStyle
    {
        vbOKOnly = 0,
        vbOKCancel = 1,
        vbAbortRetryIgnore = 2,
        vbYesNoCancel = 3,
        vbYesNo = 4,
        vbRetryCancel = 5,
        vbCritical = 16,
        vbQuestion = 32,
        vbExclamation = 48,
        vbInformation = 64,
        /// <summary>
        /// vbOKOnly, vbDefaultButton1 and vbApplicationModal all equal 0, so they cannot be told
        /// apart in a combined value.
        /// </summary>
        vbDefaultButton1 = 0,
        vbDefaultButton2 = 256,
        vbDefaultButton3 = 512,
        vbDefaultButton4 = 768,
        vbApplicationModal = 0,
        vbSystemModal = 4096,
        vbMsgBoxHelpButton = 16384,
        vbMsgBoxSetForeground = 65536,
        vbMsgBoxRight = 524288,
        vbMsgBoxRtlReading = 1048576
    }

    /// <summary>
    /// Each result names the button that was pressed; a vbYesNo box returns vbYes (6) or vbNo (7).
    /// </summary>
    public enum VbMsgBoxResult
    {
        vbOK = 1,
        vbCancel = 2,
        vbAbort = 3,
        vbRetry = 4,
        vbIgnore = 5,
        vbYes = 6,
        vbNo = 7
    }

    /// <summary>
    /// 0 defers to the system setting, while actual days run from 1 (Sunday) to 7 (Saturday).
    /// </summary>
    public enum VbDayOfWeek
    {
        vbUseSystemDayOfWeek = 0,
        vbSunday = 1,
        vbMonday = 2,
        vbTuesday = 3,
        vbWednesday = 4,
        vbThursday = 5,
        vbFriday = 6,
        vbSaturday = 7
    }

    public enum VbFirstWeekOfYear
    {
        vbUseSystem = 0,
        vbFirstJan1 = 1,
        vbFirstFourDays = 2,
        vbFirstFullWeek = 3
    }
}
