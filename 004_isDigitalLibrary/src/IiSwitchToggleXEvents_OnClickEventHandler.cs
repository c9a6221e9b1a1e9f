/*
 * Delegate with no arguments for IiSwitchToggleXEvents.OnClick, hidden from COM export.
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnClickEventHandler();
}
