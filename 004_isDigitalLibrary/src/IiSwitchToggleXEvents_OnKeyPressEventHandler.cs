/*
 * Delegate for IiSwitchToggleXEvents.OnKeyPress; Key is in/out, so handlers may replace it.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnKeyPressEventHandler([In, Out] ref short Key);
}
