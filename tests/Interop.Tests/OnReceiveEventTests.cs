/*
 * Checks that AxSB100PCEventMulticaster.OnReceiveEvent raises the control's OnReceiveEvent event
 * with the control as sender and the three numbers passed through in order, and that a handler
 * removed from the event gets no later calls. Each test builds its own control and disposes it.
 */
using System.Collections.Generic;
using AxSB100PCLib;
using Xunit;

namespace Interop.Tests
{
    // AxSB100PC is a Control: under Mono it needs a display (run with xvfb-run -a).
    public class OnReceiveEventTests
    {
        [Fact]
        public void MulticasterRaisesOnReceiveEventWithTheControlAsSenderAndTheValuesUnchanged()
        {
            using (var control = new AxSB100PC())
            {
                object sender = null;
                _DSB100PCEvents_OnReceiveEventEvent args = null;
                control.OnReceiveEvent += (s, e) => { sender = s; args = e; };

                // The negative value and int.MaxValue show that m_No, evType and evData arrive
                // unchanged, with no clamping or sign change.
                new AxSB100PCEventMulticaster(control).OnReceiveEvent(7, -1, int.MaxValue);

                Assert.Same(control, sender);
                Assert.Equal(new[] { 7, -1, int.MaxValue }, new[] { args.m_No, args.evType, args.evData });
            }
        }

        [Fact]
        public void RemovedHandlerIsNoLongerCalled()
        {
            using (var control = new AxSB100PC())
            {
                var calls = new List<int>();
                _DSB100PCEvents_OnReceiveEventEventHandler handler = (s, e) => calls.Add(e.m_No);
                var multicaster = new AxSB100PCEventMulticaster(control);

                control.OnReceiveEvent += handler;
                multicaster.OnReceiveEvent(1, 0, 0);
                control.OnReceiveEvent -= handler;
                // Raised after the handler is removed, so calls holds only the first call's m_No
                // of 1.
                multicaster.OnReceiveEvent(2, 0, 0);

                Assert.Equal(new[] { 1 }, calls);
            }
        }
    }
}
