/*
 * Delegate for IiSwitchSliderXEvents.OnMouseUp, with the same four input-only parameters as
 * OnMouseDown.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchSliderXEvents_OnMouseUpEventHandler([In] short Button, [In] short Shift, [In] int X, [In] int Y);
}
