/*
 * Declares imported COM interfaces and enums: two dispatch-only event interfaces,
 * IiSwitchSliderXEvents and IiSwitchToggleXEvents, whose calls arrive through IDispatch and are
 * matched by DispId, and the dual interface IiSwitchToggleX for calls into the control. The
 * IiSwitch…EventHandler delegates mirror each of the nine events per interface one to one,
 * parameter for parameter. The enums give no explicit values, so each member's number is its
 * position counted from zero, and those numbers are what cross the COM boundary.
 */
namespace isDigitalLibrary
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceIsIDispatch means calls arrive only through IDispatch::Invoke, so each member is
    /// found by its DispId and declaration order carries no meaning; the DispIds used are 2 and 4
    /// through 11.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("46B4AAB2-2E6B-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSwitchSliderXEvents
    {
        /// <summary>
        /// Key is passed in and out, so a sink can change the key code that goes back to the
        /// caller.
        /// </summary>
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        void OnKeyPress([In, Out] ref short Key);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(4), PreserveSig]
        void OnPositionChange();
        [PreserveSig, DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        [PreserveSig, DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDblClick();
        /// <summary>
        /// X and Y are ints while Button and Shift are shorts; OnMouseUp uses the same layout and
        /// OnMouseMove drops Button.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig, DispId(7)]
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        [PreserveSig, DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        /// <summary>
        /// Key is in/out here as in OnKeyPress, while Shift is input only.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(10)]
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
    }

    /// <summary>
    /// No InterfaceType is given, so the runtime treats this FDual interface as dual: vtable slots
    /// follow declaration order, and reordering members would send early-bound calls to the wrong
    /// method.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("0A362393-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSwitchToggleX
    {
        /// <summary>
        /// -552 is the about-box DispId again; the other members run 10 through 16 in declaration
        /// order.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        /// <summary>
        /// Value is marshaled as a COM boolean, the default for bool on COM interfaces.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetActiveNoEvent([In] bool Value);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
    }

    /// <summary>
    /// Dispatch-only like the slider's event interface but numbered differently: OnChange is 1 and
    /// OnKeyPress is 3 here, against 2 for OnKeyPress in IiSwitchSliderXEvents, so a DispId means
    /// different things in the two interfaces.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("0A362395-2E5E-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSwitchToggleXEvents
    {
        /// <summary>
        /// Takes no arguments; apart from this one, the nine events mirror the slider's, with
        /// OnChange in place of OnPositionChange.
        /// </summary>
        [PreserveSig, DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnChange();
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        void OnKeyPress([In, Out] ref short Key);
        [DispId(5), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnClick();
        [PreserveSig, DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnDblClick();
        [DispId(7), PreserveSig, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnMouseDown([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        void OnMouseMove([In] short Shift, [In] int X, [In] int Y);
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), PreserveSig]
        void OnMouseUp([In] short Button, [In] short Shift, [In] int X, [In] int Y);
        /// <summary>
        /// Key is in/out here too; DispIds 10 and 11 match the slider's OnKeyDown and OnKeyUp.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnKeyDown([In, Out] ref short Key, [In] short Shift);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        void OnKeyUp([In, Out] ref short Key, [In] short Shift);
    }

    /// <summary>
    /// Each enum carries a Guid for its type library entry, and its members number from zero in
    /// order: taLeftJustify 0, taRightJustify 1, taCenter 2.
    /// </summary>
    [Guid("0A362349-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxAlignment
    {
        taLeftJustify,
        taRightJustify,
        taCenter
    }

    /// <summary>
    /// bdLeftToRight is 0 and bdRightToLeftReadingOnly is 3.
    /// </summary>
    [Guid("0A36234A-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxBiDiMode
    {
        bdLeftToRight,
        bdRightToLeft,
        bdRightToLeftNoAlign,
        bdRightToLeftReadingOnly
    }

    /// <summary>
    /// mbLeft is 0, mbRight 1 and mbMiddle 2.
    /// </summary>
    [Guid("0A362348-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxMouseButton
    {
        mbLeft,
        mbRight,
        mbMiddle
    }

    /// <summary>
    /// ssc0 to ssc9 take 0 to 9 and sscA to sscF take 10 to 15, so for a hex digit the enum value
    /// equals the digit's value, for example sscB is 11.
    /// </summary>
    [Guid("0A362368-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxSevenSegmentCharacter
    {
        ssc0,
        ssc1,
        ssc2,
        ssc3,
        ssc4,
        ssc5,
        ssc6,
        ssc7,
        ssc8,
        ssc9,
        sscA,
        sscB,
        sscC,
        sscD,
        sscE,
        sscF,
        /// <summary>
        /// Non-digit symbols start at 16 and end with sscDownArrow at 23; inserting a member before
        /// any of them would shift every value after it.
        /// </summary>
        sscPeriod,
        sscColon,
        sscPlus,
        sscMinus,
        sscBlank,
        sscLine,
        sscUpArrow,
        sscDownArrow
    }

    /// <summary>
    /// iahCenter is 0 here while TxAlignment puts taCenter at 2, so the two enums cannot be cast
    /// into each other value for value.
    /// </summary>
    [Guid("3D6C5301-5373-11D4-A0F5-00D0B73CD708")]
    public enum TxiAlignmentHorizontal
    {
        iahCenter,
        iahLeft,
        iahRight
    }

    /// <summary>
    /// ibsNone is 0, so a zeroed value means no bevel style.
    /// </summary>
    [Guid("0A362347-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiBevelStyle
    {
        ibsNone,
        ibsRaised,
        ibsLowered
    }

    /// <summary>
    /// ichs24 is 0 and ichs12 is 1, so the default zero value is ichs24.
    /// </summary>
    [Guid("0A362372-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiClockHourStyle
    {
        ichs24,
        ichs12
    }

    /// <summary>
    /// icdDown is 0, so a zeroed value selects icdDown.
    /// </summary>
    [Guid("614334E0-F738-11d3-85C4-00a0cc3a58c9")]
    public enum TxiCountDirection
    {
        icdDown,
        icdUp
    }

    [Guid("46B4AAA6-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiLabelAlignment
    {
        ilaCenter,
        ilaJustified
    }

    /// <summary>
    /// ilsNone is 0, ilsZeros 1, ilsSpaces 2.
    /// </summary>
    [Guid("0A36235E-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiLeadingStyle
    {
        ilsNone,
        ilsZeros,
        ilsSpaces
    }

    [Guid("0A362399-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiMouseControlStyle
    {
        imcsClickAnyWhere,
        imcsClickIndicator
    }

    /// <summary>
    /// ioVertical is 0 and ioHorizontal 1.
    /// </summary>
    [Guid("0A36239A-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiOrientation
    {
        ioVertical,
        ioHorizontal
    }

    [Guid("46B4AAB6-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiOrientationSide
    {
        iosBottomRight,
        iosTopLeft
    }

    [Guid("7765D041-511a-11d4-a0f5-00d0b73cd708")]
    public enum TxiRotaryMouseControlStyle
    {
        irmcsRotate,
        irmcsGoto
    }

    /// <summary>
    /// Eight members numbered 0 to 7, for example irsd090 is 2 and irsd315 is 7.
    /// </summary>
    [Guid("46B4AAA7-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiRotaryStartDegrees
    {
        irsd000,
        irsd045,
        irsd090,
        irsd135,
        irsd180,
        irsd225,
        irsd270,
        irsd315
    }

    /// <summary>
    /// isaBottom is 0, isaTop 1, isaLeft 2, isaRight 3.
    /// </summary>
    [Guid("0A36238E-2E5E-11D3-85BF-00105AC8B715")]
    public enum TxiSideAlignment
    {
        isaBottom,
        isaTop,
        isaLeft,
        isaRight
    }

    /// <summary>
    /// ispsLed is 0 through ispsLightBar at 3.
    /// </summary>
    [Guid("46B4AAB7-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiSliderPointerStyle
    {
        ispsLed,
        ispsPointer,
        ispsBar,
        ispsLightBar
    }

    /// <summary>
    /// Only the numeric values, 0 to 3 here, cross to COM, so renaming a member affects managed
    /// callers alone while reordering changes what the control receives.
    /// </summary>
    [Guid("46B4AAB8-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiSliderTrackStyle
    {
        istsBox,
        istsLine,
        istsBevelLowered,
        istsBevelRasied
    }

    /// <summary>
    /// islcaIndicator is 0 and the second member 1.
    /// </summary>
    [Guid("E1818180-ECAB-11D3-85C4-00A0CC3A58C9")]
    public enum TxiSwitchLedCaptionAlignment
    {
        islcaIndicator,
        islcaOppisiteSide
    }

    /// <summary>
    /// isrpsPointer is 0 and isrpsRectangle 1.
    /// </summary>
    [Guid("46B4AAA8-2E6B-11D3-85BF-00105AC8B715")]
    public enum TxiSwitchRotaryPointerStyle
    {
        isrpsPointer,
        isrpsRectangle
    }

    /// <summary>
    /// issisDot is 0 and issisLine 1, the last pair of values in this file.
    /// </summary>
    [Guid("19E9B1C0-C824-11d3-85c2-00a0cc3a58c9")]
    public enum TxiSwitchSliderIndicatorStyle
    {
        issisDot,
        issisLine
    }
}
