/*
 * Delegate for IiSwitchSliderXEvents.OnKeyPress; Key is in/out, so handlers may replace it.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchSliderXEvents_OnKeyPressEventHandler([In, Out] ref short Key);
}
