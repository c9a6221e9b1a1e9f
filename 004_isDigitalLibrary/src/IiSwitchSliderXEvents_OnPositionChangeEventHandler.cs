/*
 * Argument-free delegate for IiSwitchSliderXEvents.OnPositionChange, excluded from COM export by
 * ComVisible(false).
 */
namespace isDigitalLibrary
{
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IiSwitchSliderXEvents_OnPositionChangeEventHandler();
}
