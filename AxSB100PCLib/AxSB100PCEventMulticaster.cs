/*
 * Receives OnReceiveEvent calls through the _DSB100PCEvents interface, packs their three integers
 * into one event object and hands it to the owning AxSB100PC to raise.
 */
namespace AxSB100PCLib
{
    using SB100PCLib;
    using System.Runtime.InteropServices;

    [ClassInterface(ClassInterfaceType.None)]
    public class AxSB100PCEventMulticaster : _DSB100PCEvents
    {
        private AxSB100PC parent;

        public AxSB100PCEventMulticaster(AxSB100PC parent)
        {
            this.parent = parent;
        }

        public virtual void OnReceiveEvent(int m_No, int evType, int evData)
        {
            _DSB100PCEvents_OnReceiveEventEvent e = new _DSB100PCEvents_OnReceiveEventEvent(m_No, evType, evData);
            // The parent, not this multicaster, is passed as the sender.
            this.parent.RaiseOnOnReceiveEvent(this.parent, e);
        }
    }
}
