/*
 * Delegate for IiSwitchToggleXEvents.OnMouseMove; unlike down and up, it has no Button argument.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnMouseMoveEventHandler([In] short Shift, [In] int X, [In] int Y);
}
