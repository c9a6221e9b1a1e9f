/*
 * Delegate for IiSwitchSliderXEvents.OnMouseDown: Button and Shift as short, X and Y as int.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchSliderXEvents_OnMouseDownEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);
}
