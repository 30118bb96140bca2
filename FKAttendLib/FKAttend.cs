namespace FKAttendLib
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	/// Dispatch interface of the control. FKAttendClass declares the members with their DispIds;
	/// nothing here calls through this interface, so it lists none. No file here gives its IID:
	/// the Guid below is a placeholder and must be replaced by the IID the control reports before
	/// a cast from the control object to this interface can succeed.
	/// </summary>
	[ComImport]
	[Guid("F6E13754-86C6-4888-B2B8-D99A5AAA3D8D")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	public interface _DFKAttend
	{
	}

	/// <summary>
	/// Coclass interface: `new FKAttend()` creates FKAttendClass through the CoClass attribute. It
	/// shares the Guid of _DFKAttend and adds no members.
	/// </summary>
	[ComImport]
	[Guid("F6E13754-86C6-4888-B2B8-D99A5AAA3D8D")]
	[CoClass(typeof(FKAttendClass))]
	public interface FKAttend : _DFKAttend, _DFKAttendEvents_Event
	{
	}

	/// <summary>
	/// Event source interface. Its IID is the one _DFKAttendEvents_EventProvider.Init looks up
	/// (the 16 bytes there). It declares no events, so the sink helper has nothing to forward.
	/// </summary>
	[ComImport]
	[Guid("66D190DC-2F8C-4F77-972F-FD6BDE48A771")]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	public interface _DFKAttendEvents
	{
	}

	/// <summary>
	/// Managed view of _DFKAttendEvents; the runtime hands it to _DFKAttendEvents_EventProvider.
	/// No events are declared, so there is nothing to subscribe to.
	/// </summary>
	[ComEventInterface(typeof(_DFKAttendEvents), typeof(_DFKAttendEvents_EventProvider))]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ComVisible(false)]
	public interface _DFKAttendEvents_Event
	{
	}

	internal sealed partial class _DFKAttendEvents_EventProvider
	{
		/// <summary>
		/// Called by Dispose. Unadvises every sink still registered and releases the connection
		/// point. C# cannot call object.Finalize, so this method of the same name is what Dispose
		/// reaches; it is no destructor, and the garbage collector does not call it.
		/// </summary>
#pragma warning disable 465
		public void Finalize()
#pragma warning restore 465
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_DFKAttendEvents_SinkHelper sink in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sink.m_dwCookie);
					}
					Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
					m_aEventSinkHelpers = null;
				}
			}
			catch (Exception)
			{
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
	}
}
