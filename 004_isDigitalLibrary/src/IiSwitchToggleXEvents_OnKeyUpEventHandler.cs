/*
 * Delegate for IiSwitchToggleXEvents.OnKeyUp; Key travels in and out, Shift only in.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnKeyUpEventHandler([In, Out] ref short Key, [In] short Shift);
}
