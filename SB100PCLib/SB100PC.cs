namespace SB100PCLib {
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Coclass interface: `new SB100PC()` creates SB100PCClass through the CoClass attribute. It
    /// shares the Guid of _DSB100PC, the control's default interface, and adds no members.
    /// </summary>
    [ComImport()]
    [Guid("746FB421-B7D9-4EB8-9737-EEC7FFB74136")]
    [CoClass(typeof(SB100PCClass))]
    public interface SB100PC : _DSB100PC, _DSB100PCEvents_Event {
    }

    /// <summary>
    /// Managed view of the _DSB100PCEvents source interface. The runtime hands add and remove to
    /// _DSB100PCEvents_EventProvider, which advises one _DSB100PCEvents_SinkHelper per handler.
    /// </summary>
    [ComEventInterface(typeof(_DSB100PCEvents), typeof(_DSB100PCEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DSB100PCEvents_Event {

        event _DSB100PCEvents_OnReceiveEventEventHandler OnReceiveEvent;
    }

    /// <summary>
    /// Handler type of SB100PCClass.OnLogWatch. No file here names the event's arguments (the
    /// source interface _DSB100PCEvents has no OnLogWatch member), so it declares none.
    /// </summary>
    [ComVisible(false)]
    public delegate void __DSB100PCEvents_OnLogWatchEventHandler();

    internal sealed partial class _DSB100PCEvents_EventProvider {

        /// <summary>
        /// Called by Dispose. Unadvises every sink still registered and releases the connection
        /// point. C# cannot call object.Finalize, so this method of the same name is what Dispose
        /// reaches; it is no destructor, and the garbage collector does not call it.
        /// </summary>
#pragma warning disable 465
        public void Finalize() {
#pragma warning restore 465
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint != null)) {
                    foreach (_DSB100PCEvents_SinkHelper eventSink in this.m_aEventSinkHelpers) {
                        this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            catch (System.Exception) {
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
