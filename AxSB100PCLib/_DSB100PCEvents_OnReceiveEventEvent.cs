/*
 * Holds the three integers from one OnReceiveEvent call in public, writable fields, copied
 * unchanged from the constructor arguments.
 */
namespace AxSB100PCLib
{
    public class _DSB100PCEvents_OnReceiveEventEvent
    {
        public int m_No;

        public int evType;

        public int evData;

        public _DSB100PCEvents_OnReceiveEventEvent(int m_No, int evType, int evData)
        {
            this.m_No = m_No;
            this.evType = evType;
            this.evData = evData;
        }
    }
}
