#pragma warning disable 1591

namespace isDigitalLibrary
{
    /// <summary>
    /// ComImport with this GUID marks the interface as defined by a registered type library, so the
    /// GUID must equal that library's IID or QueryInterface and connection-point advice for this
    /// sink fail. InterfaceIsIDispatch means a sink built on it is reached only through
    /// IDispatch::Invoke, never through a vtable.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0A362343-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IiLedRectangleXEvents
    {
        
        /// <summary>
        /// DispId 1 is what the control passes to Invoke when it fires this event, so renaming the
        /// method is harmless but changing the number routes the event to another method or to
        /// none.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void OnChange();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void OnClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void OnDblClick();
        
        /// <summary>
        /// DispIds jump from 3 to 6 here, and the sink only needs numbers that match what the
        /// control fires, so no placeholder members are needed. Button and Shift arrive as 16-bit
        /// values and X and Y as 32-bit ones, and [In] passes them one way only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void OnMouseDown([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        /// <summary>
        /// Unlike OnMouseDown and OnMouseUp, this event carries no Button argument, so its delegate
        /// takes three parameters instead of four.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void OnMouseMove([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        /// <summary>
        /// Same argument list as OnMouseDown at DispId 6, so one handler signature fits both.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void OnMouseUp([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
    }

    /// <summary>
    /// ComVisible(false) keeps this delegate out of any type library exported from the assembly.
    /// Its empty parameter list matches OnChange above, so any method of that shape fits the event.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnChangeEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnDblClickEventHandler();

    /// <summary>
    /// Parameter types and order must match OnMouseDown exactly, because a handler called through
    /// this delegate gets the same values the sink received from Invoke.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnMouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnMouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRectangleXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    /// <summary>
    /// No InterfaceTypeAttribute is set, so the runtime treats this ComImport interface as dual.
    /// Early-bound calls use the vtable slots that follow the IDispatch methods, in declaration
    /// order, so moving or inserting a member shifts every later slot and sends calls to the wrong
    /// native method.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A36234F-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiLedRoundX
    {
        
        /// <summary>
        /// -552 is the standard OLE DispId for a control's about box, which is why it is negative
        /// while the other members use small positive numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        /// <summary>
        /// No PreserveSig is applied, so a failing HRESULT from the control surfaces as a managed
        /// exception instead of a return value. The same holds for every method declared here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// DispIds jump from 8 here to 13 on RepaintAll, but early-bound callers depend on slot
        /// order, and late-bound callers only need each number to match the type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void SetActiveNoEvent([System.Runtime.InteropServices.InAttribute()] bool Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        void RepaintAll();
        
        /// <summary>
        /// The tail RepaintAll, BeginUpdate, EndUpdate, Lock, Unlock keeps this order in every
        /// control interface, but the numbers differ. Here they are 13 to 17, on the binary and
        /// hexadecimal interfaces 20 to 24, and on the character and clock interfaces 28 to 32.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        void EndUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        void Lock();
        
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        void Unlock();
    }

    /// <summary>
    /// This delegate sits ahead of the IiLedRoundXEvents interface it matches, and C# gives
    /// namespace member order no meaning, so the placement has no effect.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnChangeEventHandler();

    /// <summary>
    /// Same methods and DispIds as IiLedRectangleXEvents but a different GUID, so a sink for one
    /// control cannot be advised on the other even though the method lists match.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A362351-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IiLedRoundXEvents
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void OnChange();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void OnClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void OnDblClick();
        
