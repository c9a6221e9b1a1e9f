namespace isDigitalLibrary
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // The interfaces that the control classes of the other pieces name and no piece holds: the dual
    // control interfaces that five classes lack, the event sources that four ComSourceInterfaces
    // strings name, and the coclass and event interfaces of all eleven controls. Each dual interface
    // carries the DispIds of its class; its IID is the class's CLSID less 4 and its event source's
    // IID the CLSID less 2, as with the interfaces the pieces hold. Only the members the classes
    // implement are given: the properties are stripped here as everywhere else.

    /// <summary>
    /// Dual interface of the LedRectangle control, callable by vtable or by IDispatch.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("0A362341-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiLedRectangleX
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetActiveNoEvent([In] bool Value);
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(19), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
    }

    /// <summary>
    /// Dual interface of the SevenSegmentInteger control, callable by vtable or by IDispatch.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("0A36237F-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSevenSegmentIntegerX
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetValueNoEvent([In] int Value);
        [DispId(21), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(22), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(23), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(24), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(25), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
    }

    /// <summary>
    /// Dual interface of the SwitchLed control, callable by vtable or by IDispatch.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("0A362388-2E5E-11D3-85BF-00105AC8B715")]
    public interface IiSwitchLedX
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetActiveNoEvent([In] bool Value);
        [DispId(16), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(19), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
    }

    /// <summary>
    /// Dual interface of the SwitchRotary control, callable by vtable or by IDispatch.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("46B4AAA0-2E6B-11D3-85BF-00105AC8B715")]
    public interface IiSwitchRotaryX
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(27), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(28), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPositionNoEvent([In] int Value);
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(31), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(32), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(33), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(34), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
        [DispId(55), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPositionLabel([In] int Index);
    }

    /// <summary>
    /// Dual interface of the SwitchSlider control, callable by vtable or by IDispatch.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("46B4AAB0-2E6B-11D3-85BF-00105AC8B715")]
    public interface IiSwitchSliderX
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ShowPropertyEditor();
        [DispId(32), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetPositionNoEvent([In] int Value);
        [DispId(34), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RepaintAll();
        [DispId(35), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BeginUpdate();
        [DispId(36), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void EndUpdate();
        [DispId(37), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Lock();
        [DispId(38), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Unlock();
        [DispId(58), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetPositionLabel([In] int Index);
    }

    /// <summary>
    /// Dispatch-only source interface for SevenSegmentHexadecimal events; only its change event is given.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("0A362378-2E5E-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSevenSegmentHexadecimalXEvents
    {
        [PreserveSig, DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnValueChange();
    }

    [ComVisible(false)]
    public delegate void IiSevenSegmentHexadecimalXEvents_OnValueChangeEventHandler();

    /// <summary>
    /// Dispatch-only source interface for SevenSegmentInteger events; only its change event is given.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("0A362381-2E5E-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSevenSegmentIntegerXEvents
    {
        [PreserveSig, DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnValueChange();
    }

    [ComVisible(false)]
    public delegate void IiSevenSegmentIntegerXEvents_OnValueChangeEventHandler();

    /// <summary>
    /// Dispatch-only source interface for SwitchLed events; only its change event is given.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("0A36238A-2E5E-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSwitchLedXEvents
    {
        [PreserveSig, DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnChange();
    }

    [ComVisible(false)]
    public delegate void IiSwitchLedXEvents_OnChangeEventHandler();

    /// <summary>
    /// Dispatch-only source interface for SwitchRotary events; only its change event is given.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("46B4AAA2-2E6B-11D3-85BF-00105AC8B715"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IiSwitchRotaryXEvents
    {
        [PreserveSig, DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void OnPositionChange();
    }

    [ComVisible(false)]
    public delegate void IiSwitchRotaryXEvents_OnPositionChangeEventHandler();

    /// <summary>
    /// Coclass interface of the LedRectangle control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362341-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iLedRectangleXClass))]
    public interface iLedRectangleX : IiLedRectangleX, IiLedRectangleXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the LedRectangle control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiLedRectangleXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the LedRound control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A36234F-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iLedRoundXClass))]
    public interface iLedRoundX : IiLedRoundX, IiLedRoundXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the LedRound control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiLedRoundXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SevenSegmentBinary control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362358-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSevenSegmentBinaryXClass))]
    public interface iSevenSegmentBinaryX : IiSevenSegmentBinaryX, IiSevenSegmentBinaryXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SevenSegmentBinary control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSevenSegmentBinaryXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SevenSegmentCharacter control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362362-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSevenSegmentCharacterXClass))]
    public interface iSevenSegmentCharacterX : IiSevenSegmentCharacterX, IiSevenSegmentCharacterXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SevenSegmentCharacter control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSevenSegmentCharacterXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SevenSegmentClock control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A36236C-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSevenSegmentClockXClass))]
    public interface iSevenSegmentClockX : IiSevenSegmentClockX, IiSevenSegmentClockXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SevenSegmentClock control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSevenSegmentClockXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SevenSegmentHexadecimal control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362376-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSevenSegmentHexadecimalXClass))]
    public interface iSevenSegmentHexadecimalX : IiSevenSegmentHexadecimalX, IiSevenSegmentHexadecimalXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SevenSegmentHexadecimal control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSevenSegmentHexadecimalXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SevenSegmentInteger control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A36237F-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSevenSegmentIntegerXClass))]
    public interface iSevenSegmentIntegerX : IiSevenSegmentIntegerX, IiSevenSegmentIntegerXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SevenSegmentInteger control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSevenSegmentIntegerXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SwitchLed control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362388-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSwitchLedXClass))]
    public interface iSwitchLedX : IiSwitchLedX, IiSwitchLedXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SwitchLed control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSwitchLedXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SwitchRotary control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("46B4AAA0-2E6B-11D3-85BF-00105AC8B715"), CoClass(typeof(iSwitchRotaryXClass))]
    public interface iSwitchRotaryX : IiSwitchRotaryX, IiSwitchRotaryXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SwitchRotary control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSwitchRotaryXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SwitchSlider control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("46B4AAB0-2E6B-11D3-85BF-00105AC8B715"), CoClass(typeof(iSwitchSliderXClass))]
    public interface iSwitchSliderX : IiSwitchSliderX, IiSwitchSliderXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SwitchSlider control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSwitchSliderXEvents_Event
    {
    }

    /// <summary>
    /// Coclass interface of the SwitchToggle control: its dual interface joined to its events, under the
    /// dual interface's IID.
    /// </summary>
    [ComImport, Guid("0A362393-2E5E-11D3-85BF-00105AC8B715"), CoClass(typeof(iSwitchToggleXClass))]
    public interface iSwitchToggleX : IiSwitchToggleX, IiSwitchToggleXEvents_Event
    {
    }

    /// <summary>
    /// Managed event side of the SwitchToggle control's source interface. No COM object can be made here, so
    /// no event provider hooks it and it declares no events.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IiSwitchToggleXEvents_Event
    {
    }

}
