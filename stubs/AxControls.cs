// Stand-in for the ActiveX controls that the program's forms host (no COM on this machine):
// plain controls that designer code can create, initialise and lay out.
using System.ComponentModel;
using System.Windows.Forms;

namespace LanroBex.Stubs
{
    /// <summary>What a form's designer code calls on a hosted ActiveX control.</summary>
    public class HostedControl : Control, ISupportInitialize
    {
        public AxHost.State OcxState { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace AxSBXPCLib
{
    /// <summary>Stand-in for the SBXPC terminal control.</summary>
    public partial class AxSBXPC : LanroBex.Stubs.HostedControl
    {
        public void DotNET() { }
    }
}

namespace AxMSFlexGridLib
{
    /// <summary>Stand-in for the MSFlexGrid control.</summary>
    public class AxMSFlexGrid : LanroBex.Stubs.HostedControl
    {
    }
}
