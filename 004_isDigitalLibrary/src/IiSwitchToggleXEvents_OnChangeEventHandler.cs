/*
 * Argument-free delegate for IiSwitchToggleXEvents.OnChange, hidden from COM by ComVisible(false).
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchToggleXEvents_OnChangeEventHandler();
}
