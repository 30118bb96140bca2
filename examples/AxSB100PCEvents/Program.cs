// Raises AxSB100PC.OnReceiveEvent through AxSB100PCEventMulticaster, as the ActiveX control's
// connection point would, and prints what a subscriber receives. Then calls a member that needs
// the control: with no ActiveX object (as under Mono) it reports InvalidActiveXStateException.
//
//   mono AxSB100PCEvents.exe M_No evType evData      e.g.  mono AxSB100PCEvents.exe 1 2 3
using System;
using System.Windows.Forms;
using AxSB100PCLib;

static class Program
{
    static int Main(string[] args)
    {
        int mNo = 0, evType = 0, evData = 0;
        if (args.Length != 3 || !int.TryParse(args[0], out mNo) || !int.TryParse(args[1], out evType)
            || !int.TryParse(args[2], out evData))
        {
            Console.Error.WriteLine("usage: AxSB100PCEvents.exe M_No evType evData (three integers)");
            return 2;
        }

        var control = new AxSB100PC();
        control.OnReceiveEvent += (sender, e) =>
            Console.WriteLine("OnReceiveEvent: sender={0} m_No={1} evType={2} evData={3}",
                sender == control ? "AxSB100PC (the control)" : sender.GetType().Name, e.m_No, e.evType, e.evData);

        // The control's part: its event source calls the sink's _DSB100PCEvents.OnReceiveEvent.
        new AxSB100PCEventMulticaster(control).OnReceiveEvent(mNo, evType, evData);

        try
        {
            int errorCode = 0;
            control.GetLastError(ref errorCode);
            Console.WriteLine("GetLastError: returned (an ActiveX object is attached)");
        }
        catch (AxHost.InvalidActiveXStateException ex)
        {
            Console.WriteLine("GetLastError: threw AxHost.{0} (no ActiveX object attached)", ex.GetType().Name);
        }
        return 0;
    }
}