        /// <summary>
        /// As on the rectangle events, buttons and modifier state come as short and coordinates as
        /// int. A handler that needs a different type must convert inside managed code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void OnMouseDown([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void OnMouseMove([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void OnMouseUp([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
    }

    /// <summary>
    /// Each delegate from here to the next interface matches one IiLedRoundXEvents method by name
    /// and signature.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnDblClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnMouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnMouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiLedRoundXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    /// <summary>
    /// Compared with IiLedRoundX, ShowPropertyEditor moves from DispId 7 to 15 and the no-event
    /// setter takes a string, so DispIds cannot be copied from one control interface to another.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0A362358-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IiSevenSegmentBinaryX
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// Value is marshaled as a BSTR, a length-prefixed COM string built for the call. The
        /// declaration itself limits neither its content nor its length.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        void SetValueNoEvent([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        void RepaintAll();
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        void EndUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        void Lock();
        
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        void Unlock();
    }

    /// <summary>
    /// Here DispId 1 belongs to OnValueChange, not OnChange, so a sink copied from the LED events
    /// would need that method renamed but could keep its number.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A36235A-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSevenSegmentBinaryXEvents
    {
        
        /// <summary>
        /// A handler gets no argument with this event, so the new value has to be read through
        /// whatever accessor the caller holds.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void OnValueChange();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void OnClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void OnDblClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void OnMouseDown([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void OnMouseMove([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void OnMouseUp([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
    }

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnDblClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnMouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnMouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    /// <summary>
    /// This delegate is declared last even though its event has DispId 1. Delegate order carries no
    /// meaning.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentBinaryXEvents_OnValueChangeEventHandler();

    /// <summary>
    /// Of the interfaces here, only this one has methods that return values. GetCharacterWidth and
    /// GetCharacterHeight use DispIds 2 and 3 and are declared before AboutBox, so they take the
    /// first two slots after IDispatch.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A362362-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSevenSegmentCharacterX
    {
        
        /// <summary>
        /// The int result maps to the COM [out, retval] parameter. The native method returns an
        /// HRESULT that the runtime checks before handing back the value, and a failure throws
        /// instead of returning.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        int GetCharacterWidth();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int GetCharacterHeight();
        
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        void ShowPropertyEditor();
        
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        void RepaintAll();
        
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        void EndUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        void Lock();
        
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        void Unlock();
    }

    /// <summary>
    /// Unlike the other event interfaces here, this one has no change event. OnClick takes DispId 1
    /// and OnDblClick 2, one lower than on the sibling interfaces, so copying DispIds from them
    /// would send clicks to the wrong methods.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0A362364-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSevenSegmentCharacterXEvents
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void OnClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void OnDblClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void OnMouseDown([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void OnMouseMove([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void OnMouseUp([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
    }

    /// <summary>
    /// This delegate matches OnClick at DispId 1 of IiSevenSegmentCharacterXEvents.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentCharacterXEvents_OnClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentCharacterXEvents_OnDblClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentCharacterXEvents_OnMouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentCharacterXEvents_OnMouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentCharacterXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    /// <summary>
    /// The clock interface adds ResetToZero and a second time setter between SetTimeNoEvent and
    /// RepaintAll, which pushes RepaintAll to DispId 28, the same as on the character interface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A36236C-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSevenSegmentClockX
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// The two time setters take different types, double here and int on SetTimeInSeconds. A
        /// caller has to pick the one that fits the value it holds, since nothing here converts
        /// between them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        void SetTimeNoEvent([System.Runtime.InteropServices.InAttribute()] double Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        void ResetToZero();
        
        /// <summary>
        /// The value is a signed 32-bit int, so a count above int.MaxValue (2,147,483,647) cannot
        /// be passed, and negative values are not blocked by the declaration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        void SetTimeInSeconds([System.Runtime.InteropServices.InAttribute()] int Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        void RepaintAll();
        
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        void EndUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        void Lock();
        
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        void Unlock();
    }

    /// <summary>
    /// This interface has one event more than the other event interfaces here, OnCountDownComplete,
    /// which gives it seven methods instead of six.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A36236E-2E5E-11D3-85BF-00105AC8B715")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSevenSegmentClockXEvents
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void OnValueChange();
        
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void OnClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void OnDblClick();
        
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        void OnMouseDown([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        void OnMouseMove([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        void OnMouseUp([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);
        
        /// <summary>
        /// Declared last but given DispId 4, between OnDblClick (3) and OnMouseDown (6). For an
        /// IDispatch-only sink, only the number counts, not the position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void OnCountDownComplete();
    }

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnClickEventHandler();

    /// <summary>
    /// Takes no arguments, matching OnCountDownComplete, so a handler gets only the fact that the
    /// event fired.
    /// </summary>
    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnCountDownCompleteEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnDblClickEventHandler();

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnMouseDownEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnMouseMoveEventHandler([System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnMouseUpEventHandler([System.Runtime.InteropServices.InAttribute()] short Button, [System.Runtime.InteropServices.InAttribute()] short Shift, [System.Runtime.InteropServices.InAttribute()] int X, [System.Runtime.InteropServices.InAttribute()] int Y);

    [System.Runtime.InteropServices.ComVisibleAttribute(false)]
    public delegate void IiSevenSegmentClockXEvents_OnValueChangeEventHandler();

    /// <summary>
    /// Same member list and DispIds as IiSevenSegmentBinaryX but a different GUID, so casting one
    /// control's object to the other control's interface fails at QueryInterface.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.GuidAttribute("0A362376-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSevenSegmentHexadecimalX
    {
        
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        void AboutBox();
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        void ShowPropertyEditor();
        
        /// <summary>
        /// As on the binary display, the setter sits at DispId 16 and passes Value as a BSTR, so
        /// code written for one calls the other the same way once the interface type changes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        void SetValueNoEvent([System.Runtime.InteropServices.InAttribute(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Value);
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        void RepaintAll();
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        void BeginUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        void EndUpdate();
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        void Lock();
        
        /// <summary>
        /// Last slot of the interface. Appending members after it is the only change that leaves
        /// every earlier slot position as it is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        void Unlock();
    }
}

#pragma warning restore 1591
