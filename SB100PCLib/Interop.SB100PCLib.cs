/*
 * Bridges the OnReceiveEvent callback of a COM connection point to .NET delegates. The provider
 * wraps a COM object as a connection point container and looks up the event connection point only
 * when the first handler is added. Each added delegate gets its own sink helper, which is advised
 * to the connection point and keeps the returned cookie. The sink passes the three integers of
 * each callback to that delegate. Removing the last handler unadvises, releases the connection
 * point and clears the list, so a later add starts over; both accessors lock on the provider.
 */
namespace SB100PCLib {
    using System.Runtime.InteropServices;
    using System;
    
    
    /// <summary>
    /// ClassInterfaceType.None exposes only the implemented event interface to COM, not a generated
    /// class interface.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _DSB100PCEvents_SinkHelper : SB100PCLib._DSB100PCEvents {
        
        /// <summary>
        /// Set by the provider right after Advise; null means incoming events are dropped.
        /// </summary>
        public _DSB100PCEvents_OnReceiveEventEventHandler m_OnReceiveEventDelegate;
        
        /// <summary>
        /// Cookie returned by Advise, required later to Unadvise exactly this sink.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Arguments are forwarded unchanged; with no delegate the call simply returns.
        /// </summary>
        public void OnReceiveEvent(int M_No, int evType, int evData) {
            if ((this.m_OnReceiveEventDelegate != null)) {
                this.m_OnReceiveEventDelegate(M_No, evType, evData);
                return;
            }
        }
        
        /// <summary>
        /// Internal, so only the provider in this assembly creates sinks.
        /// </summary>
        internal _DSB100PCEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_OnReceiveEventDelegate = null;
        }
    }
    
    internal sealed partial class _DSB100PCEvents_EventProvider : SB100PCLib._DSB100PCEvents_Event, System.IDisposable {
        
        /// <summary>
        /// Throws InvalidCastException at construction if the object does not implement
        /// IConnectionPointContainer.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Null until Init runs and again after the last handler is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means not subscribed; the add accessor tests this to decide whether to call Init.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// The 16 bytes form the event interface identifier used to look up the connection point; a
        /// fresh sink list is created each time.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint tempConnectionPoint = null;
            System.Guid tempGuid;
            byte[] tempByte = new byte[16];
            tempByte[0] = ((byte)(57));
            tempByte[1] = ((byte)(87));
            tempByte[2] = ((byte)(145));
            tempByte[3] = ((byte)(0));
            tempByte[4] = ((byte)(102));
            tempByte[5] = ((byte)(125));
            tempByte[6] = ((byte)(24));
            tempByte[7] = ((byte)(79));
            tempByte[8] = ((byte)(145));
            tempByte[9] = ((byte)(191));
            tempByte[10] = ((byte)(160));
            tempByte[11] = ((byte)(187));
            tempByte[12] = ((byte)(12));
            tempByte[13] = ((byte)(183));
            tempByte[14] = ((byte)(188));
            tempByte[15] = ((byte)(77));
            tempGuid = new System.Guid(tempByte);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
            this.m_ConnectionPoint = tempConnectionPoint;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        public event SB100PCLib._DSB100PCEvents_OnReceiveEventEventHandler OnReceiveEvent {
            add {
                // Locking on the instance serializes add and remove, so Init and the list are
                // never touched concurrently.
                System.Threading.Monitor.Enter(this);
                try {
                    // If this is the first sink, subscribe to the events.
                    if ((this.m_ConnectionPoint == null)) {
                        this.Init();
                    }
                    // One sink per add, so adding the same delegate twice advises twice and needs
                    // two removes.
                    SB100PCLib._DSB100PCEvents_SinkHelper eventSink = new SB100PCLib._DSB100PCEvents_SinkHelper();
                    int cookie = 0;
                    // Subscribe to the event
                    this.m_ConnectionPoint.Advise(eventSink, out cookie);
                    eventSink.m_dwCookie = cookie;
                    eventSink.m_OnReceiveEventDelegate = value;
                    // Add the handlers to the handler list
                    this.m_aEventSinkHelpers.Add(eventSink);
                }
                finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
            remove {
                System.Threading.Monitor.Enter(this);
                try {
                    // Removal before any add, or after the last handler left, does nothing.
                    if ((this.m_aEventSinkHelpers != null)) {
                        int len = this.m_aEventSinkHelpers.Count;
                        // Search through the handler list
                        for (int i = 0; (i < len); i = (i + 1)) {
                            SB100PCLib._DSB100PCEvents_SinkHelper eventSink = ((SB100PCLib._DSB100PCEvents_SinkHelper)(this.m_aEventSinkHelpers[i]));
                            // Delegate equality compares target and method, so an equal delegate
                            // instance matches; only the first match is removed.
                            if (((eventSink.m_OnReceiveEventDelegate != null) 
                                        && eventSink.m_OnReceiveEventDelegate.Equals(value))) {
                                // Remove the given handler from the handler list
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                // Unsubscribe from the COM event
                                this.m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
                                // If this is the last handler, unsubscribe from the events
                                if ((len == 1)) {
                                    // len of 1 meant this was the only sink; clearing both fields
                                    // returns to the initial state.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
                finally {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        public _DSB100PCEvents_EventProvider(object container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        
        /// <summary>
        /// Runs Finalize directly, then suppresses finalization so the garbage collector does not
        /// run that cleanup again.
        /// </summary>
        public void Dispose() {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
