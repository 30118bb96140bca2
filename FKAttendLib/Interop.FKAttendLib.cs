/*
 * Connects .NET code to a COM object's events through the standard connection-point interfaces:
 * the provider treats the object's runtime wrapper as a connection point container, Init looks up
 * the event interface's point, and each sink helper keeps its connection cookie.
 */
namespace FKAttendLib
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	/// _DFKAttendEvents_SinkHelper
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _DFKAttendEvents_SinkHelper : _DFKAttendEvents
	{
		/// <summary>
		/// Constructor.
		/// </summary>
		internal _DFKAttendEvents_SinkHelper()
		{
		    // The cookie starts at zero until a connection supplies one.
		    m_dwCookie = 0;
		}

		/// <summary>
		/// Cookie.
		/// </summary>
		public int m_dwCookie;
	}

	/// <summary>
	/// _DFKAttendEvents_EventProvider
	/// </summary>
	internal sealed partial class _DFKAttendEvents_EventProvider : _DFKAttendEvents_Event, IDisposable
	{
		private void Init()
		{
			System.Runtime.InteropServices.ComTypes.IConnectionPoint pLocalConnectionPoint = null;
			Guid dispidLocal = new Guid(new byte[]{220,144,209,102,140,47,119,79,151,47,253,107,222,72,167,113});
			// The GUID identifies the event interface whose connection point is requested.
			m_ConnectionPointContainer.FindConnectionPoint(ref dispidLocal, out pLocalConnectionPoint);
			m_ConnectionPoint = pLocalConnectionPoint;
			// The list is only created here, so Init must run before any sink helper is stored.
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		public _DFKAttendEvents_EventProvider(Object RCWObj)
		{
			// The cast throws InvalidCastException if RCWObj is not a connection point container;
			// the point and list stay null until Init runs.
			m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) RCWObj;
		}

		public void Dispose()
		{
			this.Finalize();
			// Cleanup has already run, so the garbage collector need not finalize this object
			// again.
			GC.SuppressFinalize(this);
		}

		System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		System.Collections.ArrayList m_aEventSinkHelpers;
		System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
	}
}
