/*
 * Declares runtime-callable wrapper classes for seven licensed ActiveX controls: three
 * seven-segment displays (clock, hexadecimal, integer) and four switches (LED, rotary, slider,
 * toggle). Each class is a ComImport coclass whose extern InternalCall methods have no managed
 * body. The runtime creates the COM object from the class GUID and forwards each call through the
 * implemented interfaces, matched by DISPID. The classes share no state and hold no fields, so
 * every call order rule belongs to the native control. Because ClassInterfaceType.None is set, no
 * extra class interface is exposed beyond the three listed per class.
 */
namespace isDigitalLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the CLSID that COM activation uses when this class is instantiated. FLicensed
    /// marks the control as needing a valid license at creation. FControl marks it as a visual
    /// control. ComSourceInterfaces names the outgoing event interface, and the trailing double
    /// null ends that null-separated name list.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), Guid("0A362370-2E5E-11D3-85BF-00105AC8B715"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ComSourceInterfaces("isDigitalLibrary.IiSevenSegmentClockXEvents\0\0"), ComImport]
    public class iSevenSegmentClockXClass : IiSevenSegmentClockX, iSevenSegmentClockX, IiSevenSegmentClockXEvents_Event
    {
        /// <summary>
        /// DISPID -552 is the standard DISPID_ABOUTBOX value, which is why it is the same on all
        /// seven classes while every other id here is control-specific.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void AboutBox();
        /// <summary>
        /// These DISPIDs apply to this control only: BeginUpdate is 0x1d here but 0x15, 0x16, 0x11,
        /// 0x1f, 0x23 and 13 on the other classes. An id copied between classes would invoke the
        /// wrong member.
        /// </summary>
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginUpdate();
        [DispId(0x1e), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void EndUpdate();
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        public virtual extern void RepaintAll();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)]
        public virtual extern void ResetToZero();
        /// <summary>
        /// The time is passed as a 32-bit int by value, while SetTimeNoEvent below takes a double.
        /// The two members have separate DISPIDs and are not interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x18)]
        public virtual extern void SetTimeInSeconds([In] int Value);
        /// <summary>
        /// The value crosses to the control as an 8-bit-per-byte IEEE double with no conversion.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        public virtual extern void SetTimeNoEvent([In] double Value);
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowPropertyEditor();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x20)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Hexadecimal display coclass, laid out like the clock class with its own CLSID, event
    /// interface and DISPID set.
    /// </summary>
    [ComSourceInterfaces("isDigitalLibrary.IiSevenSegmentHexadecimalXEvents\0\0"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ComImport, Guid("0A36237A-2E5E-11D3-85BF-00105AC8B715")]
    public class iSevenSegmentHexadecimalXClass : IiSevenSegmentHexadecimalX, iSevenSegmentHexadecimalX, IiSevenSegmentHexadecimalXEvents_Event
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginUpdate();
        [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void EndUpdate();
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// The managed string is marshaled as a COM BSTR for the duration of the call, so the
        /// control receives a length-prefixed wide string rather than an int like the integer
        /// display.
        /// </summary>
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetValueNoEvent([MarshalAs(UnmanagedType.BStr), In] string Value);
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowPropertyEditor();
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Integer display coclass. It has the same member set as the hexadecimal display but takes its
    /// value as an int instead of a string.
    /// </summary>
    [ComSourceInterfaces("isDigitalLibrary.IiSevenSegmentIntegerXEvents\0\0"), ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), Guid("0A362383-2E5E-11D3-85BF-00105AC8B715")]
    public class iSevenSegmentIntegerXClass : IiSevenSegmentIntegerX, iSevenSegmentIntegerX, IiSevenSegmentIntegerXEvents_Event
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)]
        public virtual extern void EndUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x18)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// DISPID 0x11 here differs from 0x10 on the hexadecimal class, even though the member name
        /// is the same.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        public virtual extern void SetValueNoEvent([In] int Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        public virtual extern void ShowPropertyEditor();
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// LED switch coclass. Its on/off state is set through a bool, with DISPIDs starting lower than
    /// on the display classes.
    /// </summary>
    [ComSourceInterfaces("isDigitalLibrary.IiSwitchLedXEvents\0\0"), Guid("0A36238C-2E5E-11D3-85BF-00105AC8B715"), ComImport, ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class iSwitchLedXClass : IiSwitchLedX, iSwitchLedX, IiSwitchLedXEvents_Event
    {
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void BeginUpdate();
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void EndUpdate();
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// In COM interop a bool parameter defaults to VARIANT_BOOL marshaling, so true reaches the
        /// control as -1 and false as 0.
        /// </summary>
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetActiveNoEvent([In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern void ShowPropertyEditor();
        [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Rotary switch coclass. Besides the common members, it adds a position label lookup and an
    /// int position setter.
    /// </summary>
    [ComSourceInterfaces("isDigitalLibrary.IiSwitchRotaryXEvents\0\0"), ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), Guid("46B4AAA4-2E6B-11D3-85BF-00105AC8B715")]
    public class iSwitchRotaryXClass : IiSwitchRotaryX, iSwitchRotaryX, IiSwitchRotaryXEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1f)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x20)]
        public virtual extern void EndUpdate();
        [DispId(0x21), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Lock();
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// The native BSTR result is converted to a managed string, and the interop marshaler frees
        /// the native copy. The Index is passed straight through, and this wrapper performs no
        /// range check.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x37)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPositionLabel([In] int Index);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1b)]
        public virtual extern void ShowPropertyEditor();
        /// <summary>
        /// The position is an int passed by value. Any limits on it are enforced, if at all, by the
        /// native control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        public virtual extern void SetPositionNoEvent([In] int Value);
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Slider switch coclass, with the same extra members as the rotary switch but different
    /// DISPIDs.
    /// </summary>
    [ComSourceInterfaces("isDigitalLibrary.IiSwitchSliderXEvents\0\0"), ClassInterface(ClassInterfaceType.None), ComImport, Guid("46B4AAB4-2E6B-11D3-85BF-00105AC8B715"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class iSwitchSliderXClass : IiSwitchSliderX, iSwitchSliderX, IiSwitchSliderXEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x23)]
        public virtual extern void BeginUpdate();
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void EndUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x25)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x22)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// Uses DISPID 0x3a, while the rotary class uses 0x37 for the member of the same name, so
        /// each wrapper must keep its own id.
        /// </summary>
        [DispId(0x3a), MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPositionLabel([In] int Index);
        [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetPositionNoEvent([In] int Value);
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void ShowPropertyEditor();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x26)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Toggle switch coclass. It mirrors the LED switch members with a lower DISPID range, 10
    /// through 0x10.
    /// </summary>
    [Guid("0A362397-2E5E-11D3-85BF-00105AC8B715"), ClassInterface(ClassInterfaceType.None), ComImport, TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ComSourceInterfaces("isDigitalLibrary.IiSwitchToggleXEvents\0\0")]
    public class iSwitchToggleXClass : IiSwitchToggleX, iSwitchToggleX, IiSwitchToggleXEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-552)]
        public virtual extern void AboutBox();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        public virtual extern void EndUpdate();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Lock();
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// The bool is marshaled as VARIANT_BOOL, as on the LED switch, but the call goes to DISPID
        /// 11 instead of 14.
        /// </summary>
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void SetActiveNoEvent([In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
        public virtual extern void ShowPropertyEditor();
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Unlock();
    }
}
