/*
 * Declares four runtime-callable wrapper classes for COM controls, each identified by its Guid and
 * naming its event interface through ComSourceInterfaces. Every method is extern with a
 * runtime-supplied body, so a call is forwarded by the runtime to the underlying COM object, and
 * its DispId ties it to that control's type library entry. The classes keep no managed state of
 * their own; what paired calls such as BeginUpdate and EndUpdate, or Lock and Unlock, achieve is
 * decided inside the COM object. DispIds differ from class to class, so each attribute must stay
 * with its own class.
 */
namespace isDigitalLibrary
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes new iLedRectangleXClass() create the COM class registered
    /// under that CLSID; FLicensed marks the class as licensed, and ClassInterface None means no
    /// class interface is generated, so members are reached through the implemented interfaces. The
    /// source-interface string ends in null characters that terminate the list.
    /// </summary>
    [ComImport, Guid("0A362345-2E5E-11D3-85BF-00105AC8B715"), ComSourceInterfaces("isDigitalLibrary.IiLedRectangleXEvents\x0000\x0000"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class iLedRectangleXClass : IiLedRectangleX, iLedRectangleX, IiLedRectangleXEvents_Event
    {
        /// <summary>
        /// DispId -552 is the standard OLE dispatch ID for showing an about box, and every class in
        /// this file uses it for AboutBox.
        /// </summary>
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime leaves the body to the runtime, which forwards
        /// the call to the COM object.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowPropertyEditor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(11)]
        public virtual extern void SetActiveNoEvent([In] bool Value);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(15)]
        public virtual extern void RepaintAll();
        /// <summary>
        /// DispIds switch to hex here: 0x10 is 16 and 0x11 is 17, following RepaintAll at 15.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x11)]
        public virtual extern void EndUpdate();
        /// <summary>
        /// Lock is 0x12, that is 18, and Unlock 0x13, that is 19.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x12)]
        public virtual extern void Lock();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x13)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Same shape as iLedRectangleXClass but with its own CLSID and numbering: ShowPropertyEditor
    /// is 7 here against 6 there, and SetActiveNoEvent 8 against 11.
    /// </summary>
    [ComImport, Guid("0A362353-2E5E-11D3-85BF-00105AC8B715"), ComSourceInterfaces("isDigitalLibrary.IiLedRoundXEvents\x0000\x0000"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class iLedRoundXClass : IiLedRoundX, iLedRoundX, IiLedRoundXEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        public virtual extern void AboutBox();
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowPropertyEditor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(8)]
        public virtual extern void SetActiveNoEvent([In] bool Value);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void RepaintAll();
        [DispId(14), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginUpdate();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void EndUpdate();
        /// <summary>
        /// 0x10 and 0x11, that is 16 and 17, continue the run 13, 14, 15 of RepaintAll, BeginUpdate
        /// and EndUpdate.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        public virtual extern void Lock();
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Unlike the two LED classes, this one sets its value with a string rather than a bool,
    /// through SetValueNoEvent.
    /// </summary>
    [ComImport, ComSourceInterfaces("isDigitalLibrary.IiSevenSegmentBinaryXEvents\x0000\x0000"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None), Guid("0A36235C-2E5E-11D3-85BF-00105AC8B715")]
    public class iSevenSegmentBinaryXClass : IiSevenSegmentBinaryX, iSevenSegmentBinaryX, IiSevenSegmentBinaryXEvents_Event
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        public virtual extern void AboutBox();
        [DispId(15), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowPropertyEditor();
        /// <summary>
        /// 0x10 is 16, right after ShowPropertyEditor at 15; Value is marshaled to COM as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)]
        public virtual extern void SetValueNoEvent([In, MarshalAs(UnmanagedType.BStr)] string Value);
        /// <summary>
        /// RepaintAll jumps to 20, and the members after it run 0x15 to 0x18, that is 21 to 24.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        public virtual extern void RepaintAll();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x15)]
        public virtual extern void BeginUpdate();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x16)]
        public virtual extern void EndUpdate();
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Lock();
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Unlock();
    }

    /// <summary>
    /// Adds two int-returning getters, GetCharacterWidth at DispId 2 and GetCharacterHeight at
    /// DispId 3, whose results come straight back from the COM object.
    /// </summary>
    [ComImport, Guid("0A362366-2E5E-11D3-85BF-00105AC8B715"), ComSourceInterfaces("isDigitalLibrary.IiSevenSegmentCharacterXEvents\x0000\x0000"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
    public class iSevenSegmentCharacterXClass : IiSevenSegmentCharacterX, iSevenSegmentCharacterX, IiSevenSegmentCharacterXEvents_Event
    {
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetCharacterWidth();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(3)]
        public virtual extern int GetCharacterHeight();
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
        /// <summary>
        /// 0x18 is 24; the repaint, update and lock members then run 0x1c to 0x20, that is 28 to
        /// 32.
        /// </summary>
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ShowPropertyEditor();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1c)]
        public virtual extern void RepaintAll();
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void BeginUpdate();
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void EndUpdate();
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Lock();
        [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Unlock();
    }
}
