using System.Runtime.InteropServices;

namespace MSFlexGridLib
{
    /// <summary>
    /// Coclass interface: `new MSFlexGrid()` creates MSFlexGridClass through the CoClass attribute.
    /// It shares the Guid of IMSFlexGrid, the control's default interface, and adds no members.
    /// </summary>
    [Guid("5F4DF280-531B-11CF-91F6-C2863C385E30")]
    [CoClass(typeof(MSFlexGridClass))]
    [ComImport]
    public interface MSFlexGrid : IMSFlexGrid, DMSFlexGridEvents_Event
    {
    }

    /// <summary>
    /// Managed view of the DMSFlexGridEvents source interface. MSFlexGridClass declares no events,
    /// so this declares none either.
    /// </summary>
    [TypeLibType((short) 16)]
    [ComVisible(false)]
    public interface DMSFlexGridEvents_Event
    {
    }
}
