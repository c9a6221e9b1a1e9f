/*
 * Delegate for IiSwitchToggleXEvents.OnKeyDown; Key is passed by reference, so a handler's change
 * flows back.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnKeyDownEventHandler([In, Out] ref short Key, [In] short Shift);
}
