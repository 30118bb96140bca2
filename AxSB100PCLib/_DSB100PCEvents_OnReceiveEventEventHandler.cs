/*
 * Handler signature taking a sender and the three-integer OnReceiveEvent object.
 */
namespace AxSB100PCLib
{
    public delegate void _DSB100PCEvents_OnReceiveEventEventHandler(object sender, _DSB100PCEvents_OnReceiveEventEvent e);
}
